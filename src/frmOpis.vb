''' <summary>
''' Window shown by the main form's btnOpis; it holds no code of its own.
''' </summary>
Public Class frmOpis

End Class
