''' <summary>
''' The options. Custom Charts fills the grid's current cell with the chart the user selects.
''' </summary>
Public Class Options
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        CustomCharts.Show()
    End Sub
End Class
