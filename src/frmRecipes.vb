''' <summary>
''' Formulas screen. frmMain finds its lists by Tag (501 base, 502 serie, 503 colour group) and
''' counts its returns to this screen in the label tagged 504.
''' </summary>
Public Class frmRecipes

    Private Sub frmRecipes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        UpdateScreenInfos(cmbBase, cmbSeries, cmbColor)
    End Sub

End Class
