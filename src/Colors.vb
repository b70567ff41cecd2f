''' <summary>
''' Shows a form whose only button handler closes the form again.
''' </summary>
Public Class Colors
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
