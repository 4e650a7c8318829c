Namespace ASP
Partial Public Class admin_featureaccess_default_aspx
    Inherits Global.admin_featureaccess_Default

    ''' <summary>
    ''' Builds the icon for the Online Help row of the Menu Access table. A new Image is created and
    ''' stored in the page's Image30 field. The page skin is applied, then the ID, URL and alignment
    ''' are set, and the image is returned for the caller to append to the tab's control tree.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage30() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        ' The field is set before any property so that page code reading Image30 later sees the
        ' same instance that goes into the tree. Calling this builder a second time would point
        ' the field at a new image, not at the one already added.
        Me.Image30 = ctrl
        ' The stylesheet skin is applied first, so the ID, ImageUrl and ImageAlign assigned below
        ' take precedence over any values the skin supplies for the same properties.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image30"
        ' The "~/" prefix makes the URL resolve from the application root, so the icon path stays
        ' valid whichever folder the page is served from.
        ctrl.ImageUrl = "~/images/black-web-servers-16.png"
        ' Baseline alignment lines the icon up with the label text that the next literal places
        ' beside it in the same table cell.
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline
        ' Registration happens only after every property is set and just before the return. Image
        ' and button builders pass False as the last element, while the literal builders pass
        ' True.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 32853, 108, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Finishes the Online Help label cell; the "&amp;nbsp;" keeps a gap between the icon and the
    ''' text. It then opens the centered cell that will hold LinkButton34. That cell carries
    ''' alternateRow, and this class has to agree with the class on the row's first cell so the
    ''' whole row is shaded alike.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control129() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("&nbsp;Online Help</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 32961, 171, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Caption for LinkButton34. It is a separate literal because the button receives its text as a
    ''' parsed child, not through its Text property.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control130() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("Set Permissions")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33224, 15, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the Online Help row's "Set Permissions" link button. It uses the stLink class, and
    ''' its caption comes from the control130 literal.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton34() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton = New Global.System.Web.UI.WebControls.LinkButton()
        ' Stored in the field before configuration, for the same reason as the image builders:
        ' page code and the control tree must share one instance.
        Me.LinkButton34 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton34"
        ctrl.CssClass = "stLink"
        ' With CausesValidation set to False, a click posts back without running any validators on
        ' the page.
        ctrl.CausesValidation = False
        ' The caption literal is built first and then passed to the button through
        ' IParserAccessor, the same route the page view uses for its own children. The button
        ' renders that literal's text as its link text.
        Dim literal As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control130()
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33132, 124, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the button cell and the Online Help row, then opens the first cell of the next row
    ''' with no class. This makes the Password Reset Portal row a plain one, which keeps the
    ''' shaded/plain alternation going. The trailing spaces only indent the emitted markup.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control131() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33256, 244, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for the Password Reset Portal row, built the same way as Image30: field first, then
    ''' skin, ID, root-relative URL and baseline alignment.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage14() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.Image14 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image14"
        ctrl.ImageUrl = "~/images/black-reset-portal-16.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33500, 109, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Ends the Password Reset Portal label cell and opens its button cell without alternateRow,
    ''' matching the plain first cell that control131 opened for this row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control132() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("&nbsp;Password Reset Portal User Manual</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33609, 172, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Caption literal that LinkButton13 takes in as its parsed child.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control133() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("Set Permissions")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33873, 15, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' "Set Permissions" button for the Password Reset Portal row. It differs from LinkButton34
    ''' only in its field, ID and caption literal, so any change to button styling or validation has
    ''' to be repeated in every one of these builders.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton13() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton = New Global.System.Web.UI.WebControls.LinkButton()
        Me.LinkButton13 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton13"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim literal As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control133()
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33781, 124, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the plain row and opens the next row's first cell with alternateRow, so the Remote
    ''' Site Agent row is shaded. control135 repeats the same class on that row's button cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control134() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td class=""alternateRow"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33905, 265, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for the Remote Site Agent row. Image15 follows the same field, skin, URL and alignment
    ''' sequence as the other row icons.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage15() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.Image15 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image15"
        ctrl.ImageUrl = "~/images/black-building-16.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 34170, 105, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Ends the Remote Site Agent Manual label cell and opens a shaded, centered button cell,
    ''' matching the alternateRow first cell that control134 opened.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control135() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("&nbsp;Remote Site Agent Manual</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 34275, 184, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Caption literal for LinkButton11.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control136() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("Set Permissions")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 34551, 15, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' "Set Permissions" button for the Remote Site Agent row. It is wired identically to the other
    ''' row buttons: stLink class, no validation on click, and the caption taken from a child
    ''' literal.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton11() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton = New Global.System.Web.UI.WebControls.LinkButton()
        Me.LinkButton11 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton11"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim literal As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control136()
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 34459, 124, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Same markup as control131: it closes the shaded Remote Site Agent row and opens a plain
    ''' first cell for the Security Administrators row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control137() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 34583, 244, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for the Security Administrators row, held in the Image16 field.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage16() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.Image16 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image16"
        ctrl.ImageUrl = "~/images/black-security-admins-16.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 34827, 112, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Ends the Security Administrators Manual label and opens its button cell without a class,
    ''' matching the plain row that control137 started.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control138() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("&nbsp;Security Administrators Manual</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 34939, 169, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Caption literal for LinkButton19.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control139() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("Set Permissions")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 35200, 15, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' "Set Permissions" button for the Security Administrators row, stored in LinkButton19.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton19() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton = New Global.System.Web.UI.WebControls.LinkButton()
        Me.LinkButton19 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton19"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim literal As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control139()
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 35108, 124, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Identical to control134: it closes the plain row and opens a shaded first cell, this time
    ''' for the User Manual row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control140() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td class=""alternateRow"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 35232, 265, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for the User Manual row, held in Image27.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage27() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.Image27 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image27"
        ctrl.ImageUrl = "~/images/black-user-accounts-16.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 35497, 110, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Ends the User Manual label and opens a shaded button cell, matching the alternateRow cell
    ''' that control140 opened.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control141() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("&nbsp;User Manual</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 35607, 171, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control142() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("Set Permissions")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 35870, 15, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' "Set Permissions" button for the User Manual row. Its caption comes from control142.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton31() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton = New Global.System.Web.UI.WebControls.LinkButton()
        Me.LinkButton31 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton31"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim literal As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control142()
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 35778, 124, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the shaded User Manual row and opens a plain first cell for the Web API Documentation
    ''' row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control143() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 35902, 244, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for the Web API Documentation row, held in Image20.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage20() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.Image20 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image20"
        ctrl.ImageUrl = "~/images/black-web-api-16.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36146, 104, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Ends the Web API Documentation label and opens an unclassed button cell, keeping this row
    ''' plain like its first cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control144() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("&nbsp;Web API Documentation</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36250, 160, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control145() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("Set Permissions")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36502, 15, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' "Set Permissions" button for the Web API Documentation row, stored in LinkButton20.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton20() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton = New Global.System.Web.UI.WebControls.LinkButton()
        Me.LinkButton20 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton20"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim literal As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control145()
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36410, 124, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the plain row and opens a shaded first cell for the Whats New row. The extra spaces
    ''' after "&lt;/tr&gt;" only add whitespace to the output and do not change the table.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control146() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>                                        " & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td class=""alternateRow"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36534, 305, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for the Whats New row, held in Image31.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage31() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.Image31 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image31"
        ctrl.ImageUrl = "~/images/black-new-16.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36839, 100, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Ends the Whats New label and opens a shaded button cell, matching the alternateRow cell that
    ''' control146 opened.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control147() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("&nbsp;Whats New</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36939, 169, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control148() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("Set Permissions")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 37200, 15, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' "Set Permissions" button for the Whats New row, stored in LinkButton35.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton35() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton = New Global.System.Web.UI.WebControls.LinkButton()
        Me.LinkButton35 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton35"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim literal As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control148()
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 37108, 124, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the last button cell and row. It then closes, in order, the inner table, the cell and
    ''' row that hold it, the outer table and the div, which ends the Menu Access tab's content. A
    ''' new row has to be appended before this literal, or it would land outside the tables.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control149() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                    </table>" & vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    " & vbCrLf & "                    </div>" & vbCrLf & "                ")
        ' The traced length here, 320, is larger than for the row-closing literals because this
        ' fragment closes the whole nested layout.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 37232, 320, True})
        Return ctrl
    End Function
End Class
End Namespace
