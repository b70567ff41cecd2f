''' <summary>
''' Shown by Custom Charts while a chart imports; Label1 shows the progress.
''' </summary>
Public Class ImportingChart

End Class
