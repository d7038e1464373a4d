''' <summary>
''' Declares frmDatabase with an empty body, adding no members or handlers.
''' </summary>
Public Class frmDatabase

End Class
