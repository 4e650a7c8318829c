Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_featureaccess_default_aspx
    Inherits Global.admin_featureaccess_Default

    ''' <summary>
    ''' Builds the raw HTML shown before the wizard-disabling radio list: three line breaks to
    ''' separate it from the link above, then the bold question. A LiteralControl writes its text
    ''' out verbatim with no HTML encoding, so the tags in the string reach the browser exactly as
    ''' typed, along with every vbCrLf and run of spaces.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control158() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' The text ends with a line break and indentation and no closing tag. Whatever control is
        ' added next to the page view renders right after the question's trailing <br />, so this
        ' literal and the radio list must stay next to each other.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & _
            "                            <br /><br /><br />" & vbCrLf & vbCrLf & _
            "                            <strong>If users are using the 'Add Password List Wizard', do you want to allow them to disable the use of the Wizard:</strong><br />" & vbCrLf & _
            "                                ")
        ' Each builder passes its new control to __PageInspector_SetTraceData as the first element
        ' of an object array before returning it. The remaining elements are constants that differ
        ' from builder to builder.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41222, 249, True})

        ' Every call creates a new instance and nothing is cached, so calling the builder twice
        ' yields two separate controls.
        Return __ctrl

    End Function

    ''' <summary>
    ''' Makes the first option of the AllowDisableAddPLWizard list. Value and Text differ: the
    ''' browser shows "Yes" but posts back the string "True". Code that reads SelectedValue
    ''' therefore sees "True", which Boolean.Parse accepts.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control160() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()

        ' Selected stays at its default of False, so this code does not preselect the item.
        __ctrl.Value = "True"

        __ctrl.Text = "Yes"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Makes the second option, shown as "No" and posted as "False". With control160 it forms a
    ''' two-state choice keyed by Boolean-style strings.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control161() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()

        __ctrl.Value = "False"

        __ctrl.Text = "No"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Fills an item collection in a fixed order: "Yes"/"True" goes to index 0 and "No"/"False" to
    ''' index 1. Swapping the two Add calls would change which option appears first, and would break
    ''' any code that selects items by index.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control159(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        ' One local holds both items in turn. Add stores the reference it is given, so reassigning
        ' listItem afterwards does not change the item already in the collection.
        Dim listItem As Global.System.Web.UI.WebControls.ListItem

        listItem = __BuildControl__control160()
        __ctrl.Add(listItem)

        listItem = __BuildControl__control161()
        __ctrl.Add(listItem)

    End Sub

    ''' <summary>
    ''' Creates the horizontal yes/no radio list that asks whether users may turn off the Add
    ''' Password List Wizard. It stores the list in the page member, configures it, and fills it
    ''' with the two items from control159.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAllowDisableAddPLWizard() As Global.System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()

        ' The control goes into the page member before anything else, so the page's other code
        ' reads and writes this same instance. If the builder ran twice, the member would point
        ' only at the later control.
        Me.AllowDisableAddPLWizard = __ctrl
        ' ApplyStyleSheetSkin applies the page's style sheet theme skin first. Every property set
        ' on the following lines then overrides whatever the skin supplied for that property.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AllowDisableAddPLWizard"
        ' A horizontal repeat direction lays the two radio buttons side by side on one line
        ' instead of stacking them.
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' With CausesValidation off, a postback from this list does not trigger the page's
        ' validators. An invalid field elsewhere on the page therefore cannot block this setting
        ' from reaching the server.
        __ctrl.CausesValidation = False
        ' AutoPostBack makes a click on either radio button submit the form at once, so the new
        ' choice reaches the server immediately rather than waiting for another postback.
        __ctrl.AutoPostBack = True
        ' Items are added only after the skin and properties are set. Once this call returns, the
        ' list holds exactly two entries.
        Me.__BuildControl__control159(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41471, 361, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the HTML that follows the wizard question and introduces the additional approvers
    ''' setting: two breaks, the bold explanation, and one more break before the link button added
    ''' next.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control162() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' The leading vbCrLf and spaces only continue the whitespace after the radio list.
        ' Browsers collapse such whitespace, so it changes nothing on screen.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                 " & vbCrLf & _
            "                            <br /><br />" & vbCrLf & vbCrLf & _
            "                            <strong>Specify additional 'Approvers' of Access Requests for Password Lists and Password records - in addition to Administrators of the Password Lists.</strong><br />" & vbCrLf & _
            "                            <br />" & vbCrLf & _
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41832, 342, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Creates the "Additional Approvers" link button and keeps it in the AdditionalApproversButton
    ''' member, where the page's other code can reach it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAdditionalApproversButton() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()

        Me.AdditionalApproversButton = __ctrl
        ' The skin is applied first, so the CssClass and Text values set below win over any values
        ' the skin gives those properties.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AdditionalApproversButton"
        ' stLink2 is emitted as the link's class attribute, so its appearance comes from the
        ' site's style sheets.
        __ctrl.CssClass = "stLink2"

        __ctrl.Text = "Additional Approvers"
        ' A LinkButton posts back through client script. Turning off CausesValidation lets that
        ' postback go through without running the page's validators.
        __ctrl.CausesValidation = False

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42174, 151, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Emits the question about when the additional approvers apply, set off from the link above by
    ''' three line breaks.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control163() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & _
            "                            <br /><br /><br />" & vbCrLf & vbCrLf & _
            "                            <strong>With the additional approvers above, do you want them included in all Access Requests, or only when there are no Administrators configured on the Password List(s):</strong><br />" & vbCrLf & _
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42325, 302, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' First option of the approvers-scope list. The posted value "True" stands for including the
    ''' additional approvers on every access request.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control165() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()

        __ctrl.Value = "True"

        __ctrl.Text = "Include on all Access Requests"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Second option. The posted value "False" carries the label "Only if there are no
    ''' Administrators", so False means the approvers are used only when a list has no
    ''' administrators.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control166() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()

        __ctrl.Value = "False"

        __ctrl.Text = "Only if there are no Administrators"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Adds the two scope options in order, "True" at index 0 and "False" at index 1. For example,
    ''' a user who clicks "Only if there are no Administrators" posts "False", and the list's
    ''' SelectedIndex becomes 1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control164(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim listItem As Global.System.Web.UI.WebControls.ListItem

        listItem = __BuildControl__control165()
        __ctrl.Add(listItem)

        listItem = __BuildControl__control166()
        __ctrl.Add(listItem)

    End Sub

    ''' <summary>
    ''' Creates the IncludeApproversAllRequests radio list with the same setup as
    ''' AllowDisableAddPLWizard: horizontal layout, no validation, immediate postback on change, and
    ''' the two items from control164.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlIncludeApproversAllRequests() As Global.System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()

        ' The member assignment links this control to the page's code before the list has any
        ' items, so a handler that ran at this point would see an empty list.
        Me.IncludeApproversAllRequests = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "IncludeApproversAllRequests"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.CausesValidation = False
        ' Each change of selection posts back right away. Any handler that saves this setting runs
        ' once per click, not in a batch with the other options.
        __ctrl.AutoPostBack = True
        Me.__BuildControl__control164(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42627, 425, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Ends the Password List Options content with a break, a closing &lt;/fieldset&gt; and a
    ''' closing &lt;/div&gt;. These must match opening tags rendered earlier in the same page view,
    ''' or the tab's layout falls apart in the browser. The trailing spaces after &lt;/fieldset&gt;
    ''' are emitted unchanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control167() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                 " & vbCrLf & _
            "                                <br />" & vbCrLf & vbCrLf & _
            "                        </fieldset>                      " & vbCrLf & _
            "                    </div>" & vbCrLf & vbCrLf & _
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43052, 184, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Assembles the Password List Options tab as a Telerik RadPageView: it creates the view,
    ''' stores it in the page member, then builds and appends each child in render order. Literal
    ''' text and controls alternate, and the HTML structure is split across the literals. The order
    ''' of the AddParsedSubObject calls is therefore the order of the markup the browser receives.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordListOptionsPage() As Global.Telerik.Web.UI.RadPageView

        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView()

        ' The page member is set before any child exists, so the page's code holds a reference to
        ' the view from the start.
        Me.PasswordListOptionsPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordListOptionsPage"
        ' The first literal is built before the IParserAccessor cast but added right after it.
        ' Building and adding stay paired for every child.
        Dim __t As Global.System.Web.UI.LiteralControl
        __t = Me.__BuildControl__control154()

        ' Children go in through IParserAccessor.AddParsedSubObject, the same entry point the page
        ' parser uses for children declared in markup, so the page view treats them like its own
        ' declared content.
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__t)

        ' From here the children alternate link button and literal. Moving a control means moving
        ' the literals around it as well, because each literal ends where the next control is
        ' expected to sit.
        Dim __t1 As Global.System.Web.UI.WebControls.LinkButton
        __t1 = Me.__BuildControlCreateSharedPasswordListsInPasswordsHomeButton()
        __parser.AddParsedSubObject(__t1)

        Dim __t2 As Global.System.Web.UI.LiteralControl
        __t2 = Me.__BuildControl__control155()
        __parser.AddParsedSubObject(__t2)

        Dim __t3 As Global.System.Web.UI.WebControls.LinkButton
        __t3 = Me.__BuildControlCreatePrivatePasswordListsInPasswordsHomeButton()
        __parser.AddParsedSubObject(__t3)

        Dim __t4 As Global.System.Web.UI.LiteralControl
        __t4 = Me.__BuildControl__control156()
        __parser.AddParsedSubObject(__t4)

        Dim __t5 As Global.System.Web.UI.WebControls.LinkButton
        __t5 = Me.__BuildControlDragNDropButton()
        __parser.AddParsedSubObject(__t5)

        Dim __t6 As Global.System.Web.UI.LiteralControl
        __t6 = Me.__BuildControl__control157()
        __parser.AddParsedSubObject(__t6)

        Dim __t7 As Global.System.Web.UI.WebControls.LinkButton
        __t7 = Me.__BuildControlWizardButton()
        __parser.AddParsedSubObject(__t7)

        ' control158's question must come just before the AllowDisableAddPLWizard list it asks
        ' about, which is why the list is added on the very next step.
        Dim __t8 As Global.System.Web.UI.LiteralControl
        __t8 = Me.__BuildControl__control158()
        __parser.AddParsedSubObject(__t8)

        Dim __t9 As Global.System.Web.UI.WebControls.RadioButtonList
        __t9 = Me.__BuildControlAllowDisableAddPLWizard()
        __parser.AddParsedSubObject(__t9)

        ' control162 must sit between the wizard list and the Additional Approvers link, because
        ' it supplies both the breaks after the list and the heading for the link.
        Dim __t10 As Global.System.Web.UI.LiteralControl
        __t10 = Me.__BuildControl__control162()
        __parser.AddParsedSubObject(__t10)

        Dim __t11 As Global.System.Web.UI.WebControls.LinkButton
        __t11 = Me.__BuildControlAdditionalApproversButton()
        __parser.AddParsedSubObject(__t11)

        ' After the additional approvers link come its scope question, the
        ' IncludeApproversAllRequests list and control167. control167 closes the fieldset and div,
        ' so it must stay last.
        Dim __t12 As Global.System.Web.UI.LiteralControl
        __t12 = Me.__BuildControl__control163()
        __parser.AddParsedSubObject(__t12)

        Dim __t13 As Global.System.Web.UI.WebControls.RadioButtonList
        __t13 = Me.__BuildControlIncludeApproversAllRequests()
        __parser.AddParsedSubObject(__t13)

        Dim __t14 As Global.System.Web.UI.LiteralControl
        __t14 = Me.__BuildControl__control167()
        __parser.AddParsedSubObject(__t14)

        ' The trace call comes only after all fifteen children, __t through __t14, are attached to
        ' the view.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38824, 4434, False})

        ' The view is returned with its children in place. Where it is attached is decided outside
        ' this method.
        Return __ctrl

    End Function

    ''' <summary>
    ''' Separator literal between two tabs, holding only line breaks, indentation and two HTML
    ''' comments marking where one tab ends and the next begins. The comments appear in the page
    ''' source but not on screen.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control168() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                <!-- End of Password List Options Tab -->" & vbCrLf & _
            "                               " & vbCrLf & _
            "                 <!-- Beginning of Password Reset Options Tab -->" & vbCrLf & _
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43258, 177, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Opens the Password Reset tab's content: an outer padded div, an introductory sentence, a
    ''' fieldset with its legend and an inner padded div, followed by two paragraphs about the
    ''' 'Enable Password Resets' checkbox. All three containers stay open here and are closed by
    ''' control170, so both literals must stay in the same page view around the Set Permissions
    ''' link.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control169() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Doubled quotes inside a Visual Basic string stand for one double-quote character, so the
        ' browser receives style="padding: 10px;" on the div.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                    <div style=""padding: 10px;"">" & vbCrLf & _
            "                    <br />" & vbCrLf & _
            "                    Please select which users have access to the Password Reset feature detailed below." & vbCrLf & _
            "                    <br /><br />" & vbCrLf & vbCrLf & _
            "                        <fieldset style=""height: 100%;"">" & vbCrLf & _
            "                            <legend class=""title"">'Enable Password Reset Option' Permissions</legend>" & vbCrLf & _
            "                             <div style=""padding: 10px;"">" & vbCrLf & vbCrLf & _
            "                                 When creating or editing the settings for a Shared Password List or Password List Template, there is an option called 'Enable Password Resets'." & vbCrLf & _
            "                                 <br /><br />" & vbCrLf & _
            "                                 You may not wish all Administrators of Password Lists to be able to enable this option. If this is the case, click on the 'Set Permissions' button below and specify which users can use this option - any users who have not been given permission will have the checkbox disabled for them." & vbCrLf & _
            "                                 <br /><br />" & vbCrLf & _
            "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43494, 1068, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Creates the Set Permissions link for the Enable Password Reset option and keeps it in the
    ''' EnablePasswordResetButton member.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlEnablePasswordResetButton() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()

        Me.EnablePasswordResetButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "EnablePasswordResetButton"
        __ctrl.CssClass = "stLink2"

        ' The label matches the 'Set Permissions' wording in control169's instructions, which tell
        ' the reader to click it.
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False
        ' IAttributeAccessor.SetAttribute puts a style attribute straight onto the rendered link
        ' tag. Here it floats the link to the left with a 5px gap on its right, something the
        ' other links on these tabs do not get.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44562, 186, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Closes the three containers opened by control169 in reverse order: the inner div, then the
    ''' fieldset, then the outer div, with a break between the fieldset and the end of the outer
    ''' div.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control170() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                 <br /><br />" & vbCrLf & _
            "                              </div>" & vbCrLf & vbCrLf & _
            "                            </fieldset>" & vbCrLf & _
            "                            " & vbCrLf & _
            "                            <br />" & vbCrLf & _
            "                    </div>" & vbCrLf & _
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44748, 240, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the Password Reset tab's page view from three children: the opening literal, the Set
    ''' Permissions link and the closing literal. The HTML opened in the first literal is closed
    ''' only in the third, so they must be added in exactly this order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordResetPage() As Global.Telerik.Web.UI.RadPageView

        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView()

        ' As with the other tabs, the member is assigned before the children are built and
        ' attached.
        Me.PasswordResetPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordResetPage"
        Dim __t As Global.System.Web.UI.LiteralControl
        __t = Me.__BuildControl__control169()

        ' The same IParserAccessor reference is used for all three children, so each is appended
        ' after the one before it.
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__t)

        Dim __t1 As Global.System.Web.UI.WebControls.LinkButton
        __t1 = Me.__BuildControlEnablePasswordResetButton()
        __parser.AddParsedSubObject(__t1)

        Dim __t2 As Global.System.Web.UI.LiteralControl
        __t2 = Me.__BuildControl__control170()
        __parser.AddParsedSubObject(__t2)

        ' Trace data is recorded for the view only once its three children are in place.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43435, 1575, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Separator literal with HTML comments marking the end of the Password Reset tab and the start
    ''' of the Remote Sessions tab. It produces no visible output.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control171() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                <!-- End of Password Reset Options Tab -->" & vbCrLf & vbCrLf & _
            "                  <!-- Beginning of Remote Sessions Tab -->" & vbCrLf & _
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45010, 141, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Opens the Remote Sessions tab: padded div, introduction, fieldset with legend, inner padded
    ''' div, and the first bold prompt about the client based launcher. As on the Password Reset
    ''' tab, these containers stay open until control188 closes them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control172() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                    <div style=""padding: 10px;"">" & vbCrLf & _
            "                    <br />" & vbCrLf & _
            "                    Please select which users have access to the various features for Remote Session Management." & vbCrLf & _
            "                    <br /><br />" & vbCrLf & vbCrLf & _
            "                        <fieldset style=""height: 100%;"">" & vbCrLf & _
            "                            <legend class=""title"">'Remote Session Management' Permissions</legend>" & vbCrLf & _
            "                             <div style=""padding: 10px;"">" & vbCrLf & _
            "                                                 " & vbCrLf & _
            "                                <strong>Specify which users are to use the Client Based version of the Remote Session Launcher:</strong>" & vbCrLf & _
            "                                <br /><br />" & vbCrLf & _
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45211, 714, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Creates the link that leads to permissions for the client based Remote Session Launcher and
    ''' keeps it in the ClientRSLLauncherButton member.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlClientRSLLauncherButton() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()

        Me.ClientRSLLauncherButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ClientRSLLauncherButton"
        __ctrl.CssClass = "stLink2"

        __ctrl.Text = "Client Based Remote Session Launcher Permissions"
        ' No validation runs when this link posts back, matching every other link on these tabs.
        __ctrl.CausesValidation = False

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45925, 177, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Three breaks, then the bold prompt for the browser based launcher. The literal ends ready
    ''' for WebRSLLauncherButton to render beneath it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control173() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & _
            "                                <br /><br /><br />" & vbCrLf & vbCrLf & _
            "                                <strong>Specify which users are to use the Browser Based version of the Remote Session Launcher:</strong>" & vbCrLf & _
            "                                <br /><br />" & vbCrLf & _
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46102, 275, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Creates the permissions link for the browser based Remote Session Launcher and keeps it in
    ''' the WebRSLLauncherButton member.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlWebRSLLauncherButton() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()

        Me.WebRSLLauncherButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "WebRSLLauncherButton"
        __ctrl.CssClass = "stLink2"

        __ctrl.Text = "Browser Based Remote Session Launcher Permissions"
        __ctrl.CausesValidation = False

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46377, 175, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Prompt asking whether to hide launch buttons and configuration screens for a launcher type a
    ''' user has no access to. It ends with one break so the radio list starts on its own line.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control174() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & _
            "                                <br /><br /><br />" & vbCrLf & vbCrLf & _
            "                                <strong>If users have not been given access to one of the specific Remote Session Launcher types above, do you want to hide additional launch buttons and configuration screens which are not applicable to that feature:</strong><br />" & vbCrLf & _
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46552, 356, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' "Yes" option for HideRSLControls; a posted "True" means such buttons and screens are hidden.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control176() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()

        __ctrl.Value = "True"

        __ctrl.Text = "Yes"
        Return __ctrl

    End Function

    ''' <summary>
    ''' "No" option for HideRSLControls; a posted "False" means they stay shown.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control177() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()

        __ctrl.Value = "False"

        __ctrl.Text = "No"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Adds the HideRSLControls options with "True" first and "False" second, the same index layout
    ''' as every other yes/no list in this class.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control175(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim listItem As Global.System.Web.UI.WebControls.ListItem

        listItem = __BuildControl__control176()
        __ctrl.Add(listItem)

        listItem = __BuildControl__control177()
        __ctrl.Add(listItem)

    End Sub

    ''' <summary>
    ''' Creates HideRSLControls, a horizontal yes/no list that posts back, without validation, as
    ''' soon as either option is picked.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlHideRSLControls() As Global.System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()

        Me.HideRSLControls = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HideRSLControls"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.CausesValidation = False
        __ctrl.AutoPostBack = True
        ' The two items are the only entries. No default selection is set, so on a first render
        ' with no other code involved neither button is checked.
        Me.__BuildControl__control175(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46908, 353, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Prompt about hiding client based launcher buttons for hosts from remote sites. It starts
    ''' with a single break rather than three because it follows a radio list, not a link.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control178() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                 " & vbCrLf & _
            "                                <br />" & vbCrLf & vbCrLf & _
            "                                <strong>Do you want to hide the Client Based Launcher buttons for hosts from Remote Sites i.e. the Remote Site Locations module:</strong><br />" & vbCrLf & _
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 47261, 288, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' "Yes" option for HideClientButtonsRemoteSites, posted as "True".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control180() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()

        __ctrl.Value = "True"

        __ctrl.Text = "Yes"
        Return __ctrl

    End Function

    ''' <summary>
    ''' "No" option for HideClientButtonsRemoteSites, posted as "False".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control181() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()

        __ctrl.Value = "False"

        __ctrl.Text = "No"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Adds the remote-sites options in the usual order, so index 0 is "True" and index 1 is
    ''' "False".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control179(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim listItem As Global.System.Web.UI.WebControls.ListItem

        listItem = __BuildControl__control180()
        __ctrl.Add(listItem)

        listItem = __BuildControl__control181()
        __ctrl.Add(listItem)

    End Sub

    ''' <summary>
    ''' Creates HideClientButtonsRemoteSites, configured like HideRSLControls: horizontal layout,
    ''' immediate postback and no validation.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlHideClientButtonsRemoteSites() As Global.System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()

        Me.HideClientButtonsRemoteSites = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HideClientButtonsRemoteSites"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.CausesValidation = False
        __ctrl.AutoPostBack = True
        Me.__BuildControl__control179(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 47549, 366, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Prompt for choosing which users' sessions are recorded. The bracketed note limits recording
    ''' to the browser based launcher, so the client based launcher link above has no matching
    ''' recording control here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control182() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                 " & vbCrLf & _
            "                                <br />" & vbCrLf & vbCrLf & _
            "                                <strong>Specify which users will have their sessions recorded, for later playback if required:</strong> (Browser Based Remote Session Launcher only)" & vbCrLf & _
            "                                <br /><br />" & vbCrLf & _
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 47915, 339, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Creates the link that opens the selection of users whose sessions are recorded and keeps it
    ''' in the RecordSesssionsButton member. The member name and ID are spelled exactly as any code
    ''' that looks the control up must spell them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRecordSesssionsButton() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()

        Me.RecordSesssionsButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RecordSesssionsButton"
        __ctrl.CssClass = "stLink2"

        __ctrl.Text = "Record Sessions For Selected Users"
        __ctrl.CausesValidation = False

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 48254, 161, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Prompt asking whether users see a warning that their sessions are being recorded, separated
    ''' from the recording link by three breaks.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control183() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & _
            "                                <br /><br /><br />" & vbCrLf & vbCrLf & _
            "                                <strong>Do you want to display a Session Recording warning to users so they know their remote sessions are being recorded:</strong><br />" & vbCrLf & _
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 48415, 261, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' "Yes" option for SessionRecordingWarning, posted as "True".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control185() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()

        __ctrl.Value = "True"

        __ctrl.Text = "Yes"
        Return __ctrl

    End Function

    ''' <summary>
    ''' "No" option for SessionRecordingWarning, posted as "False".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control186() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()

        __ctrl.Value = "False"

        __ctrl.Text = "No"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Adds the warning options, "True" at index 0 and "False" at index 1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control184(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim listItem As Global.System.Web.UI.WebControls.ListItem

        listItem = __BuildControl__control185()
        __ctrl.Add(listItem)

        listItem = __BuildControl__control186()
        __ctrl.Add(listItem)

    End Sub

    ''' <summary>
    ''' Creates the SessionRecordingWarning list. Like the other option lists on this tab, picking a
    ''' value posts the page back at once and skips validation.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSessionRecordingWarning() As Global.System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()

        Me.SessionRecordingWarning = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SessionRecordingWarning"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.CausesValidation = False
        __ctrl.AutoPostBack = True
        Me.__BuildControl__control184(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 48676, 361, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Prompt for who may add, edit or delete Remote Session Credentials from the Hosts Navigation
    ''' Tab. Its extra leading space inside the indentation has no effect on display.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control187() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                 " & vbCrLf & _
            "                                <br />" & vbCrLf & vbCrLf & _
            "                                 <strong>Specify which users are allowed to add/edit/delete Remote Session Credentials from within the Hosts Navigation Tab:</strong>" & vbCrLf & _
            "                                 <br /><br />" & vbCrLf & _
            "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 49037, 326, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Creates the Remote Session Credentials link and keeps it in the RemoteSessioCredLinkButton
    ''' member. The ID matches the member name letter for letter, which a FindControl lookup by this
    ''' string depends on.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRemoteSessioCredLinkButton() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()

        Me.RemoteSessioCredLinkButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RemoteSessioCredLinkButton"
        __ctrl.CssClass = "stLink2"

        __ctrl.Text = "Remote Session Credentials"
        __ctrl.CausesValidation = False

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 49363, 158, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Closes the Remote Sessions containers in reverse order of opening: the inner div, the
    ''' fieldset, then the outer div opened by control172.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control188() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                 <br /><br />" & vbCrLf & _
            "                              </div>" & vbCrLf & vbCrLf & _
            "                            </fieldset>" & vbCrLf & _
            "                            " & vbCrLf & _
            "                            <br />" & vbCrLf & _
            "                    </div>" & vbCrLf & _
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 49521, 240, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the Remote Sessions page view from fifteen children, from the opening literal
    ''' control172 to the closing literal control188. Literals alternate with two launcher links,
    ''' two yes/no lists, the recording link, the warning list and the credentials link.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRemoteSessionsPage() As Global.Telerik.Web.UI.RadPageView

        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView()

        ' Assigning the member first means the page's code can reach the tab and, through the
        ' separate members, each of its controls.
        Me.RemoteSessionsPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RemoteSessionsPage"
        Dim __t As Global.System.Web.UI.LiteralControl
        __t = Me.__BuildControl__control172()

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__t)

        Dim __t1 As Global.System.Web.UI.WebControls.LinkButton
        __t1 = Me.__BuildControlClientRSLLauncherButton()
        __parser.AddParsedSubObject(__t1)

        Dim __t2 As Global.System.Web.UI.LiteralControl
        __t2 = Me.__BuildControl__control173()
        __parser.AddParsedSubObject(__t2)

        Dim __t3 As Global.System.Web.UI.WebControls.LinkButton
        __t3 = Me.__BuildControlWebRSLLauncherButton()
        __parser.AddParsedSubObject(__t3)

        Dim __t4 As Global.System.Web.UI.LiteralControl
        __t4 = Me.__BuildControl__control174()
        __parser.AddParsedSubObject(__t4)

        ' HideRSLControls must follow control174's question and come before control178, whose
        ' opening break separates it from the next question.
        Dim __t5 As Global.System.Web.UI.WebControls.RadioButtonList
        __t5 = Me.__BuildControlHideRSLControls()
        __parser.AddParsedSubObject(__t5)

        Dim __t6 As Global.System.Web.UI.LiteralControl
        __t6 = Me.__BuildControl__control178()
        __parser.AddParsedSubObject(__t6)

        ' The remote-sites list sits between its own question and the recording prompt. Moving it
        ' would attach its answers to the wrong text.
        Dim __t7 As Global.System.Web.UI.WebControls.RadioButtonList
        __t7 = Me.__BuildControlHideClientButtonsRemoteSites()
        __parser.AddParsedSubObject(__t7)

        Dim __t8 As Global.System.Web.UI.LiteralControl
        __t8 = Me.__BuildControl__control182()
        __parser.AddParsedSubObject(__t8)

        Dim __t9 As Global.System.Web.UI.WebControls.LinkButton
        __t9 = Me.__BuildControlRecordSesssionsButton()
        __parser.AddParsedSubObject(__t9)

        Dim __t10 As Global.System.Web.UI.LiteralControl
        __t10 = Me.__BuildControl__control183()
        __parser.AddParsedSubObject(__t10)

        ' SessionRecordingWarning follows its prompt in control183. control187 then starts the
        ' credentials section below it.
        Dim __t11 As Global.System.Web.UI.WebControls.RadioButtonList
        __t11 = Me.__BuildControlSessionRecordingWarning()
        __parser.AddParsedSubObject(__t11)

        Dim __t12 As Global.System.Web.UI.LiteralControl
        __t12 = Me.__BuildControl__control187()
        __parser.AddParsedSubObject(__t12)

        Dim __t13 As Global.System.Web.UI.WebControls.LinkButton
        __t13 = Me.__BuildControlRemoteSessioCredLinkButton()
        __parser.AddParsedSubObject(__t13)

        ' control188 is added last because it closes every container control172 opened. Any child
        ' added after it would render outside the tab's fieldset.
        Dim __t14 As Global.System.Web.UI.LiteralControl
        __t14 = Me.__BuildControl__control188()
        __parser.AddParsedSubObject(__t14)

        ' The trace call follows the last child, as on the other two tabs.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45151, 4632, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Separator literal with HTML comments marking the end of the Remote Sessions tab and the
    ''' start of the Restricted Features tab.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control192() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                <!-- End of Remote Sessions Tab -->" & vbCrLf & vbCrLf & _
            "                <!-- Beginning of Restricted Features Tab -->" & vbCrLf & _
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 49783, 136, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Opens the Restricted Features tab: a padded div, an instruction that the features stay
    ''' locked until an unlock code is entered, a fieldset with legend, the heading for feature 1,
    ''' and a borderless table whose first cell is left open for the next control. Each feature row
    ''' has five columns: the yes/no list, a spacer, the request code link, a spacer, and the code
    ''' text box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control193() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                    <div style=""padding: 10px;"">" & vbCrLf & _
            "                    <br />" & vbCrLf & _
            "                    The features below are restricted, and stay disabled until they are unlocked: generate a Request Code for the feature you need, then enter the Unlock Code you are given in the Unlock Feature section below." & vbCrLf & _
            "                    <br /><br />" & vbCrLf & vbCrLf & _
            "                        <fieldset style=""height: 100%;"">" & vbCrLf & _
            "                            <legend class=""title"">Restricted Features</legend>" & vbCrLf & _
            "                             <strong>Restricted Feature 1:</strong><br />" & vbCrLf & _
            "                             <table style=""padding: 0px; border: 0px;"">" & vbCrLf & _
            "                                 <tr>" & vbCrLf & _
            "                                     <td style=""vertical-align: middle;"">" & vbCrLf & _
            "                                         ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51688, 784, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Holds the FIPS notice text that FIPSAlert wraps. It is only ever seen if that panel is made
    ''' visible.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control194() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                             Restricted Features are not available while FIPS Mode is enabled." & vbCrLf & _
            "                                         ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52528, 155, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Creates the FIPSAlert panel with the notice as its only child. Visible is False, so neither
    ''' the panel nor the notice is rendered until other code sets Visible to True. The child is
    ''' built and attached either way.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlFIPSAlert() As Global.System.Web.UI.WebControls.Panel

        Dim __ctrl As Global.System.Web.UI.WebControls.Panel
        __ctrl = New Global.System.Web.UI.WebControls.Panel()

        Me.FIPSAlert = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "FIPSAlert"
        ' A control with Visible False is skipped completely at render time. No hidden markup for
        ' it reaches the browser, and script cannot reveal it without another round trip.
        __ctrl.Visible = False
        Dim __t As Global.System.Web.UI.LiteralControl
        __t = Me.__BuildControl__control194()

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__t)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52472, 819, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Only a line break and indentation, used as whitespace inside the first table cell. It has no
    ''' visible effect.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control195() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                         ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53291, 43, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' "Yes" option for Feature1, posted as "True".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control197() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()

        __ctrl.Value = "True"

        __ctrl.Text = "Yes"
        Return __ctrl

    End Function

    ''' <summary>
    ''' "No" option for Feature1, posted as "False".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control198() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()

        __ctrl.Value = "False"

        __ctrl.Text = "No"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Adds Feature1's options with "True" at index 0 and "False" at index 1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control196(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim listItem As Global.System.Web.UI.WebControls.ListItem

        listItem = __BuildControl__control197()
        __ctrl.Add(listItem)

        listItem = __BuildControl__control198()
        __ctrl.Add(listItem)

    End Sub

    ''' <summary>
    ''' Creates Feature1, a horizontal yes/no list that starts disabled. Unlike the option lists on
    ''' the other tabs, it sets neither AutoPostBack nor CausesValidation, so a change of selection
    ''' is sent only when some other control posts the page back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlFeature1() As Global.System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()

        Me.Feature1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Feature1"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Enabled False renders each radio input with the disabled attribute. Browsers do not
        ' submit disabled inputs, so while the list stays disabled its selection is never posted
        ' back and the user cannot change it.
        __ctrl.Enabled = False
        Me.__BuildControl__control196(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53334, 341, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Closes the list's cell, adds a 10px spacer cell holding a non-breaking space so the empty
    ''' cell keeps its width, and opens the cell for the request code link.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control199() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                     </td>" & vbCrLf & _
            "                                     <td style=""vertical-align: middle; width: 10px"">&nbsp;</td>" & vbCrLf & _
            "                                     <td style=""vertical-align: middle;"">" & vbCrLf & _
            "                                          ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53675, 261, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Creates the "Generate Request Code" link for feature 1 and keeps it in RequestCodeButton1.
    ''' The three request links share the same text and differ only by ID, so each has its own
    ''' member.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequestCodeButton1() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()

        Me.RequestCodeButton1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequestCodeButton1"
        __ctrl.CssClass = "stLink2"

        __ctrl.Text = "Generate Request Code"
        ' No validation runs when the request link posts back.
        __ctrl.CausesValidation = False

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53936, 145, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Same spacer pattern as control199, opening the cell for Code1. Its indentation is one space
    ''' shorter, which has no visible effect.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control200() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                     </td>" & vbCrLf & _
            "                                     <td style=""vertical-align: middle; width: 10px"">&nbsp;</td>" & vbCrLf & _
            "                                     <td style=""vertical-align: middle;"">" & vbCrLf & _
            "                                         ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54081, 260, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Creates Code1, the text box where the unlock code for feature 1 is entered: 300 pixels wide,
    ''' holding at most 300 characters.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCode1() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()

        Me.Code1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Code1"
        ' 300.0R is a Double literal. With UnitType.Pixel the box renders with a width of 300px.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' MaxLength becomes the input's maxlength attribute, which limits typing in the browser.
        ' Nothing here checks the length of the text posted back.
        __ctrl.MaxLength = 300

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54341, 83, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Closes feature 1's cell, row and table, adds two breaks and the heading for feature 2, then
    ''' opens a new table with the same layout. The last cell is left open for Feature2's list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control201() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                     </td>" & vbCrLf & _
            "                                 </tr>" & vbCrLf & _
            "                             </table>" & vbCrLf & _
            "                             " & vbCrLf & _
            "                             <br /><br />" & vbCrLf & vbCrLf & _
            "                             <strong>Restricted Feature 2:</strong><br />" & vbCrLf & _
            "                             <table style=""padding: 0px; border: 0px;"">" & vbCrLf & _
            "                                 <tr>" & vbCrLf & _
            "                                     <td style=""vertical-align: middle;"">" & vbCrLf & _
            "                                         ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54424, 504, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' "Yes" option for Feature2, posted as "True".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control203() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()

        __ctrl.Value = "True"

        __ctrl.Text = "Yes"
        Return __ctrl

    End Function

    ''' <summary>
    ''' "No" option for Feature2, posted as "False".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control204() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()

        __ctrl.Value = "False"

        __ctrl.Text = "No"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Adds Feature2's options in the shared order, "True" first and "False" second.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control202(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim listItem As Global.System.Web.UI.WebControls.ListItem

        listItem = __BuildControl__control203()
        __ctrl.Add(listItem)

        listItem = __BuildControl__control204()
        __ctrl.Add(listItem)

    End Sub

    ''' <summary>
    ''' Creates Feature2 exactly as Feature1: horizontal, disabled at first, and without automatic
    ''' postback.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlFeature2() As Global.System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()

        Me.Feature2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Feature2"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' While disabled, the list's value is not submitted and cannot be changed in the browser.
        __ctrl.Enabled = False
        Me.__BuildControl__control202(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54928, 341, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Spacer cell markup after Feature2, opening the cell for its request code link.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control205() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                     </td>" & vbCrLf & _
            "                                     <td style=""vertical-align: middle; width: 10px"">&nbsp;</td>" & vbCrLf & _
            "                                     <td style=""vertical-align: middle;"">" & vbCrLf & _
            "                                          ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 55269, 261, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Creates the "Generate Request Code" link for feature 2 and keeps it in RequestCodeButton2.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequestCodeButton2() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()

        Me.RequestCodeButton2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequestCodeButton2"
        __ctrl.CssClass = "stLink2"

        __ctrl.Text = "Generate Request Code"
        __ctrl.CausesValidation = False

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 55530, 145, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Spacer cell markup after the feature 2 request link, opening the cell for Code2.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control206() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                     </td>" & vbCrLf & _
            "                                     <td style=""vertical-align: middle; width: 10px"">&nbsp;</td>" & vbCrLf & _
            "                                     <td style=""vertical-align: middle;"">" & vbCrLf & _
            "                                         ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 55675, 260, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Creates Code2, the unlock code box for feature 2, with the same 300-pixel width and
    ''' 300-character browser limit as Code1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCode2() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()

        Me.Code2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Code2"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 300

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 55935, 83, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Closes feature 2's table, adds two breaks and the heading for feature 3, then opens the same
    ''' one-row table layout, leaving a cell open for Feature3.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control207() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                     </td>" & vbCrLf & _
            "                                 </tr>" & vbCrLf & _
            "                             </table>" & vbCrLf & _
            "                             " & vbCrLf & _
            "                             <br /><br />" & vbCrLf & vbCrLf & _
            "                             <strong>Restricted Feature 3:</strong><br />" & vbCrLf & _
            "                             <table style=""padding: 0px; border: 0px;"">" & vbCrLf & _
            "                                 <tr>" & vbCrLf & _
            "                                     <td style=""vertical-align: middle;"">" & vbCrLf & _
            "                                         ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56018, 504, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' "Yes" option for Feature3, posted as "True".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control209() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()

        __ctrl.Value = "True"

        __ctrl.Text = "Yes"
        Return __ctrl

    End Function

    ''' <summary>
    ''' "No" option for Feature3, posted as "False".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control210() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()

        __ctrl.Value = "False"

        __ctrl.Text = "No"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Adds Feature3's options, so index 0 is "True" and index 1 is "False", as in the other
    ''' feature lists.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control208(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim listItem As Global.System.Web.UI.WebControls.ListItem

        listItem = __BuildControl__control209()
        __ctrl.Add(listItem)

        listItem = __BuildControl__control210()
        __ctrl.Add(listItem)

    End Sub

    ''' <summary>
    ''' Creates Feature3 with the same disabled, non-postback setup as the other two feature lists.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlFeature3() As Global.System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()

        Me.Feature3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Feature3"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Like Feature1 and Feature2, the list stays locked until other code sets Enabled to True.
        __ctrl.Enabled = False
        Me.__BuildControl__control208(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56522, 341, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Spacer cell markup after Feature3, opening the cell for its request code link.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control211() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                     </td>" & vbCrLf & _
            "                                     <td style=""vertical-align: middle; width: 10px"">&nbsp;</td>" & vbCrLf & _
            "                                     <td style=""vertical-align: middle;"">" & vbCrLf & _
            "                                          ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56863, 261, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Creates the "Generate Request Code" link for feature 3 and keeps it in RequestCodeButton3.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequestCodeButton3() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()

        Me.RequestCodeButton3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequestCodeButton3"
        __ctrl.CssClass = "stLink2"

        __ctrl.Text = "Generate Request Code"
        __ctrl.CausesValidation = False

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57124, 145, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Spacer cell markup after the feature 3 request link, opening the cell for Code3.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control212() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                     </td>" & vbCrLf & _
            "                                     <td style=""vertical-align: middle; width: 10px"">&nbsp;</td>" & vbCrLf & _
            "                                     <td style=""vertical-align: middle;"">" & vbCrLf & _
            "                                         ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57269, 260, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Creates Code3, the unlock code box for feature 3. Like the other two boxes, its
    ''' 300-character limit applies only in the browser.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCode3() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()

        Me.Code3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Code3"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 300

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57529, 83, False})

        Return __ctrl

    End Function

End Class
End Namespace
