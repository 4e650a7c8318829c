' What a browser does with the page: loads it, and posts its form back as __doPostBack does.
Public Class Browser
    ''' <summary>
    ''' Reads the page address from FEATURE_ACCESS_URL when that variable is set, and otherwise uses
    ''' the local default; PageTests also resolves other site paths against this address.
    ''' </summary>
    Public Shared ReadOnly Url As String = If(Environment.GetEnvironmentVariable("FEATURE_ACCESS_URL"), "http://127.0.0.1:8080/admin/featureaccess/Default.aspx")
    Private ReadOnly client As New HttpClient()

    Public Property Html As String

    Public Sub New()
        ' The page is fetched once, when the browser is created, and Answer asserts a 200
        ' response, so a failed load fails the test right here.
        Html = Answer(client.GetAsync(Url).Result)
    End Sub

    ' The form's fields as a browser would send them: hidden and text inputs, and the checked radio buttons.
    Public Function Fields() As Dictionary(Of String, String)
        Dim form As New Dictionary(Of String, String)
        For Each input As Match In Regex.Matches(Html, "<input [^>]*>")
            ' A missing attribute gives an empty string, because the group of a failed match is
            ' empty.
            Dim attribute = Function(name As String) Regex.Match(input.Value, $" {name}=""([^""]*)""").Groups(1).Value
            Dim kind = attribute("type")
            ' Unchecked radios are skipped, so each radio group sends only its checked value. A
            ' later input with the same name overwrites an earlier one.
            If kind = "hidden" OrElse kind = "text" OrElse (kind = "radio" AndAlso input.Value.Contains("checked=")) Then
                ' Values are HTML-decoded because the page renders them encoded, for example &amp;
                ' becomes &.
                form(attribute("name")) = Net.WebUtility.HtmlDecode(attribute("value"))
            End If
        Next
        Return form
    End Function

    Public Sub PostBack(target As String, Optional argument As String = "", Optional changes As Dictionary(Of String, String) = Nothing)
        ' Posting every current field carries the hidden state fields back, so the server can
        ' restore the page before it handles the event. Any changes are applied last, so they win
        ' over the rendered values.
        Dim form = Fields()
        form("__EVENTTARGET") = target
        form("__EVENTARGUMENT") = argument
        For Each change In If(changes, New Dictionary(Of String, String))
            form(change.Key) = change.Value
        Next
        Html = Answer(client.PostAsync(Url, New FormUrlEncodedContent(form)).Result)
    End Sub

    Public Sub ClickTab(index As Integer)
        ' The tab index is the event argument, which the tab strip parses as its new
        ' SelectedIndex.
        PostBack("RadTabStrip1", index.ToString())
    End Sub

    Public ReadOnly Property Tabs As String()
        Get
            Return Regex.Matches(Html, "<li[^>]*><a [^>]*>([^<]*)</a></li>").Select(Function(m) m.Groups(1).Value).ToArray()
        End Get
    End Property

    Public ReadOnly Property SelectedTab As String
        Get
            ' Gives an empty string when no tab carries the rtsSelected class.
            Return Regex.Match(Html, "<li class=""rtsSelected""><a [^>]*>([^<]*)</a></li>").Groups(1).Value
        End Get
    End Property

    Public Function Shows(id As String) As Boolean
        ' Counts as shown only if some element in the current HTML carries exactly that id; the
        ' leading space stops a match inside another attribute's name.
        Return Html.Contains($" id=""{id}""")
    End Function

    Private Shared Function Answer(response As HttpResponseMessage) As String
        Assert.Equal(Net.HttpStatusCode.OK, response.StatusCode)
        Return response.Content.ReadAsStringAsync().Result
    End Function
End Class
