Namespace ASP
Partial Public Class admin_featureaccess_default_aspx
    Inherits Global.admin_featureaccess_Default

    '''<summary>
    '''Control __BuildControlMenuAccessPage.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlMenuAccessPage() As Global.Telerik.Web.UI.RadPageView
        ' Assembles the Menu Access tab as a Telerik RadPageView. The view is created and stored
        ' in MenuAccessPage. Each literal, image, radio list and link button builder is then
        ' called in markup order, and each result is appended to the view through IParserAccessor.
        ' The view's children, in this order, make up the tab's entire content.
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        ' The field is assigned before anything else. __ctrl is only a local alias of the same
        ' object, so settings made through either name land on one view.
        Me.MenuAccessPage = New Global.Telerik.Web.UI.RadPageView

        ' On the page class, Me.Page refers to the page itself, so this skin comes from the same
        ' theme the row builders reach through Me.
        Me.MenuAccessPage.ApplyStyleSheetSkin(Me.Page)
        __ctrl = Me.MenuAccessPage
        __ctrl.ID = "MenuAccessPage"

        ' The order of the appends below is essential. The literals carry unbalanced HTML, where
        ' one opens a cell or row and a later one closes it, so moving a single call would produce
        ' mismatched tags in the rendered tab. Each builder call, even written without
        ' parentheses, constructs a new control.
        Dim href1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control41
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(href1)

        ' The DisableMenusWithNoAccess radio list sits between the opening literal, control41, and
        ' control45, so it renders inside whatever markup control41 leaves open.
        Dim eb1 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlDisableMenusWithNoAccess
        __parser.AddParsedSubObject(eb1)

        Dim href2 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control45
        __parser.AddParsedSubObject(href2)

        ' Image38 and Image32 are appended between literals with no button after them. These are
        ' the only two images in this view that are not followed by a link button.
        Dim i1 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage38
        __parser.AddParsedSubObject(i1)

        Dim href3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control46
        __parser.AddParsedSubObject(href3)

        Dim i2 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage32
        __parser.AddParsedSubObject(i2)

        ' From here on, content is appended in groups of four: literal, image, literal, link
        ' button. For example, href4, i3, href5 and lb1 come from control47, Image5, control48 and
        ' LinkButton1, and control50 then starts the next group. The pattern repeats 34 times,
        ' ending with lb34.
        Dim href4 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control47
        __parser.AddParsedSubObject(href4)

        Dim i3 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage5
        __parser.AddParsedSubObject(i3)

        Dim href5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control48
        __parser.AddParsedSubObject(href5)

        Dim lb1 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton1
        __parser.AddParsedSubObject(lb1)

        Dim href6 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control50
        __parser.AddParsedSubObject(href6)

        Dim i4 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage6
        __parser.AddParsedSubObject(i4)

        Dim href7 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control51
        __parser.AddParsedSubObject(href7)

        Dim lb2 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton2
        __parser.AddParsedSubObject(lb2)

        Dim href8 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control53
        __parser.AddParsedSubObject(href8)

        Dim i5 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage7
        __parser.AddParsedSubObject(i5)

        Dim href9 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control54
        __parser.AddParsedSubObject(href9)

        Dim lb3 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton3
        __parser.AddParsedSubObject(lb3)

        Dim href10 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control56
        __parser.AddParsedSubObject(href10)

        Dim i6 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage1
        __parser.AddParsedSubObject(i6)

        Dim href11 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control57
        __parser.AddParsedSubObject(href11)

        Dim lb4 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton4
        __parser.AddParsedSubObject(lb4)

        Dim href12 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control59
        __parser.AddParsedSubObject(href12)

        Dim i7 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage9
        __parser.AddParsedSubObject(i7)

        Dim href13 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control60
        __parser.AddParsedSubObject(href13)

        Dim lb5 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton5
        __parser.AddParsedSubObject(lb5)

        Dim href14 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control62
        __parser.AddParsedSubObject(href14)

        Dim i8 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage10
        __parser.AddParsedSubObject(i8)

        Dim href15 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control63
        __parser.AddParsedSubObject(href15)

        Dim lb6 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton6
        __parser.AddParsedSubObject(lb6)

        Dim href16 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control65
        __parser.AddParsedSubObject(href16)

        Dim i9 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage11
        __parser.AddParsedSubObject(i9)

        Dim href17 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control66
        __parser.AddParsedSubObject(href17)

        Dim lb7 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton7
        __parser.AddParsedSubObject(lb7)

        Dim href18 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control68
        __parser.AddParsedSubObject(href18)

        Dim i10 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage12
        __parser.AddParsedSubObject(i10)

        Dim href19 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control69
        __parser.AddParsedSubObject(href19)

        Dim lb8 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton8
        __parser.AddParsedSubObject(lb8)

        Dim href20 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control71
        __parser.AddParsedSubObject(href20)

        Dim i11 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage13
        __parser.AddParsedSubObject(i11)

        Dim href21 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control72
        __parser.AddParsedSubObject(href21)

        Dim lb9 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton9
        __parser.AddParsedSubObject(lb9)

        Dim href22 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control74
        __parser.AddParsedSubObject(href22)

        ' Builder suffixes do not follow screen order. This group uses Image33 and, for lb10,
        ' LinkButton26, so the position of each item on the page is set by this call sequence, not
        ' by the numbers in the builder names.
        Dim i12 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage33
        __parser.AddParsedSubObject(i12)

        Dim href23 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control75
        __parser.AddParsedSubObject(href23)

        Dim lb10 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton26
        __parser.AddParsedSubObject(lb10)

        Dim href24 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control77
        __parser.AddParsedSubObject(href24)

        Dim i13 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage21
        __parser.AddParsedSubObject(i13)

        Dim href25 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control78
        __parser.AddParsedSubObject(href25)

        Dim lb11 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton14
        __parser.AddParsedSubObject(lb11)

        Dim href26 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control80
        __parser.AddParsedSubObject(href26)

        Dim i14 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage8
        __parser.AddParsedSubObject(i14)

        Dim href27 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control81
        __parser.AddParsedSubObject(href27)

        Dim lb12 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton24
        __parser.AddParsedSubObject(lb12)

        Dim href28 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control83
        __parser.AddParsedSubObject(href28)

        Dim i15 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage3
        __parser.AddParsedSubObject(i15)

        Dim href29 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control84
        __parser.AddParsedSubObject(href29)

        Dim lb13 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton10
        __parser.AddParsedSubObject(lb13)

        Dim href30 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control86
        __parser.AddParsedSubObject(href30)

        Dim i16 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage18
        __parser.AddParsedSubObject(i16)

        Dim href31 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control87
        __parser.AddParsedSubObject(href31)

        Dim lb14 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton22
        __parser.AddParsedSubObject(lb14)

        Dim href32 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control89
        __parser.AddParsedSubObject(href32)

        Dim i17 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage17
        __parser.AddParsedSubObject(i17)

        Dim href33 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control90
        __parser.AddParsedSubObject(href33)

        Dim lb15 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton12
        __parser.AddParsedSubObject(lb15)

        Dim href34 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control92
        __parser.AddParsedSubObject(href34)

        Dim i18 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage35
        __parser.AddParsedSubObject(i18)

        Dim href35 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control93
        __parser.AddParsedSubObject(href35)

        Dim lb16 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton27
        __parser.AddParsedSubObject(lb16)

        Dim href36 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control95
        __parser.AddParsedSubObject(href36)

        Dim i19 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage23
        __parser.AddParsedSubObject(i19)

        Dim href37 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control96
        __parser.AddParsedSubObject(href37)

        Dim lb17 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton16
        __parser.AddParsedSubObject(lb17)

        Dim href38 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control98
        __parser.AddParsedSubObject(href38)

        Dim i20 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage24
        __parser.AddParsedSubObject(i20)

        Dim href39 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control99
        __parser.AddParsedSubObject(href39)

        Dim lb18 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton17
        __parser.AddParsedSubObject(lb18)

        Dim href40 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control101
        __parser.AddParsedSubObject(href40)

        Dim i21 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage25
        __parser.AddParsedSubObject(i21)

        Dim href41 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control102
        __parser.AddParsedSubObject(href41)

        Dim lb19 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton18
        __parser.AddParsedSubObject(lb19)

        Dim href42 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control104
        __parser.AddParsedSubObject(href42)

        Dim i22 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage36
        __parser.AddParsedSubObject(i22)

        Dim href43 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control105
        __parser.AddParsedSubObject(href43)

        Dim lb20 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton28
        __parser.AddParsedSubObject(lb20)

        Dim href44 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control107
        __parser.AddParsedSubObject(href44)

        Dim i23 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage4
        __parser.AddParsedSubObject(i23)

        Dim href45 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control108
        __parser.AddParsedSubObject(href45)

        ' lb21 comes from LinkButton15 even though lb20 came from LinkButton28, another case where
        ' the suffix says nothing about position.
        Dim lb21 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton15
        __parser.AddParsedSubObject(lb21)

        Dim href46 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control110
        __parser.AddParsedSubObject(href46)

        Dim i24 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage26
        __parser.AddParsedSubObject(i24)

        Dim href47 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control111
        __parser.AddParsedSubObject(href47)

        Dim lb22 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton30
        __parser.AddParsedSubObject(lb22)

        Dim href48 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control113
        __parser.AddParsedSubObject(href48)

        Dim i25 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage19
        __parser.AddParsedSubObject(i25)

        Dim href49 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control114
        __parser.AddParsedSubObject(href49)

        Dim lb23 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton23
        __parser.AddParsedSubObject(lb23)

        Dim href50 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control116
        __parser.AddParsedSubObject(href50)

        Dim i26 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage37
        __parser.AddParsedSubObject(i26)

        Dim href51 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control117
        __parser.AddParsedSubObject(href51)

        Dim lb24 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton29
        __parser.AddParsedSubObject(lb24)

        Dim href52 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control119
        __parser.AddParsedSubObject(href52)

        Dim i27 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage39
        __parser.AddParsedSubObject(i27)

        Dim href53 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control120
        __parser.AddParsedSubObject(href53)

        Dim lb25 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton36
        __parser.AddParsedSubObject(lb25)

        Dim href54 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control122
        __parser.AddParsedSubObject(href54)

        Dim i28 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage28
        __parser.AddParsedSubObject(i28)

        Dim href55 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control123
        __parser.AddParsedSubObject(href55)

        Dim lb26 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton32
        __parser.AddParsedSubObject(lb26)

        Dim href56 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control125
        __parser.AddParsedSubObject(href56)

        Dim i29 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage29
        __parser.AddParsedSubObject(i29)

        Dim href57 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control126
        __parser.AddParsedSubObject(href57)

        Dim lb27 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton33
        __parser.AddParsedSubObject(lb27)

        Dim href58 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control128
        __parser.AddParsedSubObject(href58)

        ' Start of the Online Help group: Image30, control129 and LinkButton34. control131 follows
        ' and closes that row, then opens the Password Reset Portal row that i31 onward fills.
        Dim i30 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage30
        __parser.AddParsedSubObject(i30)

        Dim href59 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control129
        __parser.AddParsedSubObject(href59)

        Dim lb28 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton34
        __parser.AddParsedSubObject(lb28)

        Dim href60 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control131
        __parser.AddParsedSubObject(href60)

        Dim i31 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage14
        __parser.AddParsedSubObject(i31)

        Dim href61 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control132
        __parser.AddParsedSubObject(href61)

        Dim lb29 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton13
        __parser.AddParsedSubObject(lb29)

        Dim href62 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control134
        __parser.AddParsedSubObject(href62)

        ' Remote Site Agent group: Image15, control135 and LinkButton11, with control137 then
        ' switching back to a plain row.
        Dim i32 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage15
        __parser.AddParsedSubObject(i32)

        Dim href63 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control135
        __parser.AddParsedSubObject(href63)

        Dim lb30 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton11
        __parser.AddParsedSubObject(lb30)

        Dim href64 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control137
        __parser.AddParsedSubObject(href64)

        Dim i33 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage16
        __parser.AddParsedSubObject(i33)

        Dim href65 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control138
        __parser.AddParsedSubObject(href65)

        Dim lb31 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton19
        __parser.AddParsedSubObject(lb31)

        Dim href66 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control140
        __parser.AddParsedSubObject(href66)

        ' User Manual group: Image27, control141 and LinkButton31. Its shading comes from
        ' control140, appended just before.
        Dim i34 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage27
        __parser.AddParsedSubObject(i34)

        Dim href67 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control141
        __parser.AddParsedSubObject(href67)

        Dim lb32 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton31
        __parser.AddParsedSubObject(lb32)

        Dim href68 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control143
        __parser.AddParsedSubObject(href68)

        Dim i35 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage20
        __parser.AddParsedSubObject(i35)

        Dim href69 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control144
        __parser.AddParsedSubObject(href69)

        Dim lb33 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton20
        __parser.AddParsedSubObject(lb33)

        ' control146 opens the shaded row for the final group: Image31, control147 and
        ' LinkButton35.
        Dim href70 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control146
        __parser.AddParsedSubObject(href70)

        Dim i36 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage31
        __parser.AddParsedSubObject(i36)

        Dim href71 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control147
        __parser.AddParsedSubObject(href71)

        Dim lb34 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton35
        __parser.AddParsedSubObject(lb34)

        ' control149 is the last child. It closes every table, row, cell and div still open from
        ' the earlier literals, so nothing may be appended after it in this view without first
        ' reopening that markup.
        Dim href72 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control149
        __parser.AddParsedSubObject(href72)

        ' Me.MenuAccessPage is the same object as __ctrl. It is passed to
        ' __PageInspector_SetTraceData only after all of its children are attached.
        Me.__PageInspector_SetTraceData(New Object() {Me.MenuAccessPage, Nothing, 11392, 26182, False})
        ' Returns the filled view. Placing it in the surrounding page structure is left to the
        ' caller.
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control150.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control150() As Global.System.Web.UI.LiteralControl
        ' Builds the markup that sits between the Menu Access and Miscellaneous tab content: two
        ' HTML comments naming the end of one tab and the start of the next. They reach the page
        ' source but render nothing visible.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' The comment text lives inside a LiteralControl, so it is emitted verbatim as part of the
        ' response and is not treated as a server-side comment.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Menu Access Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Miscellaneous Tab -->" & vbCrLf & "                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 37574, 126, True})

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control151.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control151() As Global.System.Web.UI.LiteralControl
        ' Opens the Miscellaneous tab's content: a padded div, an introductory sentence, and a
        ' fieldset with the legend "Manage Global Contacts" followed by a bold instruction. Both
        ' the div and the fieldset are left open, so LinkButton21 renders inside them, and
        ' control152 later closes them.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' The string is split across two source lines with "& _". The pieces are concatenated
        ' directly, and the space after "users are " is what keeps the joined words apart, so
        ' edits at the join must keep exactly one space on one side.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                    <br />" & vbCrLf & "                        Please select which users have access to various Miscellaneous features below." & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                         <fieldset style=""height: 100%;"">" & vbCrLf & "                            <legend class=""title"">Manage Global Contacts</legend>" & vbCrLf & "                             " & vbCrLf & "                            <strong>Use the 'Set Permissions' button below to specify which users are " & _
            "allowed to manage 'Global' contacts for the Address Book feature:</strong>" & vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 37759, 645, True})

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlLinkButton21.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLinkButton21() As Global.System.Web.UI.WebControls.LinkButton
        ' Builds the Global Contacts "Set Permissions" button. Unlike the Menu Access row buttons,
        ' it uses the stLink2 class and sets its caption through Text, not through a child
        ' literal.
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        ' The field is assigned first, so page code that handles LinkButton21 refers to the same
        ' instance that is added to the Miscellaneous view.
        Me.LinkButton21 = New Global.System.Web.UI.WebControls.LinkButton

        Me.LinkButton21.ApplyStyleSheetSkin(Me.Page)
        __ctrl = Me.LinkButton21
        __ctrl.ID = "LinkButton21"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        ' With CausesValidation False, clicking the button posts back without running any
        ' validators on the page.
        __ctrl.CausesValidation = False
        ' Registration happens only after ID, class, caption and validation are set.
        Me.__PageInspector_SetTraceData(New Object() {Me.LinkButton21, Nothing, 38404, 133, False})
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control152.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control152() As Global.System.Web.UI.LiteralControl
        ' Adds two line breaks below the button, then closes the fieldset and the div that
        ' control151 opened. It must be appended after LinkButton21 for the button to stay inside
        ' the fieldset.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                        </fieldset>" & vbCrLf & vbCrLf & "                    </div>" & vbCrLf & "                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38537, 129, True})

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlMiscellaneousPage.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlMiscellaneousPage() As Global.Telerik.Web.UI.RadPageView
        ' Assembles the Miscellaneous tab as a RadPageView with three children, in this order:
        ' control151, LinkButton21 and control152. Any new control for this tab has to go between
        ' the first and last of these, or it would render outside the fieldset that they open and
        ' close.
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        Me.MiscellaneousPage = New Global.Telerik.Web.UI.RadPageView

        ' As in the Menu Access builder, the skin is applied right after creation and before the
        ' ID, so the explicit settings that follow take precedence.
        Me.MiscellaneousPage.ApplyStyleSheetSkin(Me.Page)
        __ctrl = Me.MiscellaneousPage
        __ctrl.ID = "MiscellaneousPage"

        Dim href1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control151
        ' The view is cast to IParserAccessor once and reused, so the three children are added in
        ' exactly the order of the calls below.
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(href1)

        Dim lb1 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlLinkButton21
        __parser.AddParsedSubObject(lb1)

        Dim href2 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control152
        __parser.AddParsedSubObject(href2)

        ' The view is registered only after its three children are attached, just before it is
        ' returned.
        Me.__PageInspector_SetTraceData(New Object() {Me.MiscellaneousPage, Nothing, 37700, 988, False})
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control153.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control153() As Global.System.Web.UI.LiteralControl
        ' Emits HTML comments that mark the end of the Miscellaneous tab and the start of the
        ' Password List Options tab in the page source. They have no visible effect.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Miscellaneous Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Password List Options Tab -->" & vbCrLf & "                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38688, 136, True})

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control154.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control154() As Global.System.Web.UI.LiteralControl
        ' Opens the Password List Options content: a padded div, an introductory line, and a
        ' fieldset with the legend "Password List Features", followed by the instruction for
        ' creating Shared Password Lists in the root of Passwords Home. The div and fieldset are
        ' left open, so the buttons and literals that follow render inside them.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Here the line continuation splits the word "allowed" into "all" and "owed". The two
        ' parts are joined with no space, so adding a space at the join would break the word in
        ' the rendered text.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        <br />" & vbCrLf & "                         Please select which users have access to various Password List features below." & vbCrLf & "                        <br /><br />" & vbCrLf & "                        " & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & vbCrLf & "                            <legend class=""title"">Password List Features</legend>" & vbCrLf & "                        " & vbCrLf & "                            <strong>Use the 'Set Permissions' button below to specify which users are all" & _
            "owed to create Shared Password Lists in the root of Passwords Home:</strong>" & vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38889, 677, True})

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlCreateSharedPasswordListsInPasswordsHomeButton.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlCreateSharedPasswordListsInPasswordsHomeButton() As Global.System.Web.UI.WebControls.LinkButton
        ' Builds the button that sets permissions for creating Shared Password Lists in the root
        ' of Passwords Home. It is styled like LinkButton21 (stLink2 class, Text caption, no
        ' validation), and its ID equals its field name.
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        ' The field is assigned before configuration so that page code handling this button refers
        ' to the instance that is rendered.
        Me.CreateSharedPasswordListsInPasswordsHomeButton = New Global.System.Web.UI.WebControls.LinkButton

        Me.CreateSharedPasswordListsInPasswordsHomeButton.ApplyStyleSheetSkin(Me.Page)
        __ctrl = Me.CreateSharedPasswordListsInPasswordsHomeButton
        __ctrl.ID = "CreateSharedPasswordListsInPasswordsHomeButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {Me.CreateSharedPasswordListsInPasswordsHomeButton, Nothing, 39566, 167, False})
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control155.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control155() As Global.System.Web.UI.LiteralControl
        ' Adds three line breaks below the shared-list button and then the bold instruction for
        ' Private Password Lists. It is split over two source lines, with the join falling inside
        ' "specify" as "spe" and "cify", and leaves the fieldset open for the next button.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        " & vbCrLf & "                            <br /><br /><br />" & vbCrLf & vbCrLf & "                             <strong>Use the 'Set Permissions' button below to spe" & _
            "cify which users are allowed to create Private Password Lists in the root of Passwords Home:</strong>" & vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39733, 333, True})

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlCreatePrivatePasswordListsInPasswordsHomeButton.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlCreatePrivatePasswordListsInPasswordsHomeButton() As Global.System.Web.UI.WebControls.LinkButton
        ' Builds the matching button for Private Password Lists in Passwords Home. Apart from its
        ' field, ID and traced values, it is configured the same way as
        ' CreateSharedPasswordListsInPasswordsHomeButton.
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        Me.CreatePrivatePasswordListsInPasswordsHomeButton = New Global.System.Web.UI.WebControls.LinkButton

        Me.CreatePrivatePasswordListsInPasswordsHomeButton.ApplyStyleSheetSkin(Me.Page)
        __ctrl = Me.CreatePrivatePasswordListsInPasswordsHomeButton
        __ctrl.ID = "CreatePrivatePasswordListsInPasswordsHomeButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        ' As with the other buttons, CausesValidation is False, so this button posts back without
        ' triggering validators.
        __ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {Me.CreatePrivatePasswordListsInPasswordsHomeButton, Nothing, 40066, 168, False})
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control156.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control156() As Global.System.Web.UI.LiteralControl
        ' Adds spacing and the Drag-N-Drop instruction. The bracketed note that users still need
        ' the required permissions on the Password List is only displayed text; this literal
        ' enforces nothing. The two-line split falls inside "Navigation Tree" and is joined with
        ' no added space.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        " & vbCrLf & "                            <br /><br /><br />" & vbCrLf & vbCrLf & "                            <strong>Specify which users are allowed to Drag-N-Drop Password Lists around in the Navigation T" & _
            "ree:</strong>&nbsp;(this assumes they have the required permissions on the Password List)<br />" & vbCrLf & "                            <br />" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 40234, 363, True})

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlDragNDropButton.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDragNDropButton() As Global.System.Web.UI.WebControls.LinkButton
        ' Builds the Drag-N-Drop permissions button. It shares the stLink2 class and no-validation
        ' setting with the other buttons, but its caption is "Set Drag-N-Drop Permissions" rather
        ' than "Set Permissions".
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        Me.DragNDropButton = New Global.System.Web.UI.WebControls.LinkButton

        Me.DragNDropButton.ApplyStyleSheetSkin(Me.Page)
        __ctrl = Me.DragNDropButton
        __ctrl.ID = "DragNDropButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Drag-N-Drop Permissions"
        __ctrl.CausesValidation = False
        ' Registered once every property is set, like the other button builders in this file.
        Me.__PageInspector_SetTraceData(New Object() {Me.DragNDropButton, Nothing, 40597, 148, False})
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control157.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control157() As Global.System.Web.UI.LiteralControl
        ' Adds spacing and the instruction for the Add Password List Wizard, including the
        ' displayed note about User Account Policy. The string spans three source lines joined by
        ' "& _". The spaces at the start of the second and third pieces keep the words separate,
        ' so they must survive any edit.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br /><br /><br />" & vbCrLf & vbCrLf & "                            <strong>Specify which users are to use the Add Password List Wizard:</strong>&nbsp;(this" & _
            " is not applicable if a User Account Policy is forcing the use of Password List" & _
            " settings)<br />" & vbCrLf & "                            <br />" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 40745, 331, True})

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlWizardButton.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlWizardButton() As Global.System.Web.UI.WebControls.LinkButton
        ' Builds the Add Password List Wizard button, stored in WizardButton. It is configured
        ' like the other stLink2 buttons but captioned "Use Add Password List Wizard".
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        Me.WizardButton = New Global.System.Web.UI.WebControls.LinkButton

        Me.WizardButton.ApplyStyleSheetSkin(Me.Page)
        __ctrl = Me.WizardButton
        __ctrl.ID = "WizardButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Use Add Password List Wizard"
        ' CausesValidation False lets this button post back even if validators elsewhere on the
        ' page would fail.
        __ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {Me.WizardButton, Nothing, 41076, 146, False})
        ' Returns the alias __ctrl, which is the same instance already stored in WizardButton.
        Return __ctrl

    End Function

End Class
End Namespace
