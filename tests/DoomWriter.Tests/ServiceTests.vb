''' <summary>
''' The bugs/suggestions service, from the main window and from an error report, with the site's
''' stand-in started here and Mono's browser engine stand-in loaded by the WebBrowser control.
''' </summary>
Public Class ServiceTests
    Implements IClassFixture(Of Site)

    ''' <summary>Runs the site's stand-in on a free port and points the program's web requests at it.</summary>
    Public Class Site
        Implements IDisposable

        ''' <summary>
        ''' The site serves DWBugAllowance.html from this folder and appends to Reports.txt in it.
        ''' Every test shares the folder through the class fixture.
        ''' </summary>
        Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "DoomWriterSite")
        Private ReadOnly Server As Process

        ''' <summary>
        ''' xUnit makes this fixture once for the whole class and disposes of it after the last
        ''' test.
        ''' </summary>
        Public Sub New()
            Directory.CreateDirectory(Folder)
            ' Port 0 lets the system pick a free port. The listener is stopped so the site process
            ' can bind that port.
            Dim Free As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
            Free.Start()
            Dim Port As Integer = CType(Free.LocalEndpoint, Net.IPEndPoint).Port
            Free.Stop()
            ' UseShellExecute must be False to redirect standard output. The folder is quoted
            ' because the temp path can contain spaces.
            Server = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "StatusSite.exe") & """ """ & Folder & """ " & Port) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            ' The site prints one line after its listener starts, so reading that line waits until
            ' requests can be answered.
            Server.StandardOutput.ReadLine()
            ' As http_proxy and MONO_BROWSER_ENGINE do where the README starts the program.
            Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:" & Port)
            ' Setting MONO_BROWSER_ENGINE to webkit makes the WebBrowser control load the
            ' Mono.WebKit engine, which fetches pages through the proxy set above.
            Environment.SetEnvironmentVariable("MONO_BROWSER_ENGINE", "webkit")
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ' The site loops without end, so it is killed.
            Server.Kill()
        End Sub
    End Class

    Private ReadOnly Folder As String

    ''' <summary>
    ''' xUnit makes a new test instance for each test, so Reports.txt is cleared before each one.
    ''' </summary>
    Public Sub New(ByVal Site As Site)
        Folder = Site.Folder
        File.Delete(Path.Combine(Folder, "Reports.txt"))
    End Sub

    Private Sub PageSays(ByVal Text As String)
        ' The word in the page decides what CheckStatus does: Allow, Disallow or anything else.
        File.WriteAllText(Path.Combine(Folder, "DWBugAllowance.html"), "<html><body><p>Bugs and suggestions: " & Text & "</p></body></html>")
    End Sub

    Private ReadOnly Property Reports As String
        Get
            Dim Kept As String = Path.Combine(Folder, "Reports.txt")
            ' Empty when no report has been posted.
            Return If(File.Exists(Kept), File.ReadAllText(Kept), "")
        End Get
    End Property

    Private Shared Sub OpenBugsSuggestions()
        Ui.ClickMenu(Forms.Form1.BugsSuggestionsToolStripMenuItem)
    End Sub

    ''' <summary>
    ''' Allow closes CheckStatus and opens Suggestions. Send posts through Form1.SendErrorReport,
    ''' and the form closes once the report is accepted.
    ''' </summary>
    <Fact>
    Public Sub WithAllowSuggestionsOpensAndSendsTheText()
        PageSays("Allow")
        Ui.Run(Sub()
                   OpenBugsSuggestions()
                   Ui.WaitFor(Function() Ui.IsOpen("Suggestions"))
                   Assert.False(Ui.IsOpen("CheckStatus"))
                   Forms.Suggestions.TextBox1.Text = "Charts could be sorted by size."
                   Ui.Answer("OK")
                   Forms.Suggestions.Button1.PerformClick()
                   Assert.Contains("has been sent", Ui.Messages.Single())
                   Assert.Contains("Charts could be sorted by size.", Reports)
                   Assert.False(Ui.IsOpen("Suggestions"))
               End Sub)
    End Sub

    <Fact>
    Public Sub WithDisallowTheWarningShowsAndCheckStatusCloses()
        PageSays("Disallow")
        Ui.Run(Sub()
                   ' "OK" is queued first because the warning appears only after the page arrives
                   ' asynchronously.
                   Ui.Answer("OK")
                   OpenBugsSuggestions()
                   Ui.WaitFor(Function() Ui.Messages.Count = 1)
                   Assert.Contains("the bugs and suggestions service has been disabled", Ui.Messages.Single())
                   Ui.WaitFor(Function() Not Ui.IsOpen("CheckStatus"))
                   Assert.False(Ui.IsOpen("Suggestions"))
               End Sub)
    End Sub

    <Fact>
    Public Sub WithNeitherWordCheckStatusTimesOutOnceAfter25SecondsAndCloses()
        PageSays("maintenance")
        Ui.Run(Sub()
                   OpenBugsSuggestions()
                   Dim Check = Forms.CheckStatus
                   Ui.WaitFor(Function() Check.WebBrowser1.ReadyState = WebBrowserReadyState.Complete)
                   ' Lets the handlers waiting on the finished page run before the form is
                   ' checked.
                   Application.DoEvents()
                   Assert.True(Ui.IsOpen("CheckStatus"))
                   Assert.Equal(25000, Check.Timer1.Interval)
                   ' The same timer, run faster: one message, then the check ends.
                   Check.Timer1.Interval = 100
                   Ui.Answer("OK")
                   Ui.WaitFor(Function() Not Ui.IsOpen("CheckStatus"))
                   Assert.Equal("Connection timeout", Ui.Messages.Single())
               End Sub)
    End Sub

    <Fact>
    Public Sub SendErrorReportSendsTheErrorWhenTheServiceAllows()
        PageSays("Allow")
        Ui.Run(Sub()
                   Ui.ShowErrorReport()
                   Ui.Answer("OK")
                   Forms.ErrorReport.Button1.PerformClick()
                   Ui.WaitFor(Function() Ui.Messages.Count = 1)
                   Assert.Contains("has been sent", Ui.Messages.Single())
                   ' The report posts the exception text that the error report dialog shows, and
                   ' it never opens Suggestions.
                   Assert.Contains("DirectoryNotFoundException", Reports)
                   Assert.False(Ui.IsOpen("Suggestions"))
               End Sub)
    End Sub
End Class
