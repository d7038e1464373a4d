''' <summary>
''' Declares frmBases with an empty body, adding no members or handlers.
''' </summary>
Public Class frmBases

End Class
