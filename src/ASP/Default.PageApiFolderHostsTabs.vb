Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_featureaccess_default_aspx
    Inherits Global.admin_featureaccess_Default

    ''' <summary>
    ''' Sets the page's application-relative path in the constructor, before any control is built.
    ''' Tilde URLs on this page, such as the stylesheet href and the image paths, are then resolved
    ''' against the ~/admin/featureaccess/ folder, so a path like ~/images/x.png still maps to the
    ''' application's images folder.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' This must match where the page actually lives. A wrong path would make tilde-based URLs
        ' and the page's template directory point at the wrong folder.
        Me.AppRelativeVirtualPath = "~/admin/featureaccess/Default.aspx"
    End Sub

    ''' <summary>
    ''' Builds the whole control tree while the page initializes its framework state. ASP.NET calls
    ''' this before the Init events, so every named control exists before view state and posted data
    ''' are applied. Code that runs in Init or Load can therefore rely on them being non-null.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        ' The base initialization runs first, so the page's own framework state is ready before
        ' child controls are attached to it.
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
    End Sub

    ''' <summary>
    ''' Attaches the page's five top-level children in document order: the doctype and opening html
    ''' literal, the server head, the opening body literal, the server form, and the closing body
    ''' and html literal. Children render in the order they were added, so changing this order would
    ''' emit tags in the wrong place, for example a body tag before the head.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As admin_featureaccess_default_aspx)
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control1()
        ' The page itself is passed in and treated as an IParserAccessor. Each child is added the
        ' same way the markup parser would add it, so the page's own handling of parsed children
        ' applies.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlHead = Me.__BuildControlHead1()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control7()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlForm = Me.__BuildControlform1()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As System.Web.UI.LiteralControl = Me.__BuildControl__control232()
        __parser.AddParsedSubObject(__ctrl5)
    End Sub

    ' Visual Studio's Page Inspector reads this trace data; it is not on this host, so the data goes nowhere.
    Private Sub __PageInspector_SetTraceData(ByVal ParamArray traceData As Object())
    End Sub

    ''' <summary>
    ''' Creates the single server-side form that holds every interactive control, so their postbacks
    ''' round-trip through it. Its children go in this order: whitespace, the script manager,
    ''' whitespace, the AJAX manager, the outer container div opening, the main AJAX panel, and a
    ''' closing literal.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlForm()
        ' The form is stored in the page's form1 member before its ID is set, so page code can
        ' reach it by that member rather than by searching the tree.
        Me.form1 = __ctrl
        __ctrl.ID = "form1"
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control8()
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        ' The script manager is added ahead of the AJAX manager and the panel. ASP.NET AJAX
        ' controls need a ScriptManager on the page, and being first inside the form lets its
        ' client scripts register before the controls that use them.
        Dim __ctrl2 As Telerik.Web.UI.RadScriptManager = Me.__BuildControlRadScriptManager1()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control9()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Telerik.Web.UI.RadAjaxManager = Me.__BuildControlRadAjaxManager1()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As System.Web.UI.LiteralControl = Me.__BuildControl__control10()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlMainPanel()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As System.Web.UI.LiteralControl = Me.__BuildControl__control231()
        __parser.AddParsedSubObject(__ctrl7)
        ' The trace call runs only after all seven children are attached. The receiving method has
        ' an empty body, so the numbers in the array affect nothing in the rendered output.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1606, 60823, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Supplies the final markup of the document, closing the body and html elements. The page tree
    ''' adds it last, so it always renders after the form's output.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control232() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62429, 20, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Emits the leading blank lines, the HTML5 doctype and the opening html element with its
    ''' namespace attribute. Nothing may render before this literal, because a doctype must come
    ''' first for browsers to use standards mode.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 214, 70, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace-only literal. It keeps the line break and indentation before the stylesheet link
    ''' inside the head, so output formatting matches the markup.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control2() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 316, 6, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the theme stylesheet link. Only Href is a typed property on HtmlLink, and its tilde
    ''' path is resolved to an application URL at render time.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlLink
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlLink()
        __ctrl.Href = "~/App_Themes/stylesheet-8000.css"
        ' The rel and type attributes go through IAttributeAccessor into the control's attribute
        ' bag and are written out unchanged. Leaving out rel would make browsers ignore the linked
        ' stylesheet.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 322, 81, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Emits four script tags in a fixed order: jQuery, a site script library, the Ace editor, and
    ''' Ace's PowerShell mode. The mode file comes after ace.js because Ace mode files register
    ''' themselves through the ace object that ace.js defines.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control4() As System.Web.UI.LiteralControl
        ' These src values are site-root paths rather than tilde paths. They are sent exactly as
        ' written and are not adjusted if the application runs under a virtual directory.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.12.4.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-8537.min.js""></script>" & vbCrLf & "<script src=""/App_JScript/ace.js"" type=""text/javascript"" charset=""utf-8""></script>" & vbCrLf & "<script src=""/App_JScript/mode-powershell.js""></script>" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 403, 313, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates an empty title element inside the server head. It renders with no text unless page
    ''' code sets the page title later in the request.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlTitle
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTitle()
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 716, 15, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Places an empty Literal in the head, after the title and before the inline styles, and
    ''' stores it in litHead. Whatever text page code assigns to it is written at that spot. If
    ''' nothing is assigned, it renders nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControllitHead() As System.Web.UI.WebControls.Literal
        Dim __ctrl As New System.Web.UI.WebControls.Literal()
        Me.litHead = __ctrl
        __ctrl.ID = "litHead"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 731, 55, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Inline CSS for the page. The mystyle and alternateRow classes defined here style the menu
    ''' permission tables built further down, where alternateRow shades every other row's cell with
    ''' the same gray used for the table borders.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control6() As System.Web.UI.LiteralControl
        ' This block comes after the linked stylesheet, so for selectors of equal specificity
        ' these rules win over the ones in stylesheet-8000.css.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "      <style type=""text/css"">" & vbCrLf & "        .loadingImage {" & vbCrLf & "            float: left;" & vbCrLf & "            padding-top: 5px;" & vbCrLf & "            padding-left: 5px;" & vbCrLf & "        }" & vbCrLf & vbCrLf & "        .style1 {" & vbCrLf & "            height: 25px;" & vbCrLf & "            width: 25px;" & vbCrLf & "        }" & vbCrLf & vbCrLf & "        table.mystyle {" & vbCrLf & "            border-width: 0 0 1px 1px;" & vbCrLf & "            border-spacing: 0;" & vbCrLf & "            border-collapse: collapse;" & vbCrLf & "            border-style: solid;" & vbCrLf & "            border-color: #ebebeb;" & vbCrLf & "        }" & vbCrLf & vbCrLf & "        .mystyle td, .mystyle th {" & vbCrLf & "            margin: 0;" & vbCrLf & "            padding: 4px;" & vbCrLf & "            border-width: 1px 1px 0 0;" & vbCrLf & "            border-style: solid;" & vbCrLf & "            vertical-align: top;" & vbCrLf & "            border-color: #ebebeb;" & vbCrLf & "        }" & vbCrLf & vbCrLf & "        .alternateRow {" & vbCrLf & "            background-color: #ebebeb;" & vbCrLf & "        }" & vbCrLf & "    </style>" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 786, 799, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the server-side head element, named "head", and stores it in Head1. Being an
    ''' HtmlHead, it serves as the page's header, which is what lets page-level title and header
    ''' changes reach the output.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlHead("head")
        Me.Head1 = __ctrl
        __ctrl.ID = "Head1"
        ' Head children in order: whitespace, stylesheet link, scripts, title, the litHead
        ' placeholder and the inline style block. Moving the style block above the link would let
        ' the linked sheet override it.
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control2()
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control3()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control4()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlTitle = Me.__BuildControl__control5()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As System.Web.UI.WebControls.Literal = Me.__BuildControllitHead()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As System.Web.UI.LiteralControl = Me.__BuildControl__control6()
        __parser.AddParsedSubObject(__ctrl6)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 284, 1308, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens the body element between the head and the form. The closing tag comes from the literal
    ''' added last to the page tree.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control7() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1592, 14, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace-only literal that keeps the indentation before the script manager inside the
    ''' form.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control8() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "     ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1638, 7, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the Telerik script manager and stores it in RadScriptManager1. As the
    ''' ScriptManager-derived control for the page, it serves the client scripts that the AJAX
    ''' manager and panels rely on.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
        Dim __ctrl As New Telerik.Web.UI.RadScriptManager()
        Me.RadScriptManager1 = __ctrl
        __ctrl.ID = "RadScriptManager1"
        ' AsyncPostBackTimeout is in seconds, so 3600 allows an asynchronous postback to run for
        ' up to 60 minutes before the client gives up on it.
        __ctrl.AsyncPostBackTimeout = 3600
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1645, 119, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace between the script manager and the AJAX manager. It only affects output
    ''' formatting.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control9() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1764, 6, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the Telerik AJAX manager and stores it in RadAjaxManager1. It is added after the
    ''' script manager inside the form.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
        Dim __ctrl As New Telerik.Web.UI.RadAjaxManager()
        Me.RadAjaxManager1 = __ctrl
        __ctrl.ID = "RadAjaxManager1"
        ' Uses the same 3600-second limit as the script manager, so neither control cuts off a
        ' long request before the other one would.
        __ctrl.AsyncPostBackTimeout = 3600
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1770, 129, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens the outer page container div. Everything that follows in the form, including the main
    ''' AJAX panel, renders inside it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control10() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1899, 64, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens the inner container, which allows content to overflow visibly, then the padding
    ''' container and the title div. The title div stays open here and is closed by the literal that
    ''' follows the feature access icon.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control11() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "         <div class=""title"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 2110, 189, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the feature access icon shown in the page title and stores it in Image2.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlImage2() As System.Web.UI.WebControls.Image
        Dim __ctrl As New System.Web.UI.WebControls.Image()
        Me.Image2 = __ctrl
        ' The stylesheet theme skin is applied before any property is set. The ID, ImageUrl and
        ' ImageAlign values assigned next therefore override whatever the skin supplied. Applying
        ' the skin last would let it overwrite them.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image2"
        __ctrl.ImageUrl = "~/images/black-feature-access-16.png"
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 2299, 110, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the title div opened by the inner container literal, draws a 170-pixel line div, and
    ''' writes the explanatory text for the page. It ends with whitespace leading into the tab
    ''' strip.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control12() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("&nbsp;Feature Access</div>" & vbCrLf & "    <div class=""line"" style=""width: 170px;""></div>" & vbCrLf & "    Feature Access allows you to grant or deny access to various Features and Menus, for either User's Accounts or Security Groups. " & vbCrLf & "    <br /><br />" & vbCrLf & "               To change access to various features and menus in Passwordstate, please review and modify permissions on each of the tabs below as appropriate.<br /><br />" & vbCrLf & vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 2409, 420, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Each tab carries only display text. With no PageViewID set, Telerik pairs a tab with the
    ''' page view at the same position in the linked multi-page, so the Add order below has to match
    ''' the page view order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control14() As Telerik.Web.UI.RadTab
        Dim __ctrl As New Telerik.Web.UI.RadTab()
        __ctrl.Text = "API"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Second tab, paired with the folder options view by position.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control15() As Telerik.Web.UI.RadTab
        Dim __ctrl As New Telerik.Web.UI.RadTab()
        __ctrl.Text = "Folder Options"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Third tab. For example, selecting Hosts (index 2) shows the third page view in
    ''' RadMultiPage1.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control16() As Telerik.Web.UI.RadTab
        Dim __ctrl As New Telerik.Web.UI.RadTab()
        __ctrl.Text = "Hosts"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fourth tab. It covers menu access, including the hide-or-disable choice and the menu
    ''' permission tables.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control17() As Telerik.Web.UI.RadTab
        Dim __ctrl As New Telerik.Web.UI.RadTab()
        __ctrl.Text = "Menu Access"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fifth tab, by the same position-based pairing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control18() As Telerik.Web.UI.RadTab
        Dim __ctrl As New Telerik.Web.UI.RadTab()
        __ctrl.Text = "Miscellaneous"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Sixth tab. Its label is the only thing this builder sets.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control19() As Telerik.Web.UI.RadTab
        Dim __ctrl As New Telerik.Web.UI.RadTab()
        __ctrl.Text = "Password List Options"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Seventh tab. Its label is the only thing this builder sets.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control20() As Telerik.Web.UI.RadTab
        Dim __ctrl As New Telerik.Web.UI.RadTab()
        __ctrl.Text = "Password Reset Options"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Eighth tab. Its label is the only thing this builder sets.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control21() As Telerik.Web.UI.RadTab
        Dim __ctrl As New Telerik.Web.UI.RadTab()
        __ctrl.Text = "Remote Sessions"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Ninth and last tab. Its index is 8 in the strip.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control22() As Telerik.Web.UI.RadTab
        Dim __ctrl As New Telerik.Web.UI.RadTab()
        __ctrl.Text = "Restricted Features"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the tab collection it is given with nine tabs. The Add order sets each tab's index,
    ''' from 0 for API to 8 for Restricted Features, and the strip's SelectedIndex refers to these
    ''' indexes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control13(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
        Dim __ctrl1 As Telerik.Web.UI.RadTab = Me.__BuildControl__control14()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Telerik.Web.UI.RadTab = Me.__BuildControl__control15()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Telerik.Web.UI.RadTab = Me.__BuildControl__control16()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Telerik.Web.UI.RadTab = Me.__BuildControl__control17()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Telerik.Web.UI.RadTab = Me.__BuildControl__control18()
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Telerik.Web.UI.RadTab = Me.__BuildControl__control19()
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As Telerik.Web.UI.RadTab = Me.__BuildControl__control20()
        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As Telerik.Web.UI.RadTab = Me.__BuildControl__control21()
        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As Telerik.Web.UI.RadTab = Me.__BuildControl__control22()
        __ctrl.Add(__ctrl9)
    End Sub

    ''' <summary>
    ''' Builds the horizontal tab strip across the top and stores it in RadTabStrip1. Its skin is
    ''' applied first, so the explicit settings below take precedence.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
        Dim __ctrl As New Telerik.Web.UI.RadTabStrip()
        Me.RadTabStrip1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadTabStrip1"
        __ctrl.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
        ' SelectedIndex 0 makes the API tab, the first one added, active on first load. After a
        ' postback, the strip's saved state decides which tab is active.
        __ctrl.SelectedIndex = 0
        ' Links the strip to the multi-page by its ID, RadMultiPage1. Clicking a tab switches that
        ' control's visible page view instead of navigating away.
        __ctrl.MultiPageID = "RadMultiPage1"
        __ctrl.Skin = "Metro"
        ' CausesValidation is False, so switching tabs never runs page validators. A tab change
        ' cannot be blocked by invalid input on another tab.
        __ctrl.CausesValidation = False
        ' Width is a fixed 1113 pixels, set as a Unit in pixels rather than a percentage, so the
        ' strip does not resize with the window.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(1113.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' Tabs are added only after the strip's own properties are set. The collection comes from
        ' the strip, so the tabs belong to it.
        Me.__BuildControl__control13(__ctrl.Tabs)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 2829, 956, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Writes an HTML comment into the response between the tab strip and the multi-page. Browsers
    ''' receive it as part of the page source.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control23() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "            <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3785, 124, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Emits whitespace and an HTML comment marking where the API tab's content starts inside the
    ''' multi-page.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control24() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                              " & vbCrLf & "                <!-- Beginning of API Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4019, 97, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens the API view's padded div and its first fieldset for anonymous API settings. The
    ''' fieldset stays open here and is closed by the literal after the first Set Permissions
    ''' button.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control25() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">   " & vbCrLf & "                        <br />" & vbCrLf & "                        Please select which users are allowed to use either of the supported APIs in Passwordstate." & vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "                         <fieldset style=""height: 100%;"">" & vbCrLf & "                            <legend class=""title"">Anonymous API Settings & Key</legend>" & vbCrLf & "                             " & vbCrLf & "                                 By default, users who are 'Administrators' of Password Lists and Folder can create an API keys, and configure settings as appropriate. If you wish to control who is allowed to do this, please click on the 'Set Permissions' button below." & vbCrLf & "                                 <br /><br />" & vbCrLf & "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4170, 774, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the first Set Permissions button and stores it in APIPermissionsButton. As a
    ''' LinkButton it renders a link that posts the form back.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlAPIPermissionsButton() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton()
        Me.APIPermissionsButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "APIPermissionsButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        ' CausesValidation is False, so clicking it posts back without running any validators on
        ' the page.
        __ctrl.CausesValidation = False
        ' The inline style floats the link left with a 5-pixel right margin. The API view's later
        ' buttons carry the same style, so they line up side by side.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4944, 181, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the anonymous API fieldset and opens the Windows Integrated API fieldset. It is
    ''' placed between the two permission buttons so each one sits in its own fieldset.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control26() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                 <br /><br />" & vbCrLf & vbCrLf & "                        </fieldset>" & vbCrLf & "           " & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & "                            <legend class=""title"">Windows Integrated API Settings</legend>" & vbCrLf & vbCrLf & "                            By default, all users can make calls to the Windows Integrated API, but if you wish to restict this to only certain users, then you can click on the 'Set Permissions' button below." & vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5125, 533, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Windows Integrated API permission button and stores it in
    ''' WinAPIPermissionsButton. Its settings follow the same pattern as APIPermissionsButton: same
    ''' text, same CSS class, no validation and a left float.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlWinAPIPermissionsButton() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton()
        Me.WinAPIPermissionsButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "WinAPIPermissionsButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5658, 184, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the Windows Integrated fieldset and opens the one for the password list API key and
    ''' settings tab, which holds three floated buttons.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control27() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                            <br /><br />" & vbCrLf & "                                  " & vbCrLf & vbCrLf & "                            </fieldset>                       " & vbCrLf & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & "                            <legend class=""title"">Password List API Key & Settings Tab Permissions</legend>" & vbCrLf & vbCrLf & "                            By default, all 'Administrators' of a Password List have access to change various settings on the 'API Key & Settings' tab for Password Lists. If you want to restrict this from Password List Administrators, then you can use the buttons below." & vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5842, 659, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "Change API Keys" button and stores it in ChangeAPIKeyButton. It is the first of
    ''' three left-floated buttons in the third fieldset.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlChangeAPIKeyButton() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton()
        Me.ChangeAPIKeyButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ChangeAPIKeyButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Change API Keys"
        __ctrl.CausesValidation = False
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6501, 179, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Non-breaking space between two floated buttons. The float plus the 5-pixel margin set their
    ''' spacing, so this only separates them in the source flow.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control28() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                            &nbsp;" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6680, 66, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "Change API Settings" button and stores it in ChangeAPISettingsButton. Validation
    ''' is off, so clicking it posts back without validation.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlChangeAPISettingsButton() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton()
        Me.ChangeAPISettingsButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ChangeAPISettingsButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Change API Settings"
        __ctrl.CausesValidation = False
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6746, 188, False})
        Return __ctrl
    End Function


    ''' <summary>
    ''' Same non-breaking space spacer as the one before it, this time between the settings and IP
    ''' range buttons.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control29() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                            &nbsp;" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6932, 66, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "Change Allowed IP Ranges" button and stores it in ChangeAPIIPRangesButton. It is
    ''' the last control placed in the API view's third fieldset.
    ''' </summary>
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

    ''' <summary>
    ''' Closes the third fieldset and the API view's padded div that the first API literal opened.
    ''' Without it, the following tab's markup would nest inside the API view.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control30() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            </fieldset> " & vbCrLf & vbCrLf & "                        <br />" & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7191, 166, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the API page view and stores it in APIKeyPage. It alternates six literals with five
    ''' link buttons. Fieldset and div tags open in one literal and close in a later one, so a
    ''' control inserted here must go between the right pair of literals to keep the tags balanced.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlAPIKeyPage() As Telerik.Web.UI.RadPageView
        Dim __ctrl As New Telerik.Web.UI.RadPageView()
        Me.APIKeyPage = __ctrl
        ' The skin is applied before the ID is set and before children are added. Explicit
        ' settings made afterwards therefore take precedence over the skin.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "APIKeyPage"
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control25()
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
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

    ''' <summary>
    ''' Emits HTML comments marking the end of the API tab content and the start of the folder
    ''' options content.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control31() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of API Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Folder Options Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7379, 119, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens the folder options view's padded div and a fieldset about creating folders in the root
    ''' of Passwords Home. Both stay open for the closing literal that follows the button.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control32() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                    <br />" & vbCrLf & "                        Please select which users have access to the Create Folder options below." & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                         <fieldset style=""height: 100%;"">" & vbCrLf & "                            <legend class=""title"">Creating Passwords Folders</legend>" & vbCrLf & "                             " & vbCrLf & "                            <strong>Use the 'Set Permissions' button below to specify which users are allowed to create Folders in the root of Passwords Home:</strong>" & vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7557, 635, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the folder creation permission button and stores it in
    ''' CreateFoldersInPasswordsHomeButton. Unlike the API view's buttons, it has no inline float
    ''' style, so it stays in normal text flow.
    ''' </summary>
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

    ''' <summary>
    ''' Closes the folder fieldset and the folder options view's div opened by the preceding
    ''' literal.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control33() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                        </fieldset>" & vbCrLf & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 8347, 129, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the folder options page view and stores it in FolderOptionsPage. It has three
    ''' children in order: the opening text, the single permission button and the closing literal.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlFolderOptionsPage() As Telerik.Web.UI.RadPageView
        Dim __ctrl As New Telerik.Web.UI.RadPageView()
        Me.FolderOptionsPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "FolderOptionsPage"
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control32()
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton = Me.__BuildControlCreateFoldersInPasswordsHomeButton()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control33()
        __parser.AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7498, 1000, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Emits HTML comments marking the end of the folder options content and the start of the hosts
    ''' content.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control34() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Folder Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Hosts Options Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 8498, 129, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens the hosts view's padded div and its single fieldset, then writes the prompt for the
    ''' hosts navigation tab permission button.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control35() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        <br />" & vbCrLf & "                         Please select which users have access to various Hosts and the Remote Session Launcher features below." & vbCrLf & "                        <br /><br />" & vbCrLf & "                        " & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & "                            <legend class=""title"">Hosts Tab Permissions and Options</legend>" & vbCrLf & "                                                                                         " & vbCrLf & "                            <strong>Specify which users are allowed to have access the main Hosts Navigation Tab:</strong>" & vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 8678, 714, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the hosts tab permission button and stores it in HostsTabPermissionsButton. It is the
    ''' first of four buttons in the hosts fieldset, and none of them has a float style.
    ''' </summary>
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

    ''' <summary>
    ''' Adds three line breaks of spacing and the prompt for the host record permission button. Each
    ''' remaining button in the fieldset is preceded by a literal like this one.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control36() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br /><br /><br />" & vbCrLf & vbCrLf & "                             <strong>Specify which users are allowed add/edit/delete Host records from within Passwordstate (this can be done on the Hosts Home page under the Hosts navigation tab):</strong>" & vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9544, 332, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "Host Record Permissions" button and stores it in HostsPermissionsButton.
    ''' Validation is off, so it posts back without running validators.
    ''' </summary>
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

    ''' <summary>
    ''' Spacing and prompt for the hosts folder permission button, covering folder add, edit, delete
    ''' and permission management under the hosts tab.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control37() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br /><br /><br />" & vbCrLf & vbCrLf & "                            <strong>Specify which users are allowed to add/edit/delete Folders within the Hosts Navigation Tab, as well as manage permissions on these Folders:</strong>" & vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10027, 310, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "Hosts Folder Permissions" button and stores it in HostsFolderPermissionsButton.
    ''' It follows the same CSS class and validation settings as the other hosts buttons.
    ''' </summary>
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

    ''' <summary>
    ''' Spacing and prompt for the host documents and external links permission button.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control38() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br /><br /><br />" & vbCrLf & vbCrLf & "                            <strong>Specify which users are allowed to add/edit/delete Documents and External Links from within the Hosts Navigation Tab:</strong>" & vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10495, 288, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the documents and external links permission button and stores it in
    ''' HostDocumentsLinkButton. It is the last control in the hosts fieldset.
    ''' </summary>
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

    ''' <summary>
    ''' Closes the hosts fieldset and the hosts view's padded div. The trailing spaces in the string
    ''' only affect the output's whitespace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control39() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                            " & vbCrLf & "                            <br /><br />" & vbCrLf & "                        </fieldset>" & vbCrLf & vbCrLf & "                       <br />                                                                                   " & vbCrLf & "                        " & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10955, 297, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the hosts page view and stores it in HostsPage. It alternates five literals with four
    ''' buttons, and the first literal opens the fieldset that the last one closes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlHostsPage() As Telerik.Web.UI.RadPageView
        Dim __ctrl As New Telerik.Web.UI.RadPageView()
        Me.HostsPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HostsPage"
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control35()
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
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

    ''' <summary>
    ''' Emits HTML comments marking the end of the hosts content and the start of the menu access
    ''' content.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control40() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Hosts Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Menu Access Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11274, 118, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens the menu access view's padded div and writes a left-floated bold label. The radio
    ''' button list that follows also floats left, so the two sit on one line.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control41() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                    <br />" & vbCrLf & "                     To control who is allowed to access each of the main Vertical or Horizontal Menu items, please set Permissions for each of the Menu Item below as appropriate.<br /><br />" & vbCrLf & vbCrLf & "                        <div style=""float: left;""><strong>If a user doesn't have access to a Menu:</strong>&nbsp;</div>" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11448, 420, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' First radio option. Its value is the string "True", so choosing "Disable it for them" gives
    ''' the list a SelectedValue of "True".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control43() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As New System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Disable it for them"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Second radio option, with value "False". Selected = True makes "Hide it from them" the
    ''' preselected choice on first render.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control44() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As New System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        ' This preselection applies only to the initial markup. On postback, the posted value
        ' decides which option is selected.
        __ctrl.Selected = True
        __ctrl.Text = "Hide it from them"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the two options to the collection it is given, disable first and hide second. In the
    ''' horizontal layout, the disable option therefore appears on the left.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control42(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control43()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control44()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Builds the hide-or-disable radio list and stores it in DisableMenusWithNoAccess. Its skin is
    ''' applied first and its items are added last, after the layout properties are set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDisableMenusWithNoAccess() As System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As New System.Web.UI.WebControls.RadioButtonList()
        Me.DisableMenusWithNoAccess = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DisableMenusWithNoAccess"
        __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' AutoPostBack True makes the browser post the form as soon as the selection changes,
        ' without a separate submit button.
        __ctrl.AutoPostBack = True
        ' The -3 pixel top margin pulls the floated list up so its labels line up with the floated
        ' label text beside it.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left; margin-top: -3px;")
        Me.__BuildControl__control42(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11868, 399, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Two line breaks that move the following info icon below the floated label and radio list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control45() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12267, 66, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the red info icon placed before the note about hidden menus and stores it in Image38.
    ''' AbsBottom aligns the image's bottom with the bottom of the text line.
    ''' </summary>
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

    ''' <summary>
    ''' Writes the note about top-level menus being hidden, then opens a borderless 770-pixel layout
    ''' table and a title div. The title div is closed by the literal after the next icon.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control46() As System.Web.UI.LiteralControl
        ' This note is fixed text and is sent the same way whichever radio option is selected.
        Dim __ctrl As New System.Web.UI.LiteralControl("&nbsp;If a user doesn't have access to a top-level menu, then it will be hidden from them - not disabled." & vbCrLf & "                        <br /><br />" & vbCrLf & "                        <table cellpadding=""0"" cellspacing=""0"" style=""width: 770px; border: 0px;"">" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td>" & vbCrLf & "                                    <div class=""title"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12433, 372, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the section icon that sits inside the title div, just before the "Passwords Menu"
    ''' heading text, and stores it in Image32.
    ''' </summary>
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

    ''' <summary>
    ''' Closes the title div and opens a mystyle table. Its header row has a 330-pixel menu column
    ''' and a 125-pixel button column. The literal ends inside the first data cell, where the next
    ''' icon goes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control47() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("&nbsp;Passwords Menu</div>" & vbCrLf & "                                    <table cellpadding=""0"" cellspacing=""0"" class=""mystyle"">" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td style=""width: 330px;"">Menu</td>" & vbCrLf & "                                            <td style=""width: 125px;""></td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12900, 516, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the icon for the first menu row and stores it in Image5. It is placed at the start of
    ''' the left cell, before the "Add Folder" label.
    ''' </summary>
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

    ''' <summary>
    ''' Writes the "Add Folder" label, closes the left cell and opens a centered right cell for the
    ''' row's permission button.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control48() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("&nbsp;Add Folder</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13528, 149, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Holds the text "Set Permissions" as a child control. LinkButton1 shows it as its link
    ''' content.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control49() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("Set Permissions")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13768, 15, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the first row's permission button and stores it in LinkButton1. It uses the stLink
    ''' CSS class, unlike the stLink2 buttons on the other tabs.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLinkButton1() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton()
        Me.LinkButton1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton1"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = False
        ' The caption comes from a child literal instead of the Text property. A LinkButton with
        ' child controls renders those children as its content, so the visible text lives in the
        ' child literal.
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control49()
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13677, 123, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the first menu row and opens the second with an alternateRow cell. Row shading is
    ''' written into each row's markup, so inserting a row means adjusting the class on the rows
    ''' that follow it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control50() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td class=""alternateRow"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13800, 265, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the icon for the second menu row and stores it in Image6. It sits at the start of the
    ''' shaded cell opened by the preceding literal.
    ''' </summary>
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
