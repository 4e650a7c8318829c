Namespace ASP
Partial Public Class admin_featureaccess_default_aspx
    Inherits Global.admin_featureaccess_Default

    '''<summary>
    '''Control __BuildControl__control51.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control51() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Holds the end of the "Add Private Password List" label cell and opens the centered
        ' action cell with the alternateRow class. That cell has no closing tag here, so the
        ' markup balances only when the __BuildControl__control53 text follows the button placed
        ' inside it.
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;Add Private Password List</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                ")

        ' The third and fourth arguments chain from builder to builder: 14178 + 185 = 14363, the
        ' value __BuildControlLinkButton2 passes, and 14363 + 123 = 14486, the value
        ' __BuildControl__control53 passes. The last argument is True for every literal in this
        ' document and False for every Image and LinkButton.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 14178, 185, True)
        ' No field keeps this literal, so each call returns a separate object carrying the same
        ' text.
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control52.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control52() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Caption text only. __BuildControlLinkButton2 hands this literal to the button through
        ' AddParsedSubObject, so changing the visible link label means changing this string.
        __ctrl = New Global.System.Web.UI.LiteralControl("Set Permissions")

        ' 14454 lies between LinkButton2's value 14363 and 14363 + 123 = 14486, matching this
        ' literal's place inside that button.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 14454, 15, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control LinkButton2.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLinkButton2() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        ' Each call creates a new button. The assignment that follows points the page's
        ' LinkButton2 field at it; without that assignment, any page member that reads LinkButton2
        ' gets Nothing.
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        Me.LinkButton2 = __ctrl
        ' The style sheet theme skin is applied before ID, CssClass and CausesValidation are set,
        ' so those explicit values override whatever a LinkButton skin sets. Moving this call
        ' below them would let the skin win.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The ID becomes part of the control's UniqueID, which a postback uses to find the button
        ' that raised it, so it must stay unique within its naming container.
        __ctrl.ID = "LinkButton2"
        ' stLink is the CSS class shared by every LinkButton in this document, so restyling that
        ' class changes all the "Set Permissions" links at once.
        __ctrl.CssClass = "stLink"
        ' Clicking posts back without running the page's validators, so the click goes through
        ' even while other inputs on the page fail validation.
        __ctrl.CausesValidation = false

        ' Casting to IParserAccessor exposes AddParsedSubObject, the entry point through which
        ' parsed child content is handed to a control.
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        ' Gives the button the "Set Permissions" literal from __BuildControl__control52 as its
        ' content. Each call builds a fresh literal, so no two buttons share a caption object.
        __parser.AddParsedSubObject(Me.__BuildControl__control52)

        ' 14363 + 123 = 14486, exactly where __BuildControl__control53 continues the chain. False
        ' marks a server control rather than a literal.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 14363, 123, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control53.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control53() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Closes the action cell and row opened by __BuildControl__control51, then opens the next
        ' row and its first cell with no class. Down this table, rows alternate between plain
        ' cells and alternateRow cells, and each row's label cell and action cell share the same
        ' shading.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")

        ' 14486 + 244 = 14730, the value __BuildControlImage7 passes next.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 14486, 244, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control Image7.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage7() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image()
        ' Stores the image in the Image7 field so page code can reach it. As with the buttons, the
        ' skin is applied next, before the explicit properties.
        Me.Image7 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image7"
        ' The leading "~" resolves against the application root when the control renders, so the
        ' icon path stays valid wherever the page sits.
        __ctrl.ImageUrl = "~/images/black-add-password-list-16.png"
        ' Baseline alignment lines the icon up with the label text that follows it in the same
        ' cell, where the "&nbsp;" prefix of the next literal separates them.
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline

        ' 14730 + 113 = 14843, where __BuildControl__control54 continues.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 14730, 113, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control54.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control54() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Ends the "Add Shared Password List" label cell and opens a centered action cell without
        ' alternateRow, matching the plain row opened by __BuildControl__control53.
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;Add Shared Password List</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                ")

        ' 14843 + 163 = 15006, the value LinkButton3 passes.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 14843, 163, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control55.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control55() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Same text as __BuildControl__control52, but a separate builder, so each button's caption
        ' can be changed without touching the others.
        __ctrl = New Global.System.Web.UI.LiteralControl("Set Permissions")

        ' 15097 lies between 15006 and 15006 + 123 = 15129, the range of its owning LinkButton3.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 15097, 15, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control LinkButton3.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLinkButton3() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        ' Binds the LinkButton3 field to this instance. The remaining steps mirror
        ' __BuildControlLinkButton2: skin first, then ID, class and no validation.
        Me.LinkButton3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton3"
        __ctrl.CssClass = "stLink"
        ' Like every button here, it posts back without validation, so a "Set Permissions" click
        ' is never blocked by invalid fields elsewhere on the page.
        __ctrl.CausesValidation = false

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        ' Attaches the caption from __BuildControl__control55.
        __parser.AddParsedSubObject(Me.__BuildControl__control55)

        ' 15006 + 123 = 15129, the value __BuildControl__control56 passes.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 15006, 123, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control56.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control56() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Closes the shared-list action row and opens an alternateRow row. The following cells
        ' therefore take the shaded style until __BuildControl__control59 opens a plain row.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td class=""alternateRow"">" & vbCrLf & "                                                ")

        ' 15129 + 265 = 15394, passed by __BuildControlImage1. Literals that open an alternateRow
        ' cell use 265 and those opening a plain cell use 244.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 15129, 265, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control Image1.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage1() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image()
        ' Binds the Image1 field. The field number does not follow the sequence of the
        ' neighbouring images (7, then 1, then 9), so look up images by field name rather than by
        ' order.
        Me.Image1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image1"
        ' Root-relative icon for the bulk permissions row, resolved the same way as Image7's URL.
        __ctrl.ImageUrl = "~/images/black-bulk-permissions-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline

        ' 15394 + 112 = 15506, where __BuildControl__control57 continues.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 15394, 112, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control57.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control57() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Finishes the "Administer Bulk Permissions" label cell and opens its action cell with
        ' alternateRow, keeping both cells of this row shaded alike.
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;Administer Bulk Permissions</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                ")

        ' 15506 + 187 = 15693, the value LinkButton4 passes.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 15506, 187, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control58.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control58() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("Set Permissions")

        ' 15784 falls between 15693 and 15693 + 123 = 15816, inside LinkButton4's range.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 15784, 15, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control LinkButton4.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLinkButton4() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        ' Binds LinkButton4. The setup order matches the other buttons, so any change to one
        ' button's configuration likely belongs in all of them.
        Me.LinkButton4 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton4"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = false

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        ' Caption from __BuildControl__control58.
        __parser.AddParsedSubObject(Me.__BuildControl__control58)

        ' 15693 + 123 = 15816, where __BuildControl__control59 continues.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 15693, 123, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control59.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control59() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Closes the bulk permissions row and opens a plain row for the calendar entry.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")

        ' 15816 + 244 = 16060, passed by __BuildControlImage9.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 15816, 244, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control Image9.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage9() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image()
        ' Binds the Image9 field.
        Me.Image9 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image9"
        ' Calendar icon for the expiring passwords row.
        __ctrl.ImageUrl = "~/images/black-calendar-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline

        ' 16060 + 104 = 16164, where __BuildControl__control60 continues.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 16060, 104, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control60.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control60() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Ends the "Expiring Passwords Calendar" label cell and opens a plain centered action
        ' cell, consistent with the unshaded row from __BuildControl__control59.
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;Expiring Passwords Calendar</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                ")

        ' 16164 + 166 = 16330, the value LinkButton5 passes.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 16164, 166, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control61.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control61() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("Set Permissions")

        ' 16421 lies between 16330 and 16330 + 123 = 16453.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 16421, 15, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control LinkButton5.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLinkButton5() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        ' Binds LinkButton5, the action link of the calendar row.
        Me.LinkButton5 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton5"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = false

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        ' Caption from __BuildControl__control61.
        __parser.AddParsedSubObject(Me.__BuildControl__control61)

        ' 16330 + 123 = 16453, where __BuildControl__control62 continues.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 16330, 123, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control62.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control62() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Closes the calendar row and opens an alternateRow row for the templates entry.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td class=""alternateRow"">" & vbCrLf & "                                                ")

        ' 16453 + 265 = 16718, passed by __BuildControlImage10.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 16453, 265, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control Image10.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage10() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image()
        ' Binds the Image10 field.
        Me.Image10 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image10"
        ' Icon for the password list templates row.
        __ctrl.ImageUrl = "~/images/black-password-list-templates-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline

        ' 16718 + 120 = 16838, where __BuildControl__control63 continues.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 16718, 120, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control63.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control63() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Ends the "Password List Templates" label cell and opens a shaded action cell.
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;Password List Templates</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                ")

        ' 16838 + 183 = 17021, the value LinkButton6 passes.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 16838, 183, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control64.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control64() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("Set Permissions")

        ' 17112 lies between 17021 and 17021 + 123 = 17144.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 17112, 15, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control LinkButton6.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLinkButton6() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        ' Binds LinkButton6, the templates row's link.
        Me.LinkButton6 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton6"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = false

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        ' Caption from __BuildControl__control64.
        __parser.AddParsedSubObject(Me.__BuildControl__control64)

        ' 17021 + 123 = 17144, where __BuildControl__control65 continues.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 17021, 123, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control65.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control65() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Closes the templates row and opens a plain row for the pending requests entry.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")

        ' 17144 + 244 = 17388, passed by __BuildControlImage11.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 17144, 244, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control Image11.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage11() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image()
        ' Binds the Image11 field.
        Me.Image11 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image11"
        ' Image12 uses the same icon URL, so the pending requests row and the request access row
        ' show one image file. Editing either URL changes only its own row.
        __ctrl.ImageUrl = "~/images/black-request-access-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline

        ' 17388 + 111 = 17499, where __BuildControl__control66 continues. This length matches
        ' Image12's, as their markup differs only in the ID.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 17388, 111, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control66.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control66() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Ends the "Pending Access Requests" label cell and opens a plain action cell.
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;Pending Access Requests</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                ")

        ' 17499 + 162 = 17661, the value LinkButton7 passes.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 17499, 162, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control67.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control67() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("Set Permissions")

        ' 17752 lies between 17661 and 17661 + 123 = 17784.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 17752, 15, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control LinkButton7.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLinkButton7() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        ' Binds LinkButton7, the pending requests row's link.
        Me.LinkButton7 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton7"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = false

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        ' Caption from __BuildControl__control67.
        __parser.AddParsedSubObject(Me.__BuildControl__control67)

        ' 17661 + 123 = 17784, where __BuildControl__control68 continues.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 17661, 123, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control68.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control68() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Closes the pending requests row and opens an alternateRow row for the request access
        ' entry.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td class=""alternateRow"">" & vbCrLf & "                                                ")

        ' 17784 + 265 = 18049, passed by __BuildControlImage12.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 17784, 265, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control Image12.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage12() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image()
        ' Binds the Image12 field, a separate object from Image11 despite the shared icon.
        Me.Image12 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image12"
        __ctrl.ImageUrl = "~/images/black-request-access-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline

        ' 18049 + 111 = 18160, where __BuildControl__control69 continues.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 18049, 111, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control69.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control69() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Ends the "Request Access to Passwords" label cell and opens a shaded action cell.
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;Request Access to Passwords</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                ")

        ' 18160 + 187 = 18347, the value LinkButton8 passes.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 18160, 187, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control70.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control70() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("Set Permissions")

        ' 18438 lies between 18347 and 18347 + 123 = 18470.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 18438, 15, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control LinkButton8.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLinkButton8() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        ' Binds LinkButton8, the request access row's link.
        Me.LinkButton8 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton8"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = false

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        ' Caption from __BuildControl__control70.
        __parser.AddParsedSubObject(Me.__BuildControl__control70)

        ' 18347 + 123 = 18470, where __BuildControl__control71 continues.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 18347, 123, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control71.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control71() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Closes the request access row and opens a plain row for the visibility toggle, the last
        ' row of this table.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")

        ' 18470 + 244 = 18714, passed by __BuildControlImage13.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 18470, 244, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control Image13.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage13() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image()
        ' Binds the Image13 field.
        Me.Image13 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image13"
        ' Icon for the toggle-visibility row.
        __ctrl.ImageUrl = "~/images/black-toggle-visibility-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline

        ' 18714 + 114 = 18828, where __BuildControl__control72 continues.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 18714, 114, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control72.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control72() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Ends the "Toggle All Password Lists Visibility" label cell and opens a plain action
        ' cell.
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;Toggle All Password Lists Visibility</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                ")

        ' 18828 + 175 = 19003, the value LinkButton9 passes.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 18828, 175, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control73.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control73() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("Set Permissions")

        ' 19094 lies between 19003 and 19003 + 123 = 19126.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 19094, 15, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control LinkButton9.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLinkButton9() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        ' Binds LinkButton9, the visibility row's link and the last button of the first table.
        Me.LinkButton9 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton9"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = false

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        ' Caption from __BuildControl__control73.
        __parser.AddParsedSubObject(Me.__BuildControl__control73)

        ' 19003 + 123 = 19126, where __BuildControl__control74 continues.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 19003, 123, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control74.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control74() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Closes the final row and the whole table, then opens a second table with 10px top
        ' padding. Its first row starts a 350px cell and a "title" div that stay open until
        ' __BuildControl__control75 closes them after Image33.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                    </table>" & vbCrLf & vbCrLf & "                                    <table cellpadding=""0"" cellspacing=""0"" style=""padding-top: 10px;"">" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td style=""width: 350px;""><div class=""title"">")

        ' 19126 + 387 = 19513, passed by __BuildControlImage33.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 19126, 387, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control Image33.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage33() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image()
        ' Binds the Image33 field, the icon shown in the Tools Menu heading.
        Me.Image33 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image33"
        ' Root-relative tools icon, resolved the same way as the other image URLs.
        __ctrl.ImageUrl = "~/images/black-tools-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline

        ' 19513 + 102 = 19615, where __BuildControl__control75 continues.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 19513, 102, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control75.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control75() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Closes the title div and cell opened by __BuildControl__control74 and opens a 125px cell
        ' with 7px top padding for LinkButton26. That cell's closing tag is not in this text.
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;Tools Menu</div></td>" & vbCrLf & "                                            <td style=""width: 125px; padding-top: 7px;"">")

        ' 19615 + 117 = 19732, the value LinkButton26 passes.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 19615, 117, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control76.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control76() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("Set Permissions")

        ' 19824 lies between 19732 and 19732 + 124 = 19856, inside LinkButton26's range.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 19824, 15, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control LinkButton26.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLinkButton26() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        ' Binds LinkButton26, the single action link beside the Tools Menu heading. It uses the
        ' same skin, class and validation settings as the table's buttons.
        Me.LinkButton26 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton26"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = false

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        ' Caption from __BuildControl__control76.
        __parser.AddParsedSubObject(Me.__BuildControl__control76)

        ' This is the only button passing 124 instead of 123, so its chain ends at 19732 + 124 =
        ' 19856 rather than 19855.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 19732, 124, False)
        Return __ctrl
    End Function

End Class
End Namespace
