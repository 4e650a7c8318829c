Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class admin_featureaccess_default_aspx
    Inherits Global.admin_featureaccess_Default

    ''' <summary>
    ''' Produces the literal that ends the previous table and opens the "Menu" table. Its last open
    ''' tag is a &lt;td class="alternateRow"&gt;, so the image and label rendered after it land in
    ''' that first data cell. The rows that follow alternate alternateRow, plain, alternateRow,
    ''' plain, alternateRow for Account Discovery, Have I Been Pwned, Password Generator, Password
    ''' Resets and Self Destruct.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control77() As System.Web.UI.LiteralControl
        ' The CRLFs and indentation spaces are sent to the response as they stand. Being
        ' whitespace between tags, they change the page source but not the visible text.
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                    </table>" & vbCrLf & "                                    " & vbCrLf & "                                    <table cellpadding=""0"" cellspacing=""0"" class=""mystyle"">" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td style=""width: 330px;"">Menu</td>" & vbCrLf & "                                            <td style=""width: 125px;""></td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td class=""alternateRow"">" & vbCrLf & "                                                ")
        ' The five-slot array holds the control in slot 0, Nothing in slot 1, two integer
        ' constants and a Boolean. In this class the Boolean is True for each LiteralControl and
        ' False for each Image and LinkButton.
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 19856
        traceData(3) = 647
        traceData(4) = True
        ' The trace call comes after the literal's text is fixed, and the same instance is
        ' returned afterwards. Anything recorded by the call therefore refers to the control that
        ' is actually used.
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the icon for the Account Discovery row. DebuggerNonUserCode lets the debugger step
    ''' over this builder when only user code is being debugged. Image8 on the next row uses the
    ''' same image file, but each builder sets its own URL, so changing one does not change the
    ''' other.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlImage21() As System.Web.UI.WebControls.Image
        Dim image As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
        ' The page field is assigned before any property is set, so the field and the return value
        ' are one object. Other members of this class that read Image21 see the control that is
        ' placed on the page.
        Image21 = image
        ' The stylesheet skin is applied first, so the ID, ImageUrl and ImageAlign assigned below
        ' override any matching skin values instead of being overwritten by them.
        image.ApplyStyleSheetSkin(Me)
        image.ID = "Image21"
        ' The "~/" prefix makes the path relative to the application root. ASP.NET resolves it
        ' when rendering, so the icon keeps working wherever the page is served from.
        image.ImageUrl = "~/images/black-discover-hosts-16.png"
        ' Baseline alignment keeps the icon level with the "&nbsp;Account Discovery" text that
        ' follows it in the same cell.
        image.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = image
        traceData(1) = Nothing
        traceData(2) = 20503
        traceData(3) = 111
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return image
    End Function

    ''' <summary>
    ''' Supplies the label after Image21 and closes the first cell. It then opens the centered
    ''' alternateRow cell where LinkButton14 renders, so both columns of this row carry the
    ''' alternateRow class.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control78() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("&nbsp;Account Discovery</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 20614
        traceData(3) = 177
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Caption for LinkButton14. It is a separate instance from the identical "Set Permissions"
    ''' literals below because a control can have only one parent, so each button needs its own.
    ''' Changing the caption means editing every one of these builders.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control79() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("Set Permissions")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 20883
        traceData(3) = 15
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the "Set Permissions" link for the Account Discovery row. The caption comes from
    ''' __BuildControl__control79, so the button is returned with its text already in place.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlLinkButton14() As System.Web.UI.WebControls.LinkButton
        Dim button As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
        ' Storing the button in LinkButton14 before configuring it lets other members of the class
        ' refer to this exact instance, for example to handle its click or hide it.
        LinkButton14 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LinkButton14"
        button.CssClass = "stLink"
        ' With CausesValidation False, a click posts back without running the page's validators,
        ' so the link still works when other inputs on the page fail validation.
        button.CausesValidation = False
        Dim literal As System.Web.UI.LiteralControl = __BuildControl__control79()
        Dim parser As System.Web.UI.IParserAccessor = button
        ' The literal is attached the way markup children are. When the button has no other child
        ' controls, LinkButton takes a parsed LiteralControl's text as its own Text rather than
        ' keeping it as a child, which is how "Set Permissions" becomes the caption.
        parser.AddParsedSubObject(literal)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 20791
        traceData(3) = 124
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return button
    End Function

    ''' <summary>
    ''' Closes the Account Discovery link cell and its row, then opens a row whose first cell has no
    ''' class. Switching between this plain form and the alternateRow form of control77, control83
    ''' and control89 is what stripes the table.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control80() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 20915
        traceData(3) = 244
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Icon for the Have I Been Pwned row. It reuses the discovery-hosts file also set on Image21
    ''' and follows the same field, skin, ID and URL order as the other image builders.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlImage8() As System.Web.UI.WebControls.Image
        Dim image As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
        ' Image8 is set here so the field points at this instance. Rebuilding the control replaces
        ' the reference rather than adding a second one.
        Image8 = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "Image8"
        image.ImageUrl = "~/images/black-discover-hosts-16.png"
        image.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = image
        traceData(1) = Nothing
        traceData(2) = 21159
        traceData(3) = 110
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return image
    End Function

    ''' <summary>
    ''' Label for the plain row. Its centered cell has no alternateRow class, which matches the
    ''' plain &lt;td&gt; opened by __BuildControl__control80, so both columns of this row share one
    ''' style.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control81() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("&nbsp;Have I Been Pwned Password Check</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 21269
        traceData(3) = 171
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Separate caption instance for LinkButton24. Its text is identical to the other captions, but
    ''' it must not be shared between buttons.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control82() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("Set Permissions")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 21532
        traceData(3) = 15
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the permissions link for the Have I Been Pwned row in the same way as LinkButton14,
    ''' taking its caption from __BuildControl__control82.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlLinkButton24() As System.Web.UI.WebControls.LinkButton
        Dim button As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
        LinkButton24 = button
        button.ApplyStyleSheetSkin(Me)
        ' The ID string matches the field name. A lookup of this ID within the page's naming
        ' container and the LinkButton24 field therefore reach the same button.
        button.ID = "LinkButton24"
        button.CssClass = "stLink"
        ' Skipping validation here keeps this row's link consistent with every other "Set
        ' Permissions" link on the page, all of which set CausesValidation False.
        button.CausesValidation = False
        Dim literal As System.Web.UI.LiteralControl = __BuildControl__control82()
        Dim parser As System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 21440
        traceData(3) = 124
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return button
    End Function

    ''' <summary>
    ''' Ends the Have I Been Pwned row and starts an alternateRow row, which is the third row of the
    ''' first table, for the Password Generator entry.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control83() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td class=""alternateRow"">" & vbCrLf & "                                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 21564
        traceData(3) = 265
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Icon for the Password Generator row. Unlike the two rows above it, it points at a distinct
    ''' image file.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlImage3() As System.Web.UI.WebControls.Image
        Dim image As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
        Image3 = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "Image3"
        ' Image files are looked up by path at request time. Renaming the file under ~/images
        ' without updating this string leaves a broken image rather than a build error.
        image.ImageUrl = "~/images/black-password-generators-16.png"
        image.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = image
        traceData(1) = Nothing
        traceData(2) = 21829
        traceData(3) = 115
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return image
    End Function

    ''' <summary>
    ''' Label for Password Generator. The centered cell it opens keeps the alternateRow class, so
    ''' LinkButton10 is shaded like the label cell beside it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control84() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("&nbsp;Password Generator</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 21944
        traceData(3) = 178
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Caption instance reserved for LinkButton10.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control85() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("Set Permissions")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 22214
        traceData(3) = 15
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Permissions link for the Password Generator row. Like the other link builders, it sets the
    ''' field, applies the skin, sets the ID, the stLink class and CausesValidation, and then
    ''' attaches the caption.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlLinkButton10() As System.Web.UI.WebControls.LinkButton
        Dim button As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
        LinkButton10 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LinkButton10"
        ' All the link buttons on this menu share the stLink CSS class, so restyling them means
        ' changing that class, not each button.
        button.CssClass = "stLink"
        button.CausesValidation = False
        Dim literal As System.Web.UI.LiteralControl = __BuildControl__control85()
        Dim parser As System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 22122
        traceData(3) = 124
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return button
    End Function

    ''' <summary>
    ''' Closes the Password Generator row and opens the fourth, plain row for Password Resets In
    ''' Progress.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control86() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 22246
        traceData(3) = 244
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Icon for the Password Resets In Progress row, built the same way as the other images and
    ''' stored in Image18.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlImage18() As System.Web.UI.WebControls.Image
        Dim image As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
        Image18 = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "Image18"
        image.ImageUrl = "~/images/black-pending-16.png"
        image.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = image
        traceData(1) = Nothing
        traceData(2) = 22490
        traceData(3) = 104
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return image
    End Function

    ''' <summary>
    ''' Label for the plain fourth row. Its link cell is centered but has no alternateRow class,
    ''' matching the row opened by control86.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control87() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("&nbsp;Password Resets In Progress</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 22594
        traceData(3) = 166
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Caption instance for LinkButton22.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control88() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("Set Permissions")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 22852
        traceData(3) = 15
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Permissions link for the Password Resets In Progress row. Its caption is attached only after
    ''' the button's own properties are set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlLinkButton22() As System.Web.UI.WebControls.LinkButton
        Dim button As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
        LinkButton22 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LinkButton22"
        button.CssClass = "stLink"
        button.CausesValidation = False
        Dim literal As System.Web.UI.LiteralControl = __BuildControl__control88()
        Dim parser As System.Web.UI.IParserAccessor = button
        ' Adding the literal last means the skin and CssClass are already in place when the
        ' caption becomes the button's Text.
        parser.AddParsedSubObject(literal)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 22760
        traceData(3) = 124
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return button
    End Function

    ''' <summary>
    ''' Closes the fourth row and opens the fifth, alternateRow row for the Self Destruct Message
    ''' entry, which is the last row of the first table.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control89() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td class=""alternateRow"">" & vbCrLf & "                                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 22884
        traceData(3) = 265
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Icon for the Self Destruct Message row, stored in Image17.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlImage17() As System.Web.UI.WebControls.Image
        Dim image As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
        Image17 = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "Image17"
        image.ImageUrl = "~/images/black-self-destruct-16.png"
        image.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = image
        traceData(1) = Nothing
        traceData(2) = 23149
        traceData(3) = 110
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return image
    End Function

    ''' <summary>
    ''' Label for Self Destruct Message. Its centered cell keeps the alternateRow class to match the
    ''' row opened by control89.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control90() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("&nbsp;Self Destruct Message</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 23259
        traceData(3) = 181
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Caption instance for LinkButton12.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control91() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("Set Permissions")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 23532
        traceData(3) = 15
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Permissions link for the Self Destruct Message row, taking its caption from
    ''' __BuildControl__control91.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlLinkButton12() As System.Web.UI.WebControls.LinkButton
        Dim button As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
        LinkButton12 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LinkButton12"
        button.CssClass = "stLink"
        ' As on the other links, turning off validation means this postback is not blocked by
        ' validators elsewhere on the page.
        button.CausesValidation = False
        Dim literal As System.Web.UI.LiteralControl = __BuildControl__control91()
        Dim parser As System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 23440
        traceData(3) = 124
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return button
    End Function

    ''' <summary>
    ''' Closes the last row and the first Menu table, then opens a header table padded 10px at the
    ''' top. It leaves a &lt;div class="title"&gt; open, which control93 closes after Image35 has
    ''' rendered inside it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control92() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                    </table>" & vbCrLf & vbCrLf & "                                    <table cellpadding=""0"" cellspacing=""0"" style=""padding-top: 10px;"">" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td style=""width: 350px;""><div class=""title"">")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 23564
        traceData(3) = 387
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Icon shown inside the Reports Menu title div. Image24 further down uses the same reporting
    ''' image file.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlImage35() As System.Web.UI.WebControls.Image
        Dim image As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
        Image35 = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "Image35"
        ' Both Image35 and Image24 point at this file. Replacing the file changes both icons,
        ' while editing this string changes only the title icon.
        image.ImageUrl = "~/images/black-reporting-16.png"
        image.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = image
        traceData(1) = Nothing
        traceData(2) = 23951
        traceData(3) = 106
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return image
    End Function

    ''' <summary>
    ''' Finishes the title with "&amp;nbsp;Reports Menu" and closes the div and cell. It then opens
    ''' a 125px cell with 7px top padding for LinkButton27, so this link sits beside the section
    ''' heading rather than in a data row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control93() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("&nbsp;Reports Menu</div></td>" & vbCrLf & "                                            <td style=""width: 125px; padding-top: 7px;"">")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 24057
        traceData(3) = 119
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Caption instance for LinkButton27.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control94() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("Set Permissions")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 24268
        traceData(3) = 15
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Permissions link placed beside the Reports Menu heading. In code it is built the same way as
    ''' the row links; only its surrounding markup differs.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlLinkButton27() As System.Web.UI.WebControls.LinkButton
        Dim button As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
        LinkButton27 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LinkButton27"
        button.CssClass = "stLink"
        button.CausesValidation = False
        ' The caption comes from __BuildControl__control94, which creates a new literal on each
        ' call, so this button never shares a child with another link.
        Dim literal As System.Web.UI.LiteralControl = __BuildControl__control94()
        Dim parser As System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 24176
        traceData(3) = 124
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return button
    End Function

    ''' <summary>
    ''' Closes the header table and opens a second mystyle table with the same "Menu" header and
    ''' 330px and 125px column widths as control77's table. Its first data row opens a plain
    ''' &lt;td&gt;, so striping here runs plain, alternateRow, plain for Auditing, Auditing Graphs
    ''' and Scheduled Reports.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control95() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                    </table>" & vbCrLf & "                                    <table cellpadding=""0"" cellspacing=""0"" class=""mystyle"">" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td style=""width: 330px;"">Menu</td>" & vbCrLf & "                                            <td style=""width: 125px;""></td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                           <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 24300
        traceData(3) = 591
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Icon for the Auditing row, the first row of the reports table, stored in Image23.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlImage23() As System.Web.UI.WebControls.Image
        Dim image As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
        Image23 = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "Image23"
        image.ImageUrl = "~/images/black-auditing-16.png"
        image.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = image
        traceData(1) = Nothing
        traceData(2) = 24891
        traceData(3) = 105
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return image
    End Function

    ''' <summary>
    ''' Label for Auditing. The centered cell it opens has no alternateRow class, matching the plain
    ''' first row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control96() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("&nbsp;Auditing</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 24996
        traceData(3) = 147
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Caption instance for LinkButton16.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control97() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("Set Permissions")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 25235
        traceData(3) = 15
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Permissions link for the Auditing row, following the same set-field, skin, ID, class,
    ''' validation and caption order as the other links.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlLinkButton16() As System.Web.UI.WebControls.LinkButton
        Dim button As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
        LinkButton16 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LinkButton16"
        button.CssClass = "stLink"
        ' Clicks on this link post back without triggering validation, like the links in the first
        ' table.
        button.CausesValidation = False
        Dim literal As System.Web.UI.LiteralControl = __BuildControl__control97()
        Dim parser As System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 25143
        traceData(3) = 124
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return button
    End Function

    ''' <summary>
    ''' Closes the Auditing row and opens an alternateRow row for Auditing Graphs, the second row of
    ''' the reports table.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control98() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td class=""alternateRow"">" & vbCrLf & "                                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 25267
        traceData(3) = 265
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Icon for Auditing Graphs. It reuses the reporting image also shown beside the Reports Menu
    ''' heading.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlImage24() As System.Web.UI.WebControls.Image
        Dim image As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
        ' Image24 is set before the skin is applied, so the field points at this instance even
        ' though its properties are filled in afterwards.
        Image24 = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "Image24"
        image.ImageUrl = "~/images/black-reporting-16.png"
        image.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = image
        traceData(1) = Nothing
        traceData(2) = 25532
        traceData(3) = 106
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return image
    End Function

    ''' <summary>
    ''' Label for Auditing Graphs. Its centered link cell keeps the alternateRow shading, matching
    ''' the row opened by control98.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control99() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("&nbsp;Auditing Graphs</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 25638
        traceData(3) = 175
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Caption instance for LinkButton17.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control100() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("Set Permissions")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 25905
        traceData(3) = 15
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Permissions link for the Auditing Graphs row, taking its caption from
    ''' __BuildControl__control100.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlLinkButton17() As System.Web.UI.WebControls.LinkButton
        Dim button As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
        LinkButton17 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LinkButton17"
        button.CssClass = "stLink"
        button.CausesValidation = False
        Dim literal As System.Web.UI.LiteralControl = __BuildControl__control100()
        Dim parser As System.Web.UI.IParserAccessor = button
        ' This attaches the caption in the same way as the other links. A LinkButton that already
        ' has child controls would keep the literal as a child instead of using it as Text.
        parser.AddParsedSubObject(literal)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 25813
        traceData(3) = 124
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return button
    End Function

    ''' <summary>
    ''' Closes the Auditing Graphs row and opens the third, plain row for Scheduled Reports.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control101() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 25937
        traceData(3) = 244
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Icon for the Scheduled Reports row, stored in Image25 and built the same way as the other
    ''' images.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlImage25() As System.Web.UI.WebControls.Image
        Dim image As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
        Image25 = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "Image25"
        image.ImageUrl = "~/images/black-history-16.png"
        image.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = image
        traceData(1) = Nothing
        traceData(2) = 26181
        traceData(3) = 104
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return image
    End Function

    ''' <summary>
    ''' Label for Scheduled Reports. The literal ends inside an open centered &lt;td&gt;, so the
    ''' next control rendered lands in that cell, and the cell, its row and the reports table stay
    ''' open until later output closes them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control102() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("&nbsp;Scheduled Reports</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 26285
        traceData(3) = 156
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

End Class
End Namespace
