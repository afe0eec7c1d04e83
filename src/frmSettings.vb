''' <summary>
''' Declares the settings form that the start form opens; it has no code of its own.
''' </summary>
Public Class frmSettings

End Class
