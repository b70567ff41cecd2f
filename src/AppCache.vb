''' <summary>
''' Shows the total size of the chart cache in the temp folder and lets the user clear it after a
''' confirmation.
''' </summary>
Public Class AppCache

    ''' <summary>
    ''' Holds the byte total while summing, then is overwritten by the value in the chosen unit.
    ''' </summary>
    Private TotalCacheSize As Long = 0
    Private FinalString As String = ""

    Private Sub AppCache_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        'Set some default variables and controls in case
        'you want to reload this cache information in
        'another session (or if you want to reload it
        'right now in this session)
        TotalCacheSize = 0
        FinalString = ""
        Label1.Text = "Current application chart cache:"
        Button1.Enabled = True
    End Sub

    ''' <summary>
    ''' Only files one folder level below the cache folder are counted. Files lying directly in it,
    ''' or deeper down, are not.
    ''' </summary>
    Private Sub AppCache_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Align the button
        Button1.Location = New Point(Panel1.ClientSize.Width / 2 - Button1.Width / 2, Panel1.ClientSize.Height / 2 - Button1.Height / 2)

        Dim Path As String = System.IO.Path.GetTempPath + "\Doom Writer Cache\"

        'Check is the directory exists or not
        If My.Computer.FileSystem.DirectoryExists(Path) = True Then
            'Get all the subfiles and directories in the Path
            For Each AppDir As String In My.Computer.FileSystem.GetDirectories(Path)

                For Each FileChart As String In My.Computer.FileSystem.GetFiles(AppDir)
                    'Get the file size
                    Dim FileSize As Long = My.Computer.FileSystem.GetFileInfo(FileChart).Length
                    'Add the file size to the TotalSize variable
                    TotalCacheSize = TotalCacheSize + FileSize
                Next

            Next
        ElseIf My.Computer.FileSystem.DirectoryExists(Path) = False Then
            ' With no cache folder there is nothing to clear, so the label shows "0 B" and the
            ' button stays disabled.
            TotalCacheSize = 0
            Button1.Enabled = False
        End If

        'Parse

        'Bytes
        If TotalCacheSize < 1024 Then
            FinalString = CStr(TotalCacheSize) + " B"

            'Gigabytes
        ElseIf TotalCacheSize >= 1073741824 Then
            ' The larger units are tested first, so each size gets the biggest unit it reaches.
            TotalCacheSize = TotalCacheSize / 1073741824
            FinalString = CStr(TotalCacheSize) + " GB"

            'Megabytes
        ElseIf TotalCacheSize >= 1048576 Then
            TotalCacheSize = TotalCacheSize / 1048576
            FinalString = CStr(TotalCacheSize) + " MB"

            'Kilobytes
        Else
            ' Dividing with / gives a Double, which is rounded with halves going to even when
            ' stored back. So 1536 B shows as "2 KB" and 2560 B also shows as "2 KB".
            TotalCacheSize = TotalCacheSize / 1024
            FinalString = CStr(TotalCacheSize) + " KB"

        End If

        Label1.Text = "Current application chart cache:" + Environment.NewLine + FinalString

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim MsgResult As DialogResult = MessageBox.Show("After you've cleared the chart cache, the application needs to be restarted..." + Environment.NewLine + _
                                                        "All unsaved progress will be lost!" + Environment.NewLine + _
                                                       "Are you sure you want to clear the chart cache?", "Doom Writer", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)

        If MsgResult = Windows.Forms.DialogResult.Yes Then
            ' The dialog closes before the cache is cleared, so FormClosed has already reset its
            ' fields.
            Me.Close()
            'Open the application
            Form1.ClearChartCache()

        ElseIf MsgResult = Windows.Forms.DialogResult.No Then
            'No
            Exit Sub
        End If

    End Sub

End Class
