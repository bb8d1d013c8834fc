''' <summary>
''' Declares frmFundusze with no members of its own; the calculator's funds-check button calls its
''' Show.
''' </summary>
Public Class frmFundusze

End Class
