''' <summary>
''' Declares frmComponents with an empty body, adding no members or handlers.
''' </summary>
Public Class frmComponents

End Class
