Imports DevExpress.XtraEditors
Imports Microsoft.Win32

Public Class ShowFormulaTests
    Inherits TestDatabase

    ''' <summary>
    ''' Reads the Kgs column of every grid row as Single, in row order.
    ''' </summary>
    Private Shared Function Totals(ByVal screen As frmShowFormula) As Single()
        Return screen.dsRecipe.Rows.Cast(Of DataRow)().Select(Function(r) CSng(r("Kgs"))).ToArray()
    End Function

    <Fact>
    Public Sub ListsAreFilledAtLoadAndFollowTheChosenBaseAndGroup()
        ' A base with no series, which sorts first in cmbBase; without it, as in the other tests,
        ' recipe 100 can be shown straight after start.
        Execute("INSERT INTO Bases VALUES (3, 'A-No-Series')")
        Using main As frmMain = StartMain()
            Dim screen = CType(aktifForm, frmShowFormula)
            ' The four lists sit left to right in columns 0 to 3 of TableLayoutPanel2.
            Assert.Equal({0, 1, 2, 3}, {screen.cmbBase, screen.cmbSerie, screen.cmbGroup, screen.cmbNo}.Select(Function(c) screen.TableLayoutPanel2.GetPositionFromControl(c).Column).ToArray())
            Assert.Equal({"A-No-Series", "B-One", "B-Two"}, Texts(screen.cmbBase))
            Assert.Empty(Texts(screen.cmbSerie))
            Assert.False(screen.cmdShow.Visible)

            ' After sorting, index 1 is B-One: its series S-A and S-B and recipe 100 under G1 make
            ' cmdShow visible, while B-Two at index 2 has only S-C and recipe 200.
            screen.cmbBase.SelectedIndex = 1
            Assert.Equal({"S-A", "S-B"}, Texts(screen.cmbSerie))
            Assert.Equal({"G1", "G2"}, Texts(screen.cmbGroup))
            Assert.Equal({"100"}, Texts(screen.cmbNo))
            Assert.True(screen.cmdShow.Visible)

            screen.cmbBase.SelectedIndex = 2
            Assert.Equal({"S-C"}, Texts(screen.cmbSerie))
            Assert.Equal({"200"}, Texts(screen.cmbNo))

            ' No recipe is stored under G2, so the number list empties and cmdShow hides again.
            screen.cmbGroup.SelectedIndex = 1
            Assert.Empty(Texts(screen.cmbNo))
            Assert.False(screen.cmdShow.Visible)

            ' Back on the base with no series, neither list fills, and picking a group afterwards
            ' still finds no number.
            screen.cmbBase.SelectedIndex = 0
            Assert.Empty(Texts(screen.cmbSerie))
            Assert.Empty(Texts(screen.cmbNo))
            Assert.False(screen.cmdShow.Visible)
            screen.cmbGroup.SelectedIndex = 0
            Assert.Empty(Texts(screen.cmbNo))
        End Using
    End Sub

    ''' <summary>
    ''' Recipe 100 holds shares of 60 and 40 for C1 and C2, so an amount of 200 gives 200 × 60 / 100
    ''' = 120 and 200 × 40 / 100 = 80.
    ''' </summary>
    <Fact>
    Public Sub ShowFormulaScalesTheSharesToTheAmountAndDividesLitersByDensity()
        Using main As frmMain = StartMain()
            Dim screen = CType(aktifForm, frmShowFormula)
            screen.txtAmount.Text = "200"
            screen.cmdShow.PerformClick()
            Assert.Equal({"C1", "C2"}, screen.dsRecipe.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("PaintCode"))).ToArray())
            Assert.Equal({120.0!, 80.0!}, Totals(screen))
            Assert.True(screen.cmdPrint.Enabled)

            ' Unit index 2 divides by the densities 1.25 and 0.8: 120 / 1.25 = 96 and 80 / 0.8 =
            ' 100, and the column caption turns to Total Liters.
            screen.cmbUnit.SelectedIndex = 2
            Assert.Equal("Total Liters", screen.colKgs.Caption)
            Assert.Equal({96.0!, 100.0!}, Totals(screen))

            ' Clearing the amount recalculates at once without cmdShow and counts the blank as
            ' zero; changing the base then empties the grid and disables printing.
            screen.txtAmount.Text = ""
            Assert.Equal({0.0!, 0.0!}, Totals(screen))

            screen.cmbBase.SelectedIndex = 1
            Assert.Equal(0, screen.dsRecipe.Rows.Count)
            Assert.False(screen.cmdPrint.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub AmountAndUnitAreStoredAndComeBackAtTheNextStart()
        Using main As frmMain = StartMain()
            Dim screen = CType(aktifForm, frmShowFormula)
            ' A comma-typed 12,5 in unit index 1 gives 12.5 × 60 / 100 = 7.5 and 5; the amount is
            ' stored with a point whatever the culture and shown again in the culture's form at
            ' the next start.
            screen.txtAmount.Text = "12,5"
            screen.cmbUnit.SelectedIndex = 1
            screen.cmdShow.PerformClick()
            Assert.Equal({7.5!, 5.0!}, Totals(screen))
        End Using
        Assert.Equal("12.5", Registry.CurrentUser.OpenSubKey(SettingsKey).GetValue("DefAmount"))

        Using main As frmMain = StartMain()
            Dim screen = CType(aktifForm, frmShowFormula)
            Assert.Equal(CStr(12.5!), screen.txtAmount.Text)
            Assert.Equal(1, screen.cmbUnit.SelectedIndex)
            Assert.Equal("Total Kgs", screen.colKgs.Caption)
            ' A blank amount saved on show comes back as 0 at the next start.
            screen.txtAmount.Text = ""
            screen.cmdShow.PerformClick()
        End Using

        Using main As frmMain = StartMain()
            Assert.Equal("0", CType(aktifForm, frmShowFormula).txtAmount.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PrintFormulaOpensThePreviewOfThePage()
        Using main As frmMain = StartMain()
            Dim screen = CType(aktifForm, frmShowFormula)
            screen.cmdShow.PerformClick()
            Dim preview As Form = Nothing
            Dim page As Image = Nothing
            ' The click returns only once the preview closes, so a timer polling every 100 ms
            ' finds the open preview, keeps its page image and closes it from inside the click.
            Using timer As New Timer With {.Interval = 100}
                AddHandler timer.Tick, Sub()
                                           preview = Application.OpenForms.OfType(Of XtraForm)().FirstOrDefault()
                                           If preview Is Nothing Then Exit Sub
                                           timer.Stop()
                                           page = preview.Controls.OfType(Of PictureBox)().Single().Image
                                           preview.Close()
                                       End Sub
                timer.Start()
                screen.cmdPrint.PerformClick()
            End Using
            Assert.Equal("Show Formula - Print Preview", preview.Text)
            Assert.Equal(New Size(827, 1169), page.Size)
        End Using
    End Sub
End Class
