''' <summary>
''' The main window. Its menu opens the program's screens.
''' </summary>
Public Class Form1

    Private Sub OptionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OptionsToolStripMenuItem.Click
        Options.Show()
    End Sub

    Private Sub ColorCodesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ColorCodesToolStripMenuItem.Click
        Colors.Show()
    End Sub

    Private Sub ClearChartCacheToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearChartCacheToolStripMenuItem.Click
        AppCache.Show()
    End Sub

    Private Sub BugsSuggestionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BugsSuggestionsToolStripMenuItem.Click
        CheckStatus.Show()
    End Sub

    ''' <summary>
    ''' Deletes the chart cache folder that AppCache measures, with all it holds, and restarts the
    ''' program.
    ''' </summary>
    Public Sub ClearChartCache()
        Dim Path As String = System.IO.Path.GetTempPath + "\Doom Writer Cache\"
        If My.Computer.FileSystem.DirectoryExists(Path) Then
            My.Computer.FileSystem.DeleteDirectory(Path, FileIO.DeleteDirectoryOption.DeleteAllContents)
        End If
        Application.Restart()
    End Sub

    ''' <summary>
    ''' Posts the report text to the bugs service and tells the user whether it was sent.
    ''' </summary>
    Public Function SendErrorReport(ByVal Report As String) As Boolean
        Try
            Using Sender As New System.Net.WebClient
                Sender.UploadString("http://www.status-site.example/DWBugReport.html", Report)
            End Using
            MessageBox.Show("Your report has been sent. Thank you!", "Doom Writer", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return True
        Catch ex As System.Net.WebException
            MessageBox.Show("Your report could not be sent:" + Environment.NewLine + ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

End Class
