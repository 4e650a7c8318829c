''' <summary>
''' Drives the feature access page through Browser, checking the rendered HTML after it loads or
''' posts back. Each test starts from a fresh load. AssertShowsViewAlone ties the three arrays
''' together by index: the selected tab's name must match, and only that tab's marker control may
''' appear. The host test bypasses Browser and checks raw HTTP status codes for site files.
''' </summary>
Public Class PageTests
    Private Shared ReadOnly TabNames As String() = {"API", "Folder Options", "Hosts", "Menu Access", "Miscellaneous",
        "Password List Options", "Password Reset Options", "Remote Sessions", "Restricted Features"}
    ' A control that stands in one view alone, for each tab.
    Private Shared ReadOnly ViewMarks As String() = {"APIPermissionsButton", "CreateFoldersInPasswordsHomeButton", "HostsTabPermissionsButton",
        "DisableMenusWithNoAccess", "LinkButton21", "AdditionalApproversButton", "EnablePasswordResetButton", "RemoteSessioCredLinkButton", "UnlockButton"}
    Private Shared ReadOnly APIButtons As String() = {"APIPermissionsButton", "WinAPIPermissionsButton", "ChangeAPIKeyButton",
        "ChangeAPISettingsButton", "ChangeAPIIPRangesButton"}

    ''' <summary>
    ''' For index 3, the selected tab must be "Menu Access". DisableMenusWithNoAccess must be shown,
    ''' and each of the other eight markers must be absent.
    ''' </summary>
    Private Shared Sub AssertShowsViewAlone(page As Browser, index As Integer)
        Assert.Equal(TabNames(index), page.SelectedTab)
        For i = 0 To ViewMarks.Length - 1
            Assert.Equal(i = index, page.Shows(ViewMarks(i)))
        Next
    End Sub

    <Fact>
    Public Sub OpensOnTheAPITabUnderTheHeader()
        Dim page As New Browser()

        Assert.Matches("<div class=""title""><img id=""Image2"" [^>]*/>&nbsp;Feature Access</div>", page.Html)
        Assert.Equal(TabNames, page.Tabs)
        AssertShowsViewAlone(page, 0)
        Assert.All(APIButtons, Sub(id) Assert.True(page.Shows(id), id))
    End Sub

    <Fact>
    Public Sub HostLeavesTheSiteFilesToASPNETWhichRefusesThem()
        Dim client As New HttpClient()

        For Each path In {"/web.config", "/admin/featureaccess/Default.aspx.vb"}
            ' Both the config file and the code-behind must be refused with Forbidden.
            Assert.Equal(Net.HttpStatusCode.Forbidden, client.GetAsync(New Uri(New Uri(Browser.Url), path)).Result.StatusCode)
        Next
        ' The image must still be served, so the refusals above are not a blanket block on the
        ' site.
        Assert.Equal(Net.HttpStatusCode.OK, client.GetAsync(New Uri(New Uri(Browser.Url), "/images/red-info-16.png")).Result.StatusCode)
    End Sub

    <Fact>
    Public Sub EachTabShowsItsOwnView()
        Dim page As New Browser()

        ' Tab 0 comes last, so every click changes the tab and the walk ends back on the API view,
        ' whose buttons are then checked again.
        For Each index In {1, 2, 3, 4, 5, 6, 7, 8, 0}
            page.ClickTab(index)
            AssertShowsViewAlone(page, index)
        Next
        Assert.All(APIButtons, Sub(id) Assert.True(page.Shows(id), id))
    End Sub

    <Fact>
    Public Sub RadioPostBackKeepsTheTabAndTheChoice()
        Dim page As New Browser()
        page.ClickTab(3)

        ' The change sets the radio group's field to True, so the server sees the first option
        ' chosen while the post targets that option.
        page.PostBack("DisableMenusWithNoAccess_0", changes:=New Dictionary(Of String, String) From {{"DisableMenusWithNoAccess", "True"}})

        AssertShowsViewAlone(page, 3)
        Assert.Matches("id=""DisableMenusWithNoAccess_0"" [^>]*value=""True"" checked=""checked""", page.Html)
        Assert.DoesNotMatch("id=""DisableMenusWithNoAccess_1"" [^>]*checked=", page.Html)
    End Sub

    <Fact>
    Public Sub LinkButtonPostBackKeepsTheTabAndUnlocksNothing()
        Dim page As New Browser()
        page.ClickTab(8)

        ' Posts UnlockButton with a made-up code. The typed code must survive the round trip, and
        ' features 1 to 5 must all stay disabled: each table keeps the aspNetDisabled class, and
        ' exactly two inputs named FeatureN carry disabled.
        page.PostBack("UnlockButton", changes:=New Dictionary(Of String, String) From {{"UnlockCode", "not-a-code"}})

        AssertShowsViewAlone(page, 8)
        Assert.Contains("value=""not-a-code""", page.Html)
        For feature = 1 To 5
            Assert.Matches($"<table id=""Feature{feature}"" class=""aspNetDisabled"">", page.Html)
            Assert.Equal(2, Regex.Matches(page.Html, $"name=""Feature{feature}"" disabled=""disabled""").Count)
        Next
    End Sub
End Class
