<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each job started from the main window's menu, through the forms as the program joins them,
''' then the rules that the jobs rest on.
''' </summary>
Public Class FormsTests

    ''' <summary>
    ''' The folder Form1.ClearChartCache deletes, built the same way from the temp path. The
    ''' AppCache tests fill it or remove it first, so each one starts from a known total.
    ''' </summary>
    Private Shared ReadOnly Cache As String = Path.Combine(Path.GetTempPath(), "Doom Writer Cache")
    ''' <summary>
    ''' Custom Charts lists and imports into this folder beside the test assembly.
    ''' Ui.ShowErrorReport deletes it to make Custom Charts fail.
    ''' </summary>
    Private Shared ReadOnly Charts As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Charts")

    ''' <summary>Makes the folder anew with files of the given names and sizes; sizes are sparse.</summary>
    Private Shared Sub MakeFiles(ByVal Folder As String, ParamArray Files() As Tuple(Of String, Long))
        ' The old folder is deleted first, so files left by an earlier test never add to the
        ' totals a test asserts.
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
        Directory.CreateDirectory(Folder)
        For Each File In Files
            ' A name may hold a subfolder, such as "Chart1/a.png", so its folder is made before
            ' the file.
            Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(Folder, File.Item1)))
            Using Stream As New FileStream(Path.Combine(Folder, File.Item1), FileMode.Create)
                ' SetLength extends the empty file without writing data, so the 3 GB and 1 TB
                ' cases stay quick where the file system keeps sparse files.
                Stream.SetLength(File.Item2)
            End Using
        Next
    End Sub

    ''' <summary>
    ''' Pairs a name with a size for MakeFiles, so the calls read as F("a.png", 1000).
    ''' </summary>
    Private Shared Function F(ByVal Name As String, ByVal Size As Long) As Tuple(Of String, Long)
        Return Tuple.Create(Name, Size)
    End Function

    <Fact>
    Public Sub ColorCodesShowsTheListAndOkCloses()
        Ui.Run(Sub()
                   Ui.ClickMenu(Forms.Form1.ColorCodesToolStripMenuItem)
                   Assert.True(Ui.IsOpen("Colors"))
                   Assert.Contains("A - Brick", Forms.Colors.Label1.Text)
                   Assert.Contains("V - Cyan", Forms.Colors.Label1.Text)
                   Forms.Colors.Button1.PerformClick()
                   Assert.False(Ui.IsOpen("Colors"))
               End Sub)
    End Sub

    ''' <summary>
    ''' The counted files total 1000 + 1560 = 2560 bytes, or 2.5 KB, and the label shows "2 KB", so
    ''' AppCache drops the fraction. Counting loose.png as well would give 7560 bytes, shown as "7
    ''' KB".
    ''' </summary>
    <Fact>
    Public Sub ClearChartCacheShowsTheTotalAndYesDeletesTheFolderAndRestarts()
        ' The file lying directly in the cache folder is not counted.
        MakeFiles(Cache, F("Chart1/a.png", 1000), F("Chart2/b.png", 1560), F("loose.png", 5000))
        Ui.Run(Sub()
                   Ui.ClickMenu(Forms.Form1.ClearChartCacheToolStripMenuItem)
                   Assert.Equal("Current application chart cache:" & Environment.NewLine & "2 KB", Forms.AppCache.Label1.Text)
                   ' Answers are queued before the click that shows the box, because the poll
                   ' timer presses the button while Button1's handler waits. "No" leaves both the
                   ' folder and the form in place.
                   Ui.Answer("No")
                   Forms.AppCache.Button1.PerformClick()
                   Assert.True(Directory.Exists(Cache))
                   Assert.True(Ui.IsOpen("AppCache"))
                   Ui.Answer("Yes")
                   ' Application.Restart refuses to start a test run again; reaching it is the restart.
                   Dim Restart = Assert.Throws(Of NotSupportedException)(Sub() Forms.AppCache.Button1.PerformClick())
                   Assert.Contains("Restart", Restart.Message)
                   ' The folder is already gone when Restart throws, so ClearChartCache deleted it
                   ' first.
                   Assert.False(Directory.Exists(Cache))
                   ' Messages holds only answered boxes: index 0 is the box answered "No", and
                   ' index 1 is the one answered "Yes".
                   Assert.Contains("needs to be restarted", Ui.Messages(1))
               End Sub)
    End Sub

    <Fact>
    Public Sub ClearChartCacheWithNoCacheFolderShowsZeroAndDisablesTheButton()
        ' With no folder, AppCache shows 0 B and disables Button1, since there is nothing to
        ' clear.
        If Directory.Exists(Cache) Then Directory.Delete(Cache, True)
        Ui.Run(Sub()
                   Ui.ClickMenu(Forms.Form1.ClearChartCacheToolStripMenuItem)
                   Assert.EndsWith(Environment.NewLine & "0 B", Forms.AppCache.Label1.Text)
                   Assert.False(Forms.AppCache.Button1.Enabled)
               End Sub)
    End Sub

    ''' <summary>
    ''' 1023 bytes stays in bytes, one short of 1024. 3 × 1048576 bytes and 3 × 1073741824 bytes
    ''' show as whole MB and GB.
    ''' </summary>
    <Theory>
    <InlineData(1023L, "1023 B")>
    <InlineData(3L * 1048576, "3 MB")>
    <InlineData(3L * 1073741824, "3 GB")>
    Public Sub ClearChartCacheShowsTheLargestUnitReached(ByVal Size As Long, ByVal Shown As String)
        MakeFiles(Cache, F("Chart/a.png", Size))
        Ui.Run(Sub()
                   Forms.AppCache.Show()
                   Assert.EndsWith(Environment.NewLine & Shown, Forms.AppCache.Label1.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' Custom Charts opens only through Options' Button1, as the program joins them.
    ''' </summary>
    Private Shared Sub OpenCustomCharts()
        Ui.ClickMenu(Forms.Form1.OptionsToolStripMenuItem)
        Forms.Options.Button1.PerformClick()
        Assert.True(Ui.IsOpen("CustomCharts"))
    End Sub

    <Fact>
    Public Sub CustomChartsListsSelectsImportsAndDeletesCharts()
        ' Only the two chart files count, whatever their case: 400 + 300 = 700 B. The 9000-byte
        ' notes.txt is left out, and the list is ordered by name.
        MakeFiles(Charts, F("b.dwriter", 400), F("a.DWRITER", 300), F("notes.txt", 9000))
        Dim Outside As String = Path.Combine(Path.GetTempPath(), "DoomWriterImport")
        MakeFiles(Outside, F("c.dwriter", 100), F("c.txt", 100))
        Ui.Run(Sub()
                   OpenCustomCharts()
                   Dim Dialog = Forms.CustomCharts
                   Assert.Equal({"a.DWRITER", "b.dwriter"}, Dialog.ListBox1.Items.Cast(Of String))
                   Assert.Equal("Total size:" & Environment.NewLine & "700 B", Dialog.Label1.Text)

                   ' Import: a chart is copied in while ImportingChart shows; another extension is refused.
                   Ui.Choose(Dialog.OpenFileDialog1, Path.Combine(Outside, "c.txt"))
                   Ui.Answer("OK")
                   Dialog.Button2.PerformClick()
                   ' Single holds because the refused file is the only box answered so far.
                   Assert.Equal("The selected file was not in a chart format.", Ui.Messages.Single())
                   Ui.Choose(Dialog.OpenFileDialog1, Path.Combine(Outside, "c.dwriter"))
                   Dialog.Button2.PerformClick()
                   ' The copy finishes later, so the test pumps messages until the list holds
                   ' three charts. The dialog is enabled again and ImportingChart is closed once
                   ' the copy is done.
                   Ui.WaitFor(Function() Dialog.ListBox1.Items.Count = 3)
                   Assert.True(Dialog.Enabled)
                   Assert.False(Ui.IsOpen("ImportingChart"))
                   Assert.Equal({"a.DWRITER", "b.dwriter", "c.dwriter"}, Dialog.ListBox1.Items.Cast(Of String))
                   Assert.Equal(100, New FileInfo(Path.Combine(Charts, "c.dwriter")).Length)
                   ' A chart that already sits in Charts stays there.
                   Ui.Choose(Dialog.OpenFileDialog1, Path.Combine(Charts, "b.dwriter"))
                   Dialog.Button2.PerformClick()
                   ' The count does not change for a chart already in Charts, so the test waits
                   ' for ImportingChart to close instead.
                   Ui.WaitFor(Function() Not Ui.IsOpen("ImportingChart"))
                   ' The length is still 400, so the chart was not overwritten.
                   Assert.Equal(400, New FileInfo(Path.Combine(Charts, "b.dwriter")).Length)

                   ' Delete asks first.
                   Dialog.ListBox1.SelectedIndex = 0
                   Ui.Answer("Yes")
                   Dialog.Button4.PerformClick()
                   Assert.False(File.Exists(Path.Combine(Charts, "a.DWRITER")))
                   Assert.Equal({"b.dwriter", "c.dwriter"}, Dialog.ListBox1.Items.Cast(Of String))

                   ' Select with nothing chosen does nothing; with a chart, fills Options' current cell.
                   Dialog.ListBox1.SelectedIndex = -1
                   ' With nothing selected, Button1 leaves the dialog open.
                   Dialog.Button1.PerformClick()
                   Assert.True(Ui.IsOpen("CustomCharts"))
                   ' After the deletion, index 1 is c.dwriter.
                   Dialog.ListBox1.SelectedIndex = 1
                   Dialog.Button1.PerformClick()
                   Assert.False(Ui.IsOpen("CustomCharts"))
                   Assert.Equal("c.dwriter", Forms.Options.DataGridView1.CurrentCell.Value)

                   ' Select closed the dialog, so it is opened again. Button3 then closes it
                   ' without choosing.
                   OpenCustomCharts()
                   Forms.CustomCharts.Button3.PerformClick()
                   Assert.False(Ui.IsOpen("CustomCharts"))
               End Sub)
    End Sub

    ''' <summary>
    ''' Unlike AppCache, the fraction stays: 1536 / 1024 = 1.5 KB, 1310720 bytes = 1.25 MB, and
    ''' 1024⁴ bytes = 1 TB.
    ''' </summary>
    <Theory>
    <InlineData(1536L, "1.5 KB")>
    <InlineData(5L * 1048576 / 4, "1.25 MB")>
    <InlineData(3L * 1073741824, "3 GB")>
    <InlineData(1099511627776L, "1 TB")>
    Public Sub CustomChartsShowsTheTotalInTheUnitBelow1024(ByVal Size As Long, ByVal Shown As String)
        MakeFiles(Charts, F("a.dwriter", Size))
        Ui.Run(Sub()
                   Forms.CustomCharts.Show()
                   Assert.Equal("Total size:" & Environment.NewLine & Shown, Forms.CustomCharts.Label1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AnUnhandledErrorShowsTheErrorReport()
        Ui.Run(Sub()
                   ' The missing Charts folder makes Custom Charts throw
                   ' DirectoryNotFoundException, which the application's handler writes into
                   ' RichTextBox1.
                   Ui.ShowErrorReport()
                   Dim Report = Forms.ErrorReport
                   Assert.Contains("DirectoryNotFoundException", Report.RichTextBox1.Text)
                   ' Button2 closes the report without sending it.
                   Report.Button2.PerformClick()
                   Assert.False(Ui.IsOpen("ErrorReport"))
               End Sub)
    End Sub

    <Fact>
    Public Sub SuggestionsAsksBeforeDroppingAnUnsentTextUnlessForced()
        Ui.Run(Sub()
                   Forms.Suggestions.Show()
                   Forms.Suggestions.TextBox1.Text = "a suggestion"
                   ' "No" cancels the close, so the form stays open with its text.
                   Ui.Answer("No")
                   Forms.Suggestions.Close()
                   Assert.True(Ui.IsOpen("Suggestions"))
                   Assert.Contains("has not been sent", Ui.Messages.Single())
                   ' ForceClose skips the question, so no second box is answered and Messages
                   ' keeps one entry.
                   Forms.Suggestions.ForceClose = True
                   Forms.Suggestions.Close()
                   Assert.False(Ui.IsOpen("Suggestions"))
                   Assert.Single(Ui.Messages)
               End Sub)
    End Sub
End Class
