''' <summary>
''' Declares frmSeries with an empty body, adding no members or handlers.
''' </summary>
Public Class frmSeries

End Class
