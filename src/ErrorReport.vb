''' <summary>
''' Hands the typed report text to CheckStatus, flags a quick report to be sent, shows that form and
''' closes itself.
''' </summary>
Public Class ErrorReport

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        CheckStatus.SendQuickReport = True
        CheckStatus.QuickReportBody = RichTextBox1.Text
        CheckStatus.Show()
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
