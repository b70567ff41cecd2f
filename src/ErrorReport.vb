''' <summary>
''' All controls and layout come from the designer part of this class.
''' </summary>
Public Class ErrorReport

End Class
