''' <summary>
''' Lets the user write a bug report or a suggestion and send it to the bugs service.
''' </summary>
Public Class Suggestions

    'Set by CheckStatus when the service is disabled, so the
    'form closes without asking about an unsent text.
    Friend ForceClose As Boolean = False

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Form1.SendErrorReport(TextBox1.Text) Then
            TextBox1.Clear()
            Me.Close()
        End If
    End Sub

    Private Sub Suggestions_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If ForceClose = False And TextBox1.Text <> "" Then
            Dim MsgResult As DialogResult = MessageBox.Show("Your text has not been sent and will be lost." + Environment.NewLine + _
                                                            "Do you want to close this window?", "Doom Writer", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            If MsgResult = Windows.Forms.DialogResult.No Then
                e.Cancel = True
            End If
        End If
    End Sub
End Class
