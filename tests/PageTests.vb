' Runs ./start on a port of its own while the tests run.
Public Class Site
    Implements IDisposable
    Public Const Url = "http://127.0.0.1:8090/"
    ''' <summary>
    ''' The start script's path is relative to the test run's working directory, and PORT tells it
    ''' to serve on 8090.
    ''' </summary>
    ReadOnly Server As Process = Process.Start("env", "PORT=8090 ../../../../start")

    Public Sub New()
        ' Polls once a second, up to 300 tries, returning at the first success status; failed
        ' connections are swallowed, and if the site never answers the constructor still returns.
        For i = 1 To 300
            Try
                If New HttpClient().GetAsync(Url & "error/fieldlengtherror.aspx").Result.IsSuccessStatusCode Then Return
            Catch
            End Try
            Threading.Thread.Sleep(1000)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Passing True ends the whole process tree, not just env.
        Server.Kill(True)
    End Sub
End Class

Public Class PageTests
    Implements IClassFixture(Of Site)

    Private Shared Function OpenBrowser() As Task(Of IBrowser)
        Return Puppeteer.LaunchAsync(New LaunchOptions With {.ExecutablePath = "/usr/bin/chromium", .Args = {"--no-sandbox"}})
    End Function

    <Fact>
    Public Async Function NamesTheFieldAndItsLimitEncoded() As Task
        ' The query decodes to the field name "Tom & Jerry", so the page must HTML-encode it.
        Dim html = Await New HttpClient().GetStringAsync(Site.Url & "error/fieldlengtherror.aspx?fieldname=Tom%20%26%20Jerry&length=50")
        Assert.Contains("<strong>Tom &amp; Jerry</strong>", html)
        Assert.Contains("<strong>'50'</strong>", html)
    End Function

    <Fact>
    Public Async Function BackLinkReturnsToTheForm() As Task
        Using browser = Await OpenBrowser()
            Dim tab = Await browser.NewPageAsync()
            ' Visiting shell.html first leaves a page to return to.
            Await tab.GoToAsync(Site.Url & "shell.html")
            Await tab.GoToAsync(Site.Url & "error/fieldlengtherror.aspx?fieldname=Email&length=50")
            ' Waiting and clicking start together so a quick navigation is not missed.
            Await Task.WhenAll(tab.WaitForNavigationAsync(), tab.ClickAsync("#Button1"))
            Assert.Equal(Site.Url & "shell.html", tab.Url)
        End Using
    End Function

    <Fact>
    Public Async Function PageLoadHidesTheShellsLoadingPanel() As Task
        Using browser = Await OpenBrowser()
            Dim tab = Await browser.NewPageAsync()
            Await tab.GoToAsync(Site.Url & "shell.html?/error/fieldlengtherror.aspx?fieldname=Email&length=50")
            ' Fails by timeout unless the loading element becomes hidden.
            Await tab.WaitForFunctionAsync("() => document.getElementById('loading').hidden")
        End Using
    End Function
End Class
