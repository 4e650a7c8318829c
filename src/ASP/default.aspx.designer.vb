Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_featureaccess_default_aspx
    Inherits Global.admin_featureaccess_Default

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control29() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                            &nbsp;" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6932, 66, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlChangeAPIIPRangesButton() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton()
        Me.ChangeAPIIPRangesButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ChangeAPIIPRangesButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Change Allowed IP Ranges"
        __ctrl.CausesValidation = False
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6998, 193, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control30() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            </fieldset> " & vbCrLf & vbCrLf & "                        <br />" & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7191, 166, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlAPIKeyPage() As Telerik.Web.UI.RadPageView
        Dim __ctrl As New Telerik.Web.UI.RadPageView()
        Me.APIKeyPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "APIKeyPage"
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control25()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton = Me.__BuildControlAPIPermissionsButton()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control26()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As System.Web.UI.WebControls.LinkButton = Me.__BuildControlWinAPIPermissionsButton()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As System.Web.UI.LiteralControl = Me.__BuildControl__control27()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As System.Web.UI.WebControls.LinkButton = Me.__BuildControlChangeAPIKeyButton()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As System.Web.UI.LiteralControl = Me.__BuildControl__control28()
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As System.Web.UI.WebControls.LinkButton = Me.__BuildControlChangeAPISettingsButton()
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As System.Web.UI.LiteralControl = Me.__BuildControl__control29()
        __parser.AddParsedSubObject(__ctrl9)
        Dim __ctrl10 As System.Web.UI.WebControls.LinkButton = Me.__BuildControlChangeAPIIPRangesButton()
        __parser.AddParsedSubObject(__ctrl10)
        Dim __ctrl11 As System.Web.UI.LiteralControl = Me.__BuildControl__control30()
        __parser.AddParsedSubObject(__ctrl11)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4116, 3263, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control31() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of API Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Folder Options Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7379, 119, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control32() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                    <br />" & vbCrLf & "                        Please select which users have access to the Create Folder options below." & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                         <fieldset style=""height: 100%;"">" & vbCrLf & "                            <legend class=""title"">Creating Passwords Folders</legend>" & vbCrLf & "                             " & vbCrLf & "                            <strong>Use the 'Set Permissions' button below to specify which users are allowed to create Folders in the root of Passwords Home:</strong>" & vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7557, 635, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlCreateFoldersInPasswordsHomeButton() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton()
        Me.CreateFoldersInPasswordsHomeButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CreateFoldersInPasswordsHomeButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 8192, 155, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control33() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                        </fieldset>" & vbCrLf & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 8347, 129, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlFolderOptionsPage() As Telerik.Web.UI.RadPageView
        Dim __ctrl As New Telerik.Web.UI.RadPageView()
        Me.FolderOptionsPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "FolderOptionsPage"
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control32()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton = Me.__BuildControlCreateFoldersInPasswordsHomeButton()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control33()
        __parser.AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7498, 1000, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control34() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Folder Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Hosts Options Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 8498, 129, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control35() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        <br />" & vbCrLf & "                         Please select which users have access to various Hosts and the Remote Session Launcher features below." & vbCrLf & "                        <br /><br />" & vbCrLf & "                        " & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & "                            <legend class=""title"">Hosts Tab Permissions and Options</legend>" & vbCrLf & "                                                                                         " & vbCrLf & "                            <strong>Specify which users are allowed to have access the main Hosts Navigation Tab:</strong>" & vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 8678, 714, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlHostsTabPermissionsButton() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton()
        Me.HostsTabPermissionsButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HostsTabPermissionsButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Hosts Tab Permissions"
        __ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9392, 152, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control36() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br /><br /><br />" & vbCrLf & vbCrLf & "                             <strong>Specify which users are allowed add/edit/delete Host records from within Passwordstate (this can be done on the Hosts Home page under the Hosts navigation tab):</strong>" & vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9544, 332, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlHostsPermissionsButton() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton()
        Me.HostsPermissionsButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HostsPermissionsButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Host Record Permissions"
        __ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9876, 151, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control37() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br /><br /><br />" & vbCrLf & vbCrLf & "                            <strong>Specify which users are allowed to add/edit/delete Folders within the Hosts Navigation Tab, as well as manage permissions on these Folders:</strong>" & vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10027, 310, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlHostsFolderPermissionsButton() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton()
        Me.HostsFolderPermissionsButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HostsFolderPermissionsButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Hosts Folder Permissions"
        __ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10337, 158, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control38() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br /><br /><br />" & vbCrLf & vbCrLf & "                            <strong>Specify which users are allowed to add/edit/delete Documents and External Links from within the Hosts Navigation Tab:</strong>" & vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10495, 288, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlHostDocumentsLinkButton() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton()
        Me.HostDocumentsLinkButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HostDocumentsLinkButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Host Document and External Link Permissions"
        __ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10783, 172, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control39() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                            " & vbCrLf & "                            <br /><br />" & vbCrLf & "                        </fieldset>" & vbCrLf & vbCrLf & "                       <br />                                                                                   " & vbCrLf & "                        " & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10955, 297, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlHostsPage() As Telerik.Web.UI.RadPageView
        Dim __ctrl As New Telerik.Web.UI.RadPageView()
        Me.HostsPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HostsPage"
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control35()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton = Me.__BuildControlHostsTabPermissionsButton()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control36()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As System.Web.UI.WebControls.LinkButton = Me.__BuildControlHostsPermissionsButton()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As System.Web.UI.LiteralControl = Me.__BuildControl__control37()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As System.Web.UI.WebControls.LinkButton = Me.__BuildControlHostsFolderPermissionsButton()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As System.Web.UI.LiteralControl = Me.__BuildControl__control38()
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As System.Web.UI.WebControls.LinkButton = Me.__BuildControlHostDocumentsLinkButton()
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As System.Web.UI.LiteralControl = Me.__BuildControl__control39()
        __parser.AddParsedSubObject(__ctrl9)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 8627, 2647, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control40() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Hosts Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Menu Access Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11274, 118, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control41() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                    <br />" & vbCrLf & "                     To control who is allowed to access each of the main Vertical or Horizontal Menu items, please set Permissions for each of the Menu Item below as appropriate.<br /><br />" & vbCrLf & vbCrLf & "                        <div style=""float: left;""><strong>If a user doesn't have access to a Menu:</strong>&nbsp;</div>" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11448, 420, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control43() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As New System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Disable it for them"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control44() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As New System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Selected = True
        __ctrl.Text = "Hide it from them"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control42(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control43()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control44()
        __ctrl.Add(__ctrl2)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDisableMenusWithNoAccess() As System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As New System.Web.UI.WebControls.RadioButtonList()
        Me.DisableMenusWithNoAccess = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DisableMenusWithNoAccess"
        __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.AutoPostBack = True
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left; margin-top: -3px;")
        Me.__BuildControl__control42(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11868, 399, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control45() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12267, 66, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlImage38() As System.Web.UI.WebControls.Image
        Dim __ctrl As New System.Web.UI.WebControls.Image()
        Me.Image38 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image38"
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12333, 100, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control46() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("&nbsp;If a user doesn't have access to a top-level menu, then it will be hidden from them - not disabled." & vbCrLf & "                        <br /><br />" & vbCrLf & "                        <table cellpadding=""0"" cellspacing=""0"" style=""width: 770px; border: 0px;"">" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td>" & vbCrLf & "                                    <div class=""title"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12433, 372, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlImage32() As System.Web.UI.WebControls.Image
        Dim __ctrl As New System.Web.UI.WebControls.Image()
        Me.Image32 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image32"
        __ctrl.ImageUrl = "~/images/nav-osc.png"
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12805, 95, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control47() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("&nbsp;Passwords Menu</div>" & vbCrLf & "                                    <table cellpadding=""0"" cellspacing=""0"" class=""mystyle"">" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td style=""width: 330px;"">Menu</td>" & vbCrLf & "                                            <td style=""width: 125px;""></td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12900, 516, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlImage5() As System.Web.UI.WebControls.Image
        Dim __ctrl As New System.Web.UI.WebControls.Image()
        Me.Image5 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image5"
        __ctrl.ImageUrl = "~/images/black-password-folders-16.png"
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13416, 112, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control48() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("&nbsp;Add Folder</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13528, 149, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control49() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("Set Permissions")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13768, 15, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLinkButton1() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton()
        Me.LinkButton1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton1"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = False
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control49()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13677, 123, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control50() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td class=""alternateRow"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13800, 265, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlImage6() As System.Web.UI.WebControls.Image
        Dim __ctrl As New System.Web.UI.WebControls.Image()
        Me.Image6 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image6"
        __ctrl.ImageUrl = "~/images/black-add-password-list-16.png"
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14065, 113, False})
        Return __ctrl
    End Function

End Class
End Namespace
