Namespace ASP
Partial Public Class admin_featureaccess_default_aspx
    Inherits Global.admin_featureaccess_Default

    '''<summary>
    '''__BuildControl__control213 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control213() As Global.System.Web.UI.LiteralControl

        ' The text closes the cell, row and table of the setting before it, then adds a bold
        ' heading and opens a new table with its first cell. It stops inside that open cell, so
        ' the markup is balanced only when the next control, Feature4, and the literal after it
        ' are rendered right after it. RadPageView1 keeps that order by adding its children in
        ' sequence.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' The closing tags, the blank lines and the indentation that follows are sent to the
        ' browser exactly as written. The string ends with indentation and no closing tag, so the
        ' radio list rendered next appears inside the open table cell.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                     </td>" & vbCrLf &
            "                                 </tr>" & vbCrLf &
            "                             </table>" & vbCrLf &
            vbCrLf &
            "                             <br /><br />" & vbCrLf &
            vbCrLf &
            "                             <strong>Allow the Emergency Access login to make changes in the Security Administrators menu:</strong><br />" & vbCrLf &
            "                             <table style=""padding: 0px; border: 0px;"">" & vbCrLf &
            "                                 <tr>" & vbCrLf &
            "                                     <td style=""vertical-align: middle;"">" & vbCrLf &
            "                                         ")

        ' The literal is passed to the page inspector hook before it is returned. Every literal
        ' builder here passes true as the last argument. The builders for Feature4, the buttons
        ' and the text boxes pass false.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 57612, 539, true)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control215 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control215() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        ' Each call creates a new ListItem. This item and the one made by control216 are separate
        ' objects and are never shared between lists.
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()

        ' Value "True" is what the list reports as its SelectedValue when the user picks "Yes".
        ' Because the string matches Boolean.TrueString, Boolean.Parse can read it directly.
        __ctrl.Value = "True"

        ' Only the label is shown. Page code that reads the setting sees the Value, not this text.
        __ctrl.Text = "Yes"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control216 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control216() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem()

        ' "False" is the value for the "No" choice. It pairs with "True" so that the list holds
        ' exactly two values that can be parsed as Booleans.
        __ctrl.Value = "False"

        __ctrl.Text = "No"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control214 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control214(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        ' One local variable is reused for both items. Each item is added to the collection before
        ' the variable is pointed at the next one, so reusing it loses nothing.
        Dim listItem As Global.System.Web.UI.WebControls.ListItem

        listItem = Me.__BuildControl__control215()

        ' Items appear in the order they are added. With the list laid out horizontally, "Yes" is
        ' drawn to the left of "No". Page code that picks an item by index depends on this order.
        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control216()

        ' After this call the collection holds exactly these two items, with neither one marked as
        ' selected. If page code never sets a selection, both buttons render unchecked.
        __ctrl.Add(listItem)

    End Sub

    '''<summary>
    '''__BuildControlFeature4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlFeature4() As Global.System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        ' The new list is stored in the page field Feature4 before it is configured. Page code can
        ' then read or change it by that field once the control tree is built.
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()

        Me.Feature4 = __ctrl

        ' The stylesheet skin is applied first. The ID and properties set afterward then override
        ' any values the skin supplies for them.
        Me.Feature4.ApplyStyleSheetSkin(Me)
        ' "Feature4" is the ID the page uses to find this control. The name is also used when the
        ' client-side ID and the posted field names are generated.
        Me.Feature4.ID = "Feature4"

        ' The two items render side by side instead of stacked. This keeps the control on one line
        ' in its table cell, beside the request-code button.
        Me.Feature4.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal

        ' The list starts disabled, so the user cannot change it. Browsers do not post disabled
        ' inputs, which means the server-side selection stays whatever the code set, unless page
        ' code enables the list.
        Me.Feature4.Enabled = False

        ' Items are filled after the other properties are set. Both items are added on every
        ' request, so the list always offers exactly "Yes" and "No".
        Me.__BuildControl__control214(Me.Feature4.Items)

        ' The list is handed to the inspector hook with false as the last argument, the same as
        ' the other server controls in this file.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 58151, 341, false)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control217 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control217() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' This literal closes the cell that holds Feature4. It then adds a 10px cell holding a
        ' non-breaking space as a gap, and opens the cell where RequestCodeButton4 is rendered.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                     </td>" & vbCrLf &
            "                                     <td style=""vertical-align: middle; width: 10px"">&nbsp;</td>" & vbCrLf &
            "                                     <td style=""vertical-align: middle;"">" & vbCrLf &
            "                                          ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 58492, 261, true)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlRequestCodeButton4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRequestCodeButton4() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        ' The link button is created and then assigned to the page field RequestCodeButton4. Page
        ' code that handles its click relies on that field and on the ID set below.
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()

        Me.RequestCodeButton4 = __ctrl

        ' The skin is applied before the ID, the CSS class and the text, so the explicit values
        ' below win over any the skin sets.
        Me.RequestCodeButton4.ApplyStyleSheetSkin(Me)
        Me.RequestCodeButton4.ID = "RequestCodeButton4"

        ' "stLink2" is the same CSS class used by the other request, clear and unlock buttons, so
        ' they all look alike.
        Me.RequestCodeButton4.CssClass = "stLink2"

        Me.RequestCodeButton4.Text = "Generate Request Code"
        ' Clicking this button posts back without running any validators on the page. Empty or
        ' invalid fields elsewhere do not block the postback.
        Me.RequestCodeButton4.CausesValidation = false

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 58753, 145, false)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control218 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control218() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' This literal adds the same 10px spacer cell as control217 and opens the cell for Code4.
        ' The only difference from control217 is one fewer space of trailing indentation.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                     </td>" & vbCrLf &
            "                                     <td style=""vertical-align: middle; width: 10px"">&nbsp;</td>" & vbCrLf &
            "                                     <td style=""vertical-align: middle;"">" & vbCrLf &
            "                                         ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 58898, 260, true)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlCode4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCode4() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox()

        ' The text box is assigned to the page field Code4 so that page code can fill it or read
        ' what it holds after a postback.
        Me.Code4 = __ctrl

        Me.Code4.ApplyStyleSheetSkin(Me)
        Me.Code4.ID = "Code4"
        ' The width is 300 pixels and the limit is 300 characters. These are separate units that
        ' happen to share the number: the width sets how wide the box looks, and MaxLength sets
        ' how many characters it holds.
        Me.Code4.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' MaxLength becomes the HTML maxlength attribute, which limits typing in the browser to
        ' 300 characters.
        Me.Code4.MaxLength = 300
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 59158, 83, false)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control219 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control219() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' This literal closes the Feature4 table and adds two line breaks. It then starts the
        ' heading and table for the next setting, leaving a cell open for Feature5 in the same way
        ' control213 does for Feature4.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                     </td>" & vbCrLf &
            "                                 </tr>" & vbCrLf &
            "                             </table>" & vbCrLf &
            "                             " & vbCrLf &
            "                             <br /><br />" & vbCrLf &
            vbCrLf &
            "                             <strong>Allow the use of Multiple Open Tabs in your browser when using Passwordstate (Excludes Permalinks):</strong><br />" & vbCrLf &
            "                             <table style=""padding: 0px; border: 0px;"">" & vbCrLf &
            "                                 <tr>" & vbCrLf &
            "                                     <td style=""vertical-align: middle;"">" & vbCrLf &
            "                                         ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 59241, 582, true)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control221 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control221() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem()

        ' These two items repeat the "True"/"Yes" and "False"/"No" pair used by Feature4. They are
        ' separate objects, so each list owns its own items.
        __ctrl.Value = "True"

        __ctrl.Text = "Yes"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control222 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control222() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem()

        __ctrl.Value = "False"

        __ctrl.Text = "No"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control220 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control220(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim listItem As Global.System.Web.UI.WebControls.ListItem

        listItem = Me.__BuildControl__control221()

        ' "Yes" is added before "No", the same order as for Feature4. Code that picks items by
        ' index can treat the two lists alike.
        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control222()

        __ctrl.Add(listItem)

    End Sub

    '''<summary>
    '''__BuildControlFeature5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlFeature5() As Global.System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()

        ' Feature5 follows the same steps as Feature4. The list is stored in its page field,
        ' skinned, given its ID, laid out horizontally, disabled, and then filled.
        Me.Feature5 = __ctrl

        Me.Feature5.ApplyStyleSheetSkin(Me)
        Me.Feature5.ID = "Feature5"

        Me.Feature5.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal

        ' Like Feature4, this list starts disabled and its selection cannot change on the client
        ' unless page code enables it.
        Me.Feature5.Enabled = False

        Me.__BuildControl__control220(Me.Feature5.Items)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 59823, 341, false)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control223 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control223() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' This literal has the same spacer markup as control217. It closes the cell holding
        ' Feature5 and opens the cell for RequestCodeButton5.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                     </td>" & vbCrLf &
            "                                     <td style=""vertical-align: middle; width: 10px"">&nbsp;</td>" & vbCrLf &
            "                                     <td style=""vertical-align: middle;"">" & vbCrLf &
            "                                          ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 60164, 261, true)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlRequestCodeButton5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRequestCodeButton5() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()

        ' The button is stored in RequestCodeButton5. Its settings match RequestCodeButton4, so
        ' the two differ only by ID and field.
        Me.RequestCodeButton5 = __ctrl

        Me.RequestCodeButton5.ApplyStyleSheetSkin(Me)
        Me.RequestCodeButton5.ID = "RequestCodeButton5"

        Me.RequestCodeButton5.CssClass = "stLink2"

        Me.RequestCodeButton5.Text = "Generate Request Code"
        ' As with the other link buttons here, clicking does not trigger validation.
        Me.RequestCodeButton5.CausesValidation = false

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 60425, 145, false)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control224 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control224() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' This spacer literal leads into the cell that holds Code5.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                     </td>" & vbCrLf &
            "                                     <td style=""vertical-align: middle; width: 10px"">&nbsp;</td>" & vbCrLf &
            "                                     <td style=""vertical-align: middle;"">" & vbCrLf &
            "                                         ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 60570, 260, true)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlCode5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCode5() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox()

        ' Code5 has the same 300px width and 300-character limit as Code4.
        Me.Code5 = __ctrl

        Me.Code5.ApplyStyleSheetSkin(Me)
        Me.Code5.ID = "Code5"
        Me.Code5.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.Code5.MaxLength = 300
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 60830, 83, false)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control225 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control225() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' This literal closes the last settings table and adds the prompt for clearing request
        ' codes. It ends right after two non-breaking spaces so that ClearButton follows on the
        ' same line.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                     </td>" & vbCrLf &
            "                                 </tr>" & vbCrLf &
            "                             </table>" & vbCrLf &
            vbCrLf &
            "                             <br /><br />" & vbCrLf &
            "                            If needed, you can clear any Request Codes above by clicking the following button:&nbsp;&nbsp;" & vbCrLf &
            "                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 60913, 322, true)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlClearButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlClearButton() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()

        ' The button is stored in the page field ClearButton, and its click is handled by page
        ' code through that field.
        Me.ClearButton = __ctrl

        Me.ClearButton.ApplyStyleSheetSkin(Me)
        Me.ClearButton.ID = "ClearButton"

        Me.ClearButton.CssClass = "stLink2"

        Me.ClearButton.Text = "Clear Request Codes"
        ' Clicking posts back without validation, the same as the request-code buttons.
        Me.ClearButton.CausesValidation = false

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 61235, 136, false)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control226 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control226() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' This literal closes the fieldset that holds all the settings and opens a second fieldset
        ' titled "Unlock Feature". The instruction text in it asks the user to enter the unlock
        ' code they were given. The fieldset stays open until control228.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            "        " & vbCrLf &
            "                         <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Unlock Feature</legend>" & vbCrLf &
            "                                Once CybeNex provides you with the appropriate Unlock Code, enter it below and click the Unlock button.<br /><br />" & vbCrLf &
            "                                ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 61371, 412, true)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlUnlockCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlUnlockCode() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox()

        ' The text box is stored in the page field UnlockCode, where the unlock handler can read
        ' the entered code.
        Me.UnlockCode = __ctrl

        Me.UnlockCode.ApplyStyleSheetSkin(Me)
        Me.UnlockCode.ID = "UnlockCode"
        ' The box is 700 pixels wide and accepts up to 700 characters in the browser. That is more
        ' than twice the 300 allowed in each request-code box.
        Me.UnlockCode.Width = New Global.System.Web.UI.WebControls.Unit(700.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.UnlockCode.MaxLength = 700
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 61783, 88, false)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control227 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control227() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' The single space keeps the UnlockCode box and the Unlock link from touching when they
        ' are rendered next to each other.
        __ctrl = New Global.System.Web.UI.LiteralControl(" ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 61871, 1, true)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlUnlockButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlUnlockButton() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()

        ' The button is stored in the page field UnlockButton. It uses the same CSS class and the
        ' same no-validation setting as the other link buttons.
        Me.UnlockButton = __ctrl

        Me.UnlockButton.ApplyStyleSheetSkin(Me)
        Me.UnlockButton.ID = "UnlockButton"

        Me.UnlockButton.CssClass = "stLink2"

        Me.UnlockButton.Text = "Unlock"
        Me.UnlockButton.CausesValidation = false

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 61872, 124, false)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control228 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control228() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' This literal closes the Unlock fieldset and the div opened earlier in this view. It is
        ' the last markup inside RadPageView1.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                             <br /><br />" & vbCrLf &
            "                             </fieldset>                         " & vbCrLf &
            "                        <br />" & vbCrLf &
            "                    </div>" & vbCrLf &
            "                ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 61996, 188, true)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlRadPageView1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRadPageView1() As Telerik.Web.UI.RadPageView

        Dim __ctrl As Telerik.Web.UI.RadPageView

        ' The view is created and assigned to the RadPageView1 field before its children are
        ' added. Any code that runs during the build then sees the field already set.
        __ctrl = New Telerik.Web.UI.RadPageView()

        Me.RadPageView1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        ' The ID is set before children are added, so the children are added under a parent that
        ' already has its final ID.
        __ctrl.ID = "RadPageView1"

        ' Children are added through IParserAccessor.AddParsedSubObject. Each call adds the
        ' returned control in sequence, and that sequence is the render order.
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

        ' The order below alternates literals and server controls, and most literals open or close
        ' tags the literal beside them completes. For example, control213 opens a cell, Feature4
        ' renders inside it, then control217 closes it and opens the next one. Moving or removing
        ' a single call leaves unbalanced HTML.
        parser.AddParsedSubObject(Me.__BuildControl__control193())

        parser.AddParsedSubObject(Me.__BuildControlFIPSAlert())

        parser.AddParsedSubObject(Me.__BuildControl__control195())

        parser.AddParsedSubObject(Me.__BuildControlFeature1())

        parser.AddParsedSubObject(Me.__BuildControl__control199())

        parser.AddParsedSubObject(Me.__BuildControlRequestCodeButton1())

        parser.AddParsedSubObject(Me.__BuildControl__control200())

        parser.AddParsedSubObject(Me.__BuildControlCode1())

        parser.AddParsedSubObject(Me.__BuildControl__control201())

        parser.AddParsedSubObject(Me.__BuildControlFeature2())

        parser.AddParsedSubObject(Me.__BuildControl__control205())

        parser.AddParsedSubObject(Me.__BuildControlRequestCodeButton2())

        parser.AddParsedSubObject(Me.__BuildControl__control206())

        parser.AddParsedSubObject(Me.__BuildControlCode2())

        parser.AddParsedSubObject(Me.__BuildControl__control207())

        parser.AddParsedSubObject(Me.__BuildControlFeature3())

        parser.AddParsedSubObject(Me.__BuildControl__control211())

        parser.AddParsedSubObject(Me.__BuildControlRequestCodeButton3())

        parser.AddParsedSubObject(Me.__BuildControl__control212())

        parser.AddParsedSubObject(Me.__BuildControlCode3())

        ' The calls from here through control219 build the Feature4 group: the heading and cell,
        ' the list, a spacer, the request button, a spacer, and the code box. The Feature5 group
        ' after it follows the same seven-step pattern.
        parser.AddParsedSubObject(Me.__BuildControl__control213())

        parser.AddParsedSubObject(Me.__BuildControlFeature4())

        parser.AddParsedSubObject(Me.__BuildControl__control217())

        parser.AddParsedSubObject(Me.__BuildControlRequestCodeButton4())

        parser.AddParsedSubObject(Me.__BuildControl__control218())

        parser.AddParsedSubObject(Me.__BuildControlCode4())

        parser.AddParsedSubObject(Me.__BuildControl__control219())

        parser.AddParsedSubObject(Me.__BuildControlFeature5())

        parser.AddParsedSubObject(Me.__BuildControl__control223())

        parser.AddParsedSubObject(Me.__BuildControlRequestCodeButton5())

        parser.AddParsedSubObject(Me.__BuildControl__control224())

        parser.AddParsedSubObject(Me.__BuildControlCode5())

        ' After the five groups, the clear prompt and ClearButton come next, then the Unlock
        ' fieldset with UnlockCode, a space, and UnlockButton.
        parser.AddParsedSubObject(Me.__BuildControl__control225())

        parser.AddParsedSubObject(Me.__BuildControlClearButton())

        parser.AddParsedSubObject(Me.__BuildControl__control226())

        parser.AddParsedSubObject(Me.__BuildControlUnlockCode())

        parser.AddParsedSubObject(Me.__BuildControl__control227())

        parser.AddParsedSubObject(Me.__BuildControlUnlockButton())

        parser.AddParsedSubObject(Me.__BuildControl__control228())

        ' The finished view, with all its children, is handed to the inspector hook before it is
        ' returned to RadMultiPage1.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 51634, 10572, false)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control229 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control229() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' The HTML comment is part of the literal, so it is sent to the browser. It marks the end
        ' of this view in the page source.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                <!-- End of Restricted Features Tab -->               " & vbCrLf &
            "            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 62206, 86, true)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlRadMultiPage1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage

        Dim __ctrl As Telerik.Web.UI.RadMultiPage

        ' The multi-page is created and stored in RadMultiPage1 before it is configured, the same
        ' pattern the other containers here follow.
        __ctrl = New Telerik.Web.UI.RadMultiPage()

        Me.RadMultiPage1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadMultiPage1"

        ' SelectedIndex 0 selects the first page view in the order of the AddParsedSubObject calls
        ' below. Reordering those calls changes which view is shown first.
        __ctrl.SelectedIndex = 0
        ' The width is fixed at 1113 pixels, while the MainPanel around it is set as a percentage.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(1113.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.CssClass = "multiPage"

        ' Page views are added in sequence, with a literal before each one and another after
        ' RadPageView1. RadPageView1 is added last, so its index comes after all the other views.
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

        parser.AddParsedSubObject(Me.__BuildControl__control24())

        parser.AddParsedSubObject(Me.__BuildControlAPIKeyPage())

        parser.AddParsedSubObject(Me.__BuildControl__control31())

        parser.AddParsedSubObject(Me.__BuildControlFolderOptionsPage())

        parser.AddParsedSubObject(Me.__BuildControl__control34())

        parser.AddParsedSubObject(Me.__BuildControlHostsPage())

        parser.AddParsedSubObject(Me.__BuildControl__control40())

        parser.AddParsedSubObject(Me.__BuildControlMenuAccessPage())

        parser.AddParsedSubObject(Me.__BuildControl__control150())

        parser.AddParsedSubObject(Me.__BuildControlMiscellaneousPage())

        parser.AddParsedSubObject(Me.__BuildControl__control153())

        parser.AddParsedSubObject(Me.__BuildControlPasswordListOptionsPage())

        parser.AddParsedSubObject(Me.__BuildControl__control168())

        parser.AddParsedSubObject(Me.__BuildControlPasswordResetPage())

        parser.AddParsedSubObject(Me.__BuildControl__control171())

        parser.AddParsedSubObject(Me.__BuildControlRemoteSessionsPage())

        parser.AddParsedSubObject(Me.__BuildControl__control192())

        ' This call runs the whole RadPageView1 build, including every child it adds, before the
        ' view is attached here.
        parser.AddParsedSubObject(Me.__BuildControlRadPageView1())

        ' The closing literal follows the last view, so the end-of-tab comment renders after it.
        parser.AddParsedSubObject(Me.__BuildControl__control229())

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 3909, 58406, false)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control230 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control230() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' This literal closes two div elements that are opened before RadTabStrip1 in the
        ' MainPanel content.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "       " & vbCrLf &
            "       </div>" & vbCrLf &
            "            </div>" & vbCrLf &
            "       ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 62315, 53, true)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlMainPanel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel

        Dim __ctrl As Telerik.Web.UI.RadAjaxPanel

        ' The Ajax panel is stored in the MainPanel field and sized to 100% of its container in
        ' both directions. With the CSS class set after the skin, "mainPanel" wins.
        __ctrl = New Telerik.Web.UI.RadAjaxPanel()

        Me.MainPanel = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MainPanel"

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)

        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)

        __ctrl.CssClass = "mainPanel"

        ' MainPanel's children are, in order: a literal, Image2, a literal, the tab strip, a
        ' literal, the multi-page, and a closing literal. The tab strip therefore renders above
        ' the multi-page.
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

        parser.AddParsedSubObject(Me.__BuildControl__control11())

        parser.AddParsedSubObject(Me.__BuildControlImage2())

        parser.AddParsedSubObject(Me.__BuildControl__control12())

        parser.AddParsedSubObject(Me.__BuildControlRadTabStrip1())

        parser.AddParsedSubObject(Me.__BuildControl__control23())

        ' Building RadMultiPage1 here builds every page view and its controls, so all of the page
        ' fields they assign are set once this call returns.
        parser.AddParsedSubObject(Me.__BuildControlRadMultiPage1())

        parser.AddParsedSubObject(Me.__BuildControl__control230())

        ' MainPanel is handed to the inspector hook after its whole subtree has been built.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 1990, 60401, false)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control231 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control231() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' This literal closes one more div after MainPanel's content. It is the last markup this
        ' file produces.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "      " & vbCrLf &
            vbCrLf &
            "       </div>" & vbCrLf &
            "    ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 62391, 31, true)
        Return __ctrl
    End Function

End Class
End Namespace
