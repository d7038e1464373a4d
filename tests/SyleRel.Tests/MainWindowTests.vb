Imports Microsoft.Win32

Public Class MainWindowTests
    Inherits TestDatabase

    ''' <summary>
    ''' At start the main window opens exactly one screen, the formula lookup tagged "600", placed
    ''' inside anaEkran at that panel's full size.
    ''' </summary>
    <Fact>
    Public Sub StartOpensTheFormulaLookupInsideThePanel()
        Using main As frmMain = StartMain()
            Assert.Equal("Galdeza -  P-Color Matching System   ( v.1.0 )", main.Text)
            Assert.Equal(1, acikFormSayisi)
            Assert.IsType(Of frmShowFormula)(aktifForm)
            Assert.Equal("600", aktifForm.Tag)
            Assert.Same(main.anaEkran, aktifForm.Parent)
            Assert.Equal(main.anaEkran.Size, aktifForm.Size)
        End Using
    End Sub

    <Fact>
    Public Sub ScreensOpenOneAtATimeAndTheFormulasScreenRefreshesOnItsReturn()
        Using main As frmMain = StartMain()
            ClickButton(main, "cmdBasesMain")
            ClickButton(main, "cmdRecipes")
            Dim recipes = CType(aktifForm, frmRecipes)
            Assert.Equal({"B-One", "B-Two"}, Texts(recipes.cmbBase))
            Assert.Equal({"S-A", "S-B"}, Texts(recipes.cmbSeries))
            Assert.Equal({"G1", "G2"}, Texts(recipes.cmbColor))

            ' Going back to the lookup reuses the one opened at start, so three screens stay open;
            ' the base added while recipes is hidden checks that recipes rereads its lists on
            ' return.
            ClickButton(main, "cmdSearch")
            Execute("INSERT INTO Bases VALUES (3, 'B-Three')")
            ClickButton(main, "cmdRecipes")

            ' The second cmdRecipes click reactivates the same instance, and its base list comes
            ' back sorted, with B-Three between B-One and B-Two.
            Assert.Same(recipes, aktifForm)
            Assert.Equal("1", recipes.lblCount.Text)
            Assert.Equal({"B-One", "B-Three", "B-Two"}, Texts(recipes.cmbBase))
            ' acikForm is read from index 1, acikFormSayisi entries long, in opening order; only
            ' the active screen is visible.
            Dim screens = acikForm.Skip(1).Take(acikFormSayisi).ToList()
            Assert.Equal({"600", "100", "500"}, screens.Select(Function(f) CStr(f.Tag)).ToArray())
            Assert.Equal({recipes}, screens.Where(Function(f) f.Visible).ToArray())
            Assert.All(screens, Sub(f) Assert.Same(main.anaEkran, f.Parent))
            Assert.Equal(main.anaEkran.Size, recipes.Size)

            ClickButton(main, "cmdSearch")
            Dim lookup = CType(aktifForm, frmShowFormula)
            ' Closing the lookup disposes it, drops the count from three to two and shows the
            ' screen that was active before it.
            lookup.cmdClose.PerformClick()
            Assert.True(lookup.IsDisposed)
            Assert.Equal(2, acikFormSayisi)
            Assert.Same(recipes, aktifForm)
            Assert.True(recipes.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub WindowSizeIsStoredOnClosingAndRestoredAtLoad()
        Using main As frmMain = StartMain()
            ' Normal state comes first so the set size is the one kept; 1100 by 700 is stored as
            ' the joined text 11000700, the height with a leading zero.
            main.WindowState = FormWindowState.Normal
            main.Size = New Size(1100, 700)
            main.Close()
        End Using
        Assert.Equal("11000700", Registry.CurrentUser.OpenSubKey(SettingsKey).GetValue("MainW"))

        Using main As frmMain = StartMain()
            Assert.Equal(FormWindowState.Normal, main.WindowState)
            Assert.Equal(New Size(1100, 700), main.Size)
        End Using
    End Sub
End Class
