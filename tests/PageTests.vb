' Starts the site with the README's start command, and stops its whole process tree at the end.
Public Class Site
    Implements IDisposable

    Public ReadOnly Client As New HttpClient With {.BaseAddress = New Uri("http://127.0.0.1:8080/Default.aspx")}
    ''' <summary>
    ''' The start script lies four directories above the test output folder.
    ''' </summary>
    Private ReadOnly Server As Process = Process.Start(Path.Combine(AppContext.BaseDirectory, "../../../../start"))

    Public Sub New()
        ' Polls once a second, at most 120 times; if the site never answers, the loop just ends
        ' and the tests fail on their own requests.
        For i = 1 To 120
            Try
                Client.GetStringAsync("").Wait()
                Return
            Catch
                Thread.Sleep(1000)
            End Try
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' True kills the whole process tree, so the server the script started stops too.
        Server.Kill(True)
    End Sub

End Class

Public Class PageTests
    Implements IClassFixture(Of Site)

    Private ReadOnly Client As HttpClient

    Public Sub New(ByVal site As Site)
        Client = site.Client
    End Sub

    ' Posts the page back as btnCancel does, with the check boxes of the given rows ticked.
    Private Function Cancel(ByVal ParamArray rows() As Integer) As String
        Dim page = Client.GetStringAsync("").Result
        ' Collects hidden fields such as __VIEWSTATE so the postback carries the page state back;
        ' the pattern needs name, id and value in that order.
        Dim form = Regex.Matches(page, "name=""(__\w+)"" id=""\w+"" value=""([^""]*)""").ToDictionary(Function(m) m.Groups(1).Value, Function(m) m.Groups(2).Value)
        form("__EVENTTARGET") = "btnCancel"
        ' Boxes are indexed in page order, so Cancel(0, 2) ticks the first and third rows;
        ' unticked boxes are left out, as a browser does.
        Dim boxes = Regex.Matches(page, "name=""(RadGrid1\$\w+\$\w+)""")
        For Each row In rows
            form(boxes(row).Groups(1).Value) = "on"
        Next
        Return Client.PostAsync("", New FormUrlEncodedContent(form)).Result.Content.ReadAsStringAsync().Result
    End Function

    <Fact>
    Public Sub GridListsTheRowsWithACheckBoxEach()
        Dim page = Client.GetStringAsync("").Result
        Assert.Equal(5, Regex.Matches(page, "type=""checkbox""").Count)
        Assert.Contains("<td>Pepper</td>", page)
    End Sub

    <Fact>
    Public Sub ButtonShowsTheHiddenPopupWithoutPostback()
        Dim page = Client.GetStringAsync("").Result
        Assert.Contains("id=""Panel1"" style=""display:none;""", page)
        ' The apostrophes in the stub's onclick script come out HTML-encoded as &#39;.
        Assert.Contains("style.display=&#39;block&#39;;return false;", page)
    End Sub

    <Fact>
    Public Sub CancelWritesTheSelectedCount()
        Assert.Contains("Selected items count: 2", Cancel(0, 2))
    End Sub

    <Fact>
    Public Sub CancelWithNoRowSelectedWritesNoCount()
        Assert.DoesNotContain("Selected items count", Cancel())
    End Sub

End Class
