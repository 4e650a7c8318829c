Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_featureaccess_default_aspx
    Inherits Global.admin_featureaccess_Default

    ''' <summary>
    ''' Builds the part of an administration page that lists the Preferences Menu and Help Menu
    ''' entries, one control per method. Each entry is an icon, a label and a "Set Permissions" link
    ''' button. The literal builders return raw HTML fragments that open and close table rows, cells
    ''' and a div, so the image, label and button controls only form well-formed markup when they
    ''' are added to the page in the order these methods appear. Each LinkButton builder calls its
    ''' own literal builder for its caption and stores the new button in a page member, and each
    ''' Image builder stores its image the same way. Every builder ends by passing a five-slot array
    ''' (the control, Nothing, two integers and a flag) to __PageInspector_SetTraceData; the flag is
    ''' True for literals and False for buttons and images.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control103() As LiteralControl
        ' Caption for LinkButton18. A new LiteralControl is made on every call, so no text control
        ' is ever shared between two buttons.
        Dim literal As LiteralControl = New LiteralControl("Set Permissions")
        ' Slot layout used by every builder in this file: the control, Nothing, two integers, then
        ' a flag that is True for literal text and False for buttons and images.
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 26533
        traceData(3) = 15
        traceData(4) = True
        ' The trace call runs after the control is fully built, so it receives the finished object
        ' that the caller then places in the tree.
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds LinkButton18, the last "Set Permissions" link before control104 closes its cell, row
    ''' and table. The steps run in a fixed order: create, store in the member, apply the skin, set
    ''' properties, attach the caption, then trace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlLinkButton18() As LinkButton
        Dim button As LinkButton = New LinkButton()
        ' The member is assigned before configuration, so page code using LinkButton18 reaches the
        ' instance that goes into the tree. Calling this builder twice would replace the member
        ' with the second button.
        LinkButton18 = button
        ' ApplyStyleSheetSkin applies the page's style sheet theme first. The ID, CssClass and
        ' CausesValidation values set afterwards take precedence over any skin values, so this
        ' call must stay ahead of them.
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LinkButton18"
        button.CssClass = "stLink"
        ' With CausesValidation False, a click on this link posts back without running the page's
        ' validators. An invalid field elsewhere on the page therefore does not block it.
        button.CausesValidation = False
        Dim literal As LiteralControl = __BuildControl__control103()
        ' The caption goes through IParserAccessor, the same entry point used for content written
        ' between a control's tags in markup. It is not set through Text or Controls directly.
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 26441
        traceData(3) = 124
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control104() As LiteralControl
        ' Closes the cell, row and table of the section above, then starts a title table. Its
        ' first cell is 350px wide and opens a div of class title. The div is left open and only
        ' closed by control105 after Image36, so these three builders must stay next to each
        ' other.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                    </table>" & vbCrLf & vbCrLf & "                                    <table cellpadding=""0"" cellspacing=""0"" style=""padding-top: 10px;"">" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td style=""width: 350px;""><div class=""title"">")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 26565
        traceData(3) = 387
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the icon inside the title div of the Preferences Menu header. It uses the same image
    ''' URL as Image26 in the list row below.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlImage36() As Image
        Dim img As Image = New Image()
        Image36 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image36"
        ' The "~/" prefix is resolved against the application root when the URL is rendered, so
        ' the path works wherever the page sits in the site.
        img.ImageUrl = "~/images/black-preferences-16.png"
        ' Baseline alignment places the icon on the text baseline of the label that control105
        ' writes right after it.
        img.ImageAlign = ImageAlign.Baseline
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = img
        traceData(1) = Nothing
        traceData(2) = 26952
        traceData(3) = 108
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return img
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control105() As LiteralControl
        ' Closes the title div and cell opened by control104. It then opens a 125px cell, padded
        ' 7px at the top, for LinkButton28; that cell is closed at the start of control107.
        Dim literal As LiteralControl = New LiteralControl("&nbsp;Preferences Menu</div></td>" & vbCrLf & "                                            <td style=""width: 125px; padding-top: 7px;"">")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 27060
        traceData(3) = 123
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control106() As LiteralControl
        ' Caption for LinkButton28, built separately from the identical text of control103 so that
        ' each button owns its own literal.
        Dim literal As LiteralControl = New LiteralControl("Set Permissions")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 27275
        traceData(3) = 15
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the header-level "Set Permissions" link of the Preferences Menu section. It sits in
    ''' the title table beside the heading, not in a row of the list below. Apart from ID, member
    ''' and caption builder it matches LinkButton18.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlLinkButton28() As LinkButton
        Dim button As LinkButton = New LinkButton()
        LinkButton28 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LinkButton28"
        button.CssClass = "stLink"
        button.CausesValidation = False
        Dim literal As LiteralControl = __BuildControl__control106()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 27183
        traceData(3) = 124
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control107() As LiteralControl
        ' Closes the header cell and the title table. It then opens a table of class mystyle with
        ' a 330px "Menu" heading and an empty 125px heading, and opens the first data row's first
        ' cell for Image4. The empty heading keeps the second column, which holds the row buttons,
        ' at the same 125px as the header cell from control105.
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                    </table>" & vbCrLf & "                                    <table cellpadding=""0"" cellspacing=""0"" class=""mystyle"">" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td style=""width: 330px;"">Menu</td>" & vbCrLf & "                                            <td style=""width: 125px;""></td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 27307
        traceData(3) = 588
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlImage4() As Image
        ' Icon for the first list row, Address Book. That row is a plain row: neither of its cells
        ' carries the alternateRow class.
        Dim img As Image = New Image()
        Image4 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image4"
        img.ImageUrl = "~/images/black-membership-16.png"
        img.ImageAlign = ImageAlign.Baseline
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = img
        traceData(1) = Nothing
        traceData(2) = 27895
        traceData(3) = 106
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return img
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control108() As LiteralControl
        ' Writes the Address Book label after its icon and closes the first cell. It then opens a
        ' centered second cell for LinkButton15, which control110 closes.
        Dim literal As LiteralControl = New LiteralControl("&nbsp;Address Book</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 28001
        traceData(3) = 151
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control109() As LiteralControl
        ' Caption for LinkButton15; the same fresh-instance rule as the other "Set Permissions"
        ' literals applies.
        Dim literal As LiteralControl = New LiteralControl("Set Permissions")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 28244
        traceData(3) = 15
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the Address Book row's "Set Permissions" link, configured exactly like the other list
    ''' buttons apart from ID and member.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlLinkButton15() As LinkButton
        Dim button As LinkButton = New LinkButton()
        LinkButton15 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LinkButton15"
        button.CssClass = "stLink"
        button.CausesValidation = False
        Dim literal As LiteralControl = __BuildControl__control109()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 28152
        traceData(3) = 124
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control110() As LiteralControl
        ' Closes the Address Book row and opens the second row with class alternateRow. Rows are
        ' striped: Address Book plain, Preferences alternate, Email Notifications plain. Inserting
        ' or removing a row means changing the class on the cells of every later row to keep the
        ' striping.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                         <tr>" & vbCrLf & "                                            <td class=""alternateRow"">" & vbCrLf & "                                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 28276
        traceData(3) = 266
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlImage26() As Image
        ' Icon for the Preferences row, placed in the alternateRow cell opened by control110.
        Dim img As Image = New Image()
        Image26 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image26"
        img.ImageUrl = "~/images/black-preferences-16.png"
        img.ImageAlign = ImageAlign.Baseline
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = img
        traceData(1) = Nothing
        traceData(2) = 28542
        traceData(3) = 108
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return img
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control111() As LiteralControl
        ' Closes the Preferences label cell. The second cell it opens repeats the alternateRow
        ' class next to its centering style, so both cells of the striped row are shaded alike.
        Dim literal As LiteralControl = New LiteralControl("&nbsp;Preferences</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 28650
        traceData(3) = 171
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control112() As LiteralControl
        ' Caption for LinkButton30.
        Dim literal As LiteralControl = New LiteralControl("Set Permissions")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 28913
        traceData(3) = 15
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlLinkButton30() As LinkButton
        ' Builds the Preferences row's "Set Permissions" link, which sits in the centered
        ' alternateRow cell from control111.
        Dim button As LinkButton = New LinkButton()
        LinkButton30 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LinkButton30"
        button.CssClass = "stLink"
        button.CausesValidation = False
        Dim literal As LiteralControl = __BuildControl__control112()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 28821
        traceData(3) = 124
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control113() As LiteralControl
        ' Closes the striped Preferences row and opens the third row as a plain cell, continuing
        ' the plain, alternate, plain pattern.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 28945
        traceData(3) = 244
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlImage19() As Image
        ' Icon for the Email Notifications row, the last row of the Preferences list.
        Dim img As Image = New Image()
        Image19 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image19"
        img.ImageUrl = "~/images/black-email-templates-16.png"
        img.ImageAlign = ImageAlign.Baseline
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = img
        traceData(1) = Nothing
        traceData(2) = 29189
        traceData(3) = 112
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return img
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control114() As LiteralControl
        ' Writes the Email Notifications label and opens the plain centered cell for LinkButton23;
        ' control116 closes it.
        Dim literal As LiteralControl = New LiteralControl("&nbsp;Email Notifications</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 29301
        traceData(3) = 158
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control115() As LiteralControl
        ' Caption for LinkButton23.
        Dim literal As LiteralControl = New LiteralControl("Set Permissions")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 29551
        traceData(3) = 15
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlLinkButton23() As LinkButton
        ' Builds the Email Notifications row's link, the last button before the Preferences list
        ' table is closed.
        Dim button As LinkButton = New LinkButton()
        LinkButton23 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LinkButton23"
        button.CssClass = "stLink"
        button.CausesValidation = False
        Dim literal As LiteralControl = __BuildControl__control115()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 29459
        traceData(3) = 124
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control116() As LiteralControl
        ' Same text as control104: it closes the last row and the Preferences list table, then
        ' opens the Help Menu title table with the title div left open. control117 must follow
        ' Image37 to close that div.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                    </table>" & vbCrLf & vbCrLf & "                                    <table cellpadding=""0"" cellspacing=""0"" style=""padding-top: 10px;"">" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td style=""width: 350px;""><div class=""title"">")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 29583
        traceData(3) = 387
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlImage37() As Image
        ' Icon inside the Help Menu title div, aligned to the baseline like the other header icon.
        Dim img As Image = New Image()
        Image37 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image37"
        img.ImageUrl = "~/images/black-help-16.png"
        img.ImageAlign = ImageAlign.Baseline
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = img
        traceData(1) = Nothing
        traceData(2) = 29970
        traceData(3) = 101
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return img
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control117() As LiteralControl
        ' Closes the Help Menu title div and cell, then opens the padded 125px header cell for
        ' LinkButton29. It matches control105 except for the label.
        Dim literal As LiteralControl = New LiteralControl("&nbsp;Help Menu</div></td>" & vbCrLf & "                                            <td style=""width: 125px; padding-top: 7px;"">")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 30071
        traceData(3) = 116
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control118() As LiteralControl
        ' Caption for LinkButton29.
        Dim literal As LiteralControl = New LiteralControl("Set Permissions")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 30279
        traceData(3) = 15
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlLinkButton29() As LinkButton
        ' Builds the header-level "Set Permissions" link of the Help Menu section, the counterpart
        ' of LinkButton28 for the Preferences Menu.
        Dim button As LinkButton = New LinkButton()
        LinkButton29 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LinkButton29"
        button.CssClass = "stLink"
        button.CausesValidation = False
        Dim literal As LiteralControl = __BuildControl__control118()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 30187
        traceData(3) = 124
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control119() As LiteralControl
        ' Same structure as control107: it closes the Help Menu header and opens a mystyle table
        ' with "Menu" and empty 125px headings. It then opens the first data row's first cell; the
        ' extra space before that row's tag is only whitespace in the output.
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                    </table>" & vbCrLf & "                                    <table cellpadding=""0"" cellspacing=""0"" class=""mystyle"">" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td style=""width: 330px;"">Menu</td>" & vbCrLf & "                                            <td style=""width: 125px;""></td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                         <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 30311
        traceData(3) = 589
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlImage39() As Image
        ' Icon for the first Help Menu row, Browser Extension Manual, which is a plain row.
        Dim img As Image = New Image()
        Image39 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image39"
        img.ImageUrl = "~/images/black-chrome-16.png"
        img.ImageAlign = ImageAlign.Baseline
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = img
        traceData(1) = Nothing
        traceData(2) = 30900
        traceData(3) = 103
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return img
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control120() As LiteralControl
        ' Writes the Browser Extension Manual label and opens the plain centered cell for
        ' LinkButton36.
        Dim literal As LiteralControl = New LiteralControl("&nbsp;Browser Extension Manual</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 31003
        traceData(3) = 163
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control121() As LiteralControl
        ' Caption for LinkButton36.
        Dim literal As LiteralControl = New LiteralControl("Set Permissions")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 31258
        traceData(3) = 15
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlLinkButton36() As LinkButton
        ' Builds the Browser Extension Manual row's link; the ID and member are the only settings
        ' that differ from the other list buttons.
        Dim button As LinkButton = New LinkButton()
        LinkButton36 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LinkButton36"
        button.CssClass = "stLink"
        button.CausesValidation = False
        Dim literal As LiteralControl = __BuildControl__control121()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 31166
        traceData(3) = 124
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control122() As LiteralControl
        ' Closes the first Help Menu row and opens the second row as alternateRow. The striping
        ' restarts at plain in each table, so this table follows the same pattern as the
        ' Preferences list.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td class=""alternateRow"">" & vbCrLf & "                                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 31290
        traceData(3) = 265
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlImage28() As Image
        ' Icon for the Guided Tour row, inside the alternateRow cell.
        Dim img As Image = New Image()
        Image28 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image28"
        img.ImageUrl = "~/images/black-guided-tour-16.png"
        img.ImageAlign = ImageAlign.Baseline
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = img
        traceData(1) = Nothing
        traceData(2) = 31555
        traceData(3) = 108
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return img
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control123() As LiteralControl
        ' Closes the Guided Tour label cell and opens a second cell that also carries
        ' alternateRow, so both cells of this striped row are shaded.
        Dim literal As LiteralControl = New LiteralControl("&nbsp;Guided Tour</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 31663
        traceData(3) = 171
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control124() As LiteralControl
        ' Caption for LinkButton32.
        Dim literal As LiteralControl = New LiteralControl("Set Permissions")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 31926
        traceData(3) = 15
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlLinkButton32() As LinkButton
        ' Builds the Guided Tour row's link, placed in the striped centered cell from control123.
        Dim button As LinkButton = New LinkButton()
        LinkButton32 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LinkButton32"
        button.CssClass = "stLink"
        button.CausesValidation = False
        Dim literal As LiteralControl = __BuildControl__control124()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 31834
        traceData(3) = 124
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control125() As LiteralControl
        ' Closes the Guided Tour row and opens the third row as a plain cell for Image29.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 31958
        traceData(3) = 244
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlImage29() As Image
        ' Icon for the Mobile Client Manual row.
        Dim img As Image = New Image()
        Image29 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image29"
        img.ImageUrl = "~/images/black-mobile-16.png"
        img.ImageAlign = ImageAlign.Baseline
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = img
        traceData(1) = Nothing
        traceData(2) = 32202
        traceData(3) = 103
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return img
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control126() As LiteralControl
        ' Writes the Mobile Client Manual label and opens the plain centered cell for
        ' LinkButton33.
        Dim literal As LiteralControl = New LiteralControl("&nbsp;Mobile Client Manual</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 32305
        traceData(3) = 159
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control127() As LiteralControl
        ' Caption for LinkButton33.
        Dim literal As LiteralControl = New LiteralControl("Set Permissions")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 32556
        traceData(3) = 15
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlLinkButton33() As LinkButton
        ' Builds the Mobile Client Manual row's link. It is the last button created by these
        ' builders.
        Dim button As LinkButton = New LinkButton()
        LinkButton33 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LinkButton33"
        button.CssClass = "stLink"
        button.CausesValidation = False
        Dim literal As LiteralControl = __BuildControl__control127()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 32464
        traceData(3) = 124
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control128() As LiteralControl
        ' Closes the Mobile Client Manual row and opens a fourth row as alternateRow, continuing
        ' the striping. The cell it opens is left open for the next control added to the tree.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td class=""alternateRow"">" & vbCrLf & "                                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 32588
        traceData(3) = 265
        traceData(4) = True
        __PageInspector_SetTraceData(traceData)
        Return literal
    End Function

End Class
End Namespace
