''' <summary>
''' Holds the controls help window; it adds no code of its own.
''' </summary>
Public Class frmControls
End Class
