' Lists the .dwriter chart files in the Charts folder beside the executable, shows their combined
' size, and lets the user pick, import or delete a chart. RefreshList rebuilds CheckList and
' ListBox1 together so that their indexes match. Picking a chart writes its file name into the
' current cell of the Options grid and closes the form. An import copies the chosen file
' asynchronously to a .part file, and CopyCompleted then moves it into place and refreshes the
' list.
Imports System.IO
Public Class CustomCharts
    ''' <summary>
    ''' Sorted file names of the listed charts, kept in the same order as ListBox1 so that a list
    ''' box index finds the matching name here.
    ''' </summary>
    Dim CheckList As New List(Of String)
    'filters custom charts

    Private Sub CustomCharts_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Both lists are emptied on close, and Load fills them again on the next open.
        CheckList.Clear()
        ListBox1.Items.Clear()
    End Sub

    Private Sub CustomCharts_Load(sender As Object, e As EventArgs) Handles Me.Load
        RefreshList()
    End Sub

    Private Sub RefreshList()
        CheckList.Clear()
        ListBox1.Items.Clear()

        Dim Charts As String = System.IO.Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory, "Charts\")
        Dim TotalSize As Long = 0

        ' Only files with a .dwriter extension, compared case-insensitively, are listed and
        ' counted, so the .part copies of imports in progress are left out.
        For Each File As String In My.Computer.FileSystem.GetFiles(Charts)
            If Path.GetExtension(File).ToLower = ".dwriter" Then
                TotalSize += My.Computer.FileSystem.GetFileInfo(File).Length
                CheckList.Add(Path.GetFileName(File)) 'add to checklist
            End If
        Next

        CheckList.Sort()
        For i = 0 To CheckList.Count - 1
            ListBox1.Items.Add(CheckList.Item(i)) 'add to form
        Next

        ' The label uses the largest unit the total reaches and rounds to two places; for example,
        ' 1536 bytes falls in the second branch and shows 1.5 KB.
        If TotalSize < 1024 Then
            Label1.Text = "Total size:" & Environment.NewLine & TotalSize & " B"
        ElseIf TotalSize >= 1024 And TotalSize < (1024 ^ 2) Then
            Label1.Text = "Total size:" & Environment.NewLine & Math.Round(TotalSize / 1024, 2) & " KB"
        ElseIf TotalSize >= (1024 ^ 2) And TotalSize < (1024 ^ 3) Then
            Label1.Text = "Total size:" & Environment.NewLine & Math.Round(TotalSize / (1024 ^ 2), 2) & " MB"
        ElseIf TotalSize >= (1024 ^ 3) And TotalSize < (1024 ^ 4) Then
            Label1.Text = "Total size:" & Environment.NewLine & Math.Round(TotalSize / (1024 ^ 3), 2) & " GB"
        ElseIf TotalSize >= (1024 ^ 4) Then
            Label1.Text = "Total size:" & Environment.NewLine & Math.Round(TotalSize / (1024 ^ 4), 2) & " TB"
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' With no selection SelectedIndex is -1, so the lookup throws and the catch leaves the
            ' form open without changing the cell.
            Options.DataGridView1.CurrentCell.Value = CheckList.Item(ListBox1.SelectedIndex)
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub OpenFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        If Path.GetExtension(OpenFileDialog1.FileName).ToLower = ".dwriter" Then

            Dim ChartFile As String = System.IO.Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory, "Charts\" & Path.GetFileName(OpenFileDialog1.FileName))
            ' The chart is copied beside the old one first; CopyCompleted replaces the old one once the copy has succeeded.
            Dim CopyFileB As New System.Net.WebClient
            ' The target path is also passed as the user state, and CopyCompleted reads it back to
            ' find where the finished copy goes.
            CopyFileB.DownloadFileAsync(New Uri(OpenFileDialog1.FileName), ChartFile & ".part", ChartFile)
            AddHandler CopyFileB.DownloadFileCompleted, AddressOf CopyCompleted
            AddHandler CopyFileB.DownloadProgressChanged, AddressOf CopyProgressChanged
            ImportingChart.Show()
            ' The form stays disabled until CopyCompleted enables it again, so no other pick or
            ' import can start in the meantime.
            Me.Enabled = False
        Else
            MessageBox.Show("The selected file was not in a chart format.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
    Private Sub CopyProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs)
        ImportingChart.Label1.Text = "Importing chart... " & e.ProgressPercentage & "%"
    End Sub

    Private Sub CopyCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
        CType(sender, System.Net.WebClient).Dispose()
        ImportingChart.Close()
        Me.Enabled = True
        Dim ChartFile As String = e.UserState
        ' A copy replaces an existing chart of the same name only when it finished without error.
        If e.Error Is Nothing Then
            If My.Computer.FileSystem.FileExists(ChartFile) Then
                My.Computer.FileSystem.DeleteFile(ChartFile)
            End If
            My.Computer.FileSystem.MoveFile(ChartFile & ".part", ChartFile)
        Else
            MessageBox.Show("An error occured while trying to import the selected chart.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        ' The list is rebuilt on both paths, so the names and the size match the folder again.
        RefreshList()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim result As DialogResult = MessageBox.Show("Deleting the selected chart from the list will also permanently delete the chart file from the \Charts\ folder!" & Environment.NewLine & "Do you wish to continue?", "Doom Writer", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If result = DialogResult.Yes Then
            Try
                Dim Charts As String = System.IO.Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory, "Charts\")

                Dim SelectedItemIndex As Integer = ListBox1.SelectedIndex
                ' The file name is taken from CheckList at the list box index; with no selection
                ' the lookup throws and the error message is shown.
                My.Computer.FileSystem.DeleteFile(Charts & CheckList.Item(SelectedItemIndex))
                ListBox1.Items.RemoveAt(SelectedItemIndex)
                CheckList.RemoveAt(SelectedItemIndex)
                RefreshList()
            Catch ex As Exception
                MessageBox.Show("An error occured while trying to remove the selected chart.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If

    End Sub

    Private Sub ListBox1_DoubleClick(sender As Object, e As EventArgs) Handles ListBox1.DoubleClick
        Try
            ' A double-click does the same as the select button: it writes the chosen name into
            ' the grid cell and closes the form.
            Options.DataGridView1.CurrentCell.Value = CheckList.Item(ListBox1.SelectedIndex)
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
