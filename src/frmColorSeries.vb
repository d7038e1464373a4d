''' <summary>
''' Declares frmColorSeries with an empty body, adding no members or handlers.
''' </summary>
Public Class frmColorSeries

End Class
