' Lets the user pick a base, serie, group and formula number, loads that formula into the dsRecipe
' grid, scales each row to a chosen total amount and unit, and prints it. Load and the three
' selection handlers rebuild the dependent combos from the top down, base to series to formula
' numbers, and clear the grid whenever the selection changes, so rows appear only after cmdShow is
' pressed. The frmLoading flag is shared by the handlers and keeps them idle while Load sets the
' first values. The last amount and unit are kept in the current user's registry hive: they are
' written on show and on close, and read back on load.
Imports DevExpress.Data.Access
Imports DevExpress.XtraEditors.Controls
Imports Microsoft.Win32
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Localization
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraBars
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils

Public Class frmShowFormula
    ''' <summary>
    ''' True only while Load runs. The selection and amount handlers test it, so the values Load
    ''' assigns do not rebuild combos, clear rows or recalculate.
    ''' </summary>
    Dim frmLoading As Boolean
    Private Sub frmShowFormula_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The flag is raised before any combo is filled or selected, because each of those
        ' assignments can raise a change handler.
        Cursor = Cursors.WaitCursor
        frmLoading = True

        ' Builds display formats from the digit settings. For example, with rcpPercentDigit = 2
        ' the amount column shows 12.5 as "12.50 %", and with rcpPrepDigit = 3 the totals show 25
        ' as "25.000".
        Dim FormatString As String = "{0:n" & rcpPercentDigit & "} %"
        Dim FormatStringKgs As String = "{0:n" & rcpPrepDigit & "}"
        Me.colAmount.DisplayFormat.FormatString = FormatString
        colKgs.DisplayFormat.FormatString = FormatStringKgs

        Dim Unit As Integer
        Dim Amount As String
        Dim StoredValue As String = ReadRegistry(Registry.CurrentUser, "Software\Jalviren\Galdeza", "DefAmount", Nothing)
        ' When ReadRegistry returns either of these two marker values instead of a stored amount,
        ' the form starts at 100.
        If StoredValue = "YOK" Or StoredValue = "ERR" Then
            Amount = "100"
        Else
            ' The stored text always has a decimal point (ChangeComma), so Val reads it in any
            ' culture; an amount that was left empty or unfinished, such as ".", reads as 0.
            Amount = CStr(CSng(Val(StoredValue)))
        End If
        StoredValue = ReadRegistry(Registry.CurrentUser, "Software\Jalviren\Galdeza", "DefUnit", Nothing)
        If StoredValue = "YOK" Or StoredValue = "ERR" Then
            Unit = 0
        Else
            ' The stored value is the position in cmbUnit saved by a previous show or close. It is
            ' not the item's value, and it is applied as SelectedIndex below.
            Unit = CInt(StoredValue)
        End If

        txtAmount.Text = Amount
        ' Positions differ from item values: position 0 is Grams, 1 is Kgs, 2 is Liters and 3 is
        ' Lbs. RecalculateTotal and the saved unit both use the position.
        cmbUnit.Properties.Items.Add(New ImageComboBoxItem("Grams", 3, 0))
        cmbUnit.Properties.Items.Add(New ImageComboBoxItem("Kgs", 0, 0))
        cmbUnit.Properties.Items.Add(New ImageComboBoxItem("Liters", 1, 0))
        cmbUnit.Properties.Items.Add(New ImageComboBoxItem("Lbs", 2, 0))
        ' This still raises cmbUnit_SelectedIndexChanged, which sets the total column caption,
        ' while the frmLoading flag stops the recalculation.
        cmbUnit.SelectedIndex = Unit

        UpdateScreenInfos(cmbBase, cmbSerie, cmbGroup)
        ' Formula numbers depend on base, serie and group together, so the list is built once all
        ' three are selected. A base without series has no formula numbers.
        If cmbSerie.SelectedIndex < 0 Then cmbNo.Properties.Items.Clear() Else AddRelatedFormulaNoToCombo(cmbNo, cmbBase.Properties.Items(cmbBase.SelectedIndex).Value.ToString, _
                                   cmbSerie.Properties.Items(cmbSerie.SelectedIndex).Value.ToString, _
                                   cmbGroup.Properties.Items(cmbGroup.SelectedIndex).Value.ToString)
        ' The first formula number is preselected, and the show button is offered only when there
        ' is at least one number to show.
        If cmbNo.Properties.Items.Count > 0 Then
            Me.cmbNo.SelectedIndex = 0
            cmdShow.Visible = True
        Else
            cmdShow.Visible = False
        End If
        ' The grid is empty at this point, so printing stays off until the dsRecipe row events
        ' turn it on.
        cmdPrint.Enabled = False
        frmLoading = False
        Cursor = Cursors.Default
    End Sub

    Private Sub cmbBase_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBase.SelectedIndexChanged
        If Not frmLoading Then
            ' Series depend on the chosen base, so they are rebuilt first and then the first one
            ' is selected.
            AddRelatedSeriesToCombo(cmbSerie, cmbBase.Properties.Items(cmbBase.SelectedIndex).Value)
            If cmbSerie.Properties.Items.Count > 0 Then
                cmbSerie.SelectedIndex = 0
            End If
            ' Rows from the previous base no longer match the selection, so they are dropped.
            ' Clearing fires TableCleared, which disables printing.
            dsRecipe.Rows.Clear()
            ' The formula list is rebuilt here as well, so it follows the new base whether or not
            ' selecting the first serie raised the serie handler.
            If cmbSerie.SelectedIndex < 0 Then cmbNo.Properties.Items.Clear() Else AddRelatedFormulaNoToCombo(cmbNo, cmbBase.Properties.Items(cmbBase.SelectedIndex).Value.ToString, _
                           cmbSerie.Properties.Items(cmbSerie.SelectedIndex).Value.ToString, _
                           cmbGroup.Properties.Items(cmbGroup.SelectedIndex).Value.ToString)
            If cmbNo.Properties.Items.Count > 0 Then
                Me.cmbNo.SelectedIndex = 0
                cmdShow.Visible = True
            Else
                cmdShow.Visible = False
            End If

        End If
    End Sub

    Private Sub cmbSerie_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSerie.SelectedIndexChanged
        If Not frmLoading Then
            dsRecipe.Rows.Clear()
            ' Unlike the base and group handlers, this one does not test for a missing serie
            ' first. It relies on a serie being selected whenever its index changes.
            AddRelatedFormulaNoToCombo(cmbNo, cmbBase.Properties.Items(cmbBase.SelectedIndex).Value.ToString, _
                           cmbSerie.Properties.Items(cmbSerie.SelectedIndex).Value.ToString, _
                           cmbGroup.Properties.Items(cmbGroup.SelectedIndex).Value.ToString)
            If cmbNo.Properties.Items.Count > 0 Then
                Me.cmbNo.SelectedIndex = 0
                cmdShow.Visible = True
            Else
                cmdShow.Visible = False
            End If
        End If
    End Sub

    Private Sub cmbGroup_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGroup.SelectedIndexChanged
        If Not frmLoading Then
            dsRecipe.Rows.Clear()

            If cmbSerie.SelectedIndex < 0 Then cmbNo.Properties.Items.Clear() Else AddRelatedFormulaNoToCombo(cmbNo, cmbBase.Properties.Items(cmbBase.SelectedIndex).Value.ToString, _
               cmbSerie.Properties.Items(cmbSerie.SelectedIndex).Value.ToString, _
               cmbGroup.Properties.Items(cmbGroup.SelectedIndex).Value.ToString)
            If cmbNo.Properties.Items.Count > 0 Then
                Me.cmbNo.SelectedIndex = 0
                cmdShow.Visible = True
            Else
                cmdShow.Visible = False
            End If
        End If
    End Sub

    Private Sub cmbUnit_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbUnit.SelectedIndexChanged
        ' The caption follows the unit even during Load, for example "Total Liters".
        colKgs.Caption = "Total " & cmbUnit.Text
        If Not frmLoading Then RecalculateTotal()
    End Sub

    Private Sub txtAmount_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmount.EditValueChanged
        If Not frmLoading Then RecalculateTotal()
    End Sub
    ''' <summary>
    ''' Fills column 3 of each loaded row with the row's column 2 value taken as a share out of 100
    ''' of the entered amount. For Liters it is then divided by the row's column 4 density. It
    ''' returns at once when no formula is loaded, so typing an amount before pressing Show changes
    ''' nothing.
    ''' </summary>
    Public Sub RecalculateTotal()
        If dsRecipe.Rows.Count = 0 Then Exit Sub
        Dim Amount As Single = 100
        Dim Quantity As Single = 1
        Dim Kgs As Single = 100
        Dim Density As Single = 1

        For Each row As DataRow In dsRecipe.Rows
            row.BeginEdit()
            ' The amount text goes through ChangeComma so Val reads it regardless of culture. It
            ' is the same for every row.
            Amount = Val(ChangeComma(txtAmount.Text))
            Quantity = ChangeCommaToSystem(row.Item(2).ToString)
            Density = ChangeCommaToSystem(row.Item(4).ToString)
            ' Only position 2, Liters, divides by density; every other unit keeps the plain share.
            ' For example, a value of 12.5 with an amount of 200 gives 25, and with Liters and a
            ' density of 1.25 it gives 20. A density of 0 makes the Single result Infinity instead
            ' of raising an error.
            If cmbUnit.SelectedIndex = 2 Then
                Kgs = (Quantity * Amount / 100)
                Kgs /= Density
            ElseIf cmbUnit.SelectedIndex = 0 Then
                Kgs = (Quantity * Amount / 100)
            Else
                Kgs = (Quantity * Amount / 100)
            End If
            row.Item(3) = Kgs
            row.EndEdit()
        Next

        ' Commits the edited rows so the table holds no pending changes afterwards.
        dsRecipe.AcceptChanges()
    End Sub

    Private Sub cmbNo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbNo.SelectedIndexChanged
        ' Changing the formula number empties the grid, so it never shows a formula other than the
        ' selected one. cmdShow reloads it.
        If Not frmLoading Then dsRecipe.Rows.Clear()
    End Sub

    ''' <summary>
    ''' This and the two handlers below keep cmdPrint enabled exactly while the table has rows,
    ''' whichever way rows are added, changed, removed or cleared.
    ''' </summary>
    Private Sub dsRecipe_RowChanged(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs) Handles dsRecipe.RowChanged
        If dsRecipe.Rows.Count > 0 Then
            cmdPrint.Enabled = True
        Else
            cmdPrint.Enabled = False
        End If
    End Sub

    Private Sub dsRecipe_RowDeleted(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs) Handles dsRecipe.RowDeleted
        If dsRecipe.Rows.Count > 0 Then
            cmdPrint.Enabled = True
        Else
            cmdPrint.Enabled = False
        End If
    End Sub

    Private Sub dsRecipe_TableCleared(ByVal sender As Object, ByVal e As System.Data.DataTableClearEventArgs) Handles dsRecipe.TableCleared
        If dsRecipe.Rows.Count > 0 Then
            cmdPrint.Enabled = True
        Else
            cmdPrint.Enabled = False
        End If
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        ' acikForm is a 1-based list of open forms with acikFormSayisi entries. When this is the
        ' only entry, the list is reset to an empty array of two slots.
        If acikFormSayisi = 1 Then
            acikFormSayisi = 0
            ReDim acikForm(1)
        Else
            Dim sondaki As Integer = 0
            ' Finds the first entry whose Tag is 600 and then shifts every later entry one slot
            ' left. For example, with three entries and the match at 2, slot 2 takes slot 3, slot
            ' 3 becomes Nothing, the count drops to 2 and the array is cut to that size.
            For i As Integer = 1 To acikFormSayisi
                If acikForm(i).Tag = 600 Then
                    sondaki = i
                    Exit For
                End If
            Next
            For sondaki = sondaki To acikFormSayisi
                If sondaki < acikFormSayisi Then
                    acikForm(sondaki) = acikForm(sondaki + 1)
                Else
                    acikForm(acikFormSayisi) = Nothing
                End If
            Next
            acikFormSayisi -= 1
            ReDim Preserve acikForm(acikFormSayisi)
        End If

        ' The entry now at the top of the list becomes the active form and is shown again.
        If acikFormSayisi > 0 Then
            aktifForm = acikForm(acikFormSayisi)
            acikForm(acikFormSayisi).Show()
        End If
        ' This screen then closes; with no other form open, End stops the application at once, so
        ' the last amount and unit must be written before it runs.
        WriteRegistry(Registry.CurrentUser, "Software\Jalviren\Galdeza", "DefAmount", ChangeComma(txtAmount.Text))
        WriteRegistry(Registry.CurrentUser, "Software\Jalviren\Galdeza", "DefUnit", CStr(cmbUnit.SelectedIndex))
        If acikFormSayisi > 0 Then Me.Close() Else End
    End Sub

    Private Sub cmdShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdShow.Click
        Cursor = Cursors.WaitCursor
        ' ShowRecipeToGrid fills dsRecipe for the chosen number and base. The totals are then
        ' computed at once from the current amount and unit.
        ShowRecipeToGrid(cmbNo.Properties.Items(cmbNo.SelectedIndex).Value.ToString, dsRecipe, cmbBase.Properties.Items(cmbBase.SelectedIndex).Value.ToString)
        RecalculateTotal()
        ' Saving on every show lets the next Load restore the amount and unit even if the form is
        ' not closed through cmdClose. ChangeComma keeps the decimal point that Load's Val
        ' expects.
        WriteRegistry(Registry.CurrentUser, "Software\Jalviren\Galdeza", "DefAmount", ChangeComma(txtAmount.Text))
        WriteRegistry(Registry.CurrentUser, "Software\Jalviren\Galdeza", "DefUnit", CStr(cmbUnit.SelectedIndex))
        Cursor = Cursors.Default
    End Sub

    Private Sub txtAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAmount.KeyPress
        ' Digits pass unchanged. Any other key is replaced by what DecPress returns for it, given
        ' the text already typed.
        If Not IsNumeric(e.KeyChar) Then
            e.KeyChar = DecPress(e.KeyChar, CType(sender, DevExpress.XtraEditors.TextEdit).Text)
        End If
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Cursor = Cursors.WaitCursor
        PrintFormula()
        Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Builds a composite print document and opens it in a ribbon preview. The document holds two
    ''' links: a drawn block with the selection and amount, then the recipe grid as it appears on
    ''' screen. Links print in the order they are added, so the block sits above the grid.
    ''' </summary>
    Sub PrintFormula()
        Cursor = Cursors.WaitCursor
        ' From here, any failing statement is skipped and the following ones still run.
        On Error Resume Next
        Dim composLink As New CompositeLink(New PrintingSystem)
        composLink.PaperKind = Drawing.Printing.PaperKind.A4
        ' Print margins are in hundredths of an inch, so 59 gives 0.59 inch on each side of the A4
        ' page.
        composLink.Margins.Top = 59
        composLink.Margins.Bottom = 59
        composLink.Margins.Left = 59
        composLink.Margins.Right = 59
        composLink.Landscape = False

        composLink.PrintingSystem.PreviewRibbonFormEx.ShowInTaskbar = False
        composLink.PrintingSystem.PreviewRibbonFormEx.MinimizeBox = False
        composLink.PrintingSystem.PreviewRibbonFormEx.WindowState = System.Windows.Forms.FormWindowState.Maximized
        composLink.PrintingSystem.PreviewRibbonFormEx.Text = Me.Text & "Show Formula - Print Preview"

        ' Another procedure module handles the marginal header area for this document.
        AddHandler composLink.CreateMarginalHeaderArea, AddressOf mdProcedures.composLink_CreateMarginalHeaderArea

        Dim dg As New PrintableComponentLink
        Dim link1 As New Link
        AddHandler link1.CreateDetailArea, AddressOf linkRecipeReport_CreateDetailArea

        dg.Component = grRecipe

        composLink.Links.Add(link1)
        composLink.Links.Add(dg)

        Dim pageHeader As PageHeaderArea = New PageHeaderArea
        ' The three strings fill the left, centre and right header positions, so "Formula" is
        ' centred.
        pageHeader.Content.AddRange(New String() {"", "Formula", ""})
        Dim pageFooter As PageFooterArea = New PageFooterArea
        ' The footer puts the library and version text on the left, the name text in the centre
        ' and page numbering on the right.
        pageFooter.Content.AddRange(New String() {PreviewLocalizer.GetString(PreviewStringId.PageFooter_PrintedWith) & "DevExpress XtraPrinting Library" & " / " & String.Format("SyleRel v.{0}.{1:0}.{2:0} by Lorrovan", My.Application.Info.Version.Major, My.Application.Info.Version.Minor, My.Application.Info.Version.Revision), "Jalviren Kimya", "Page:" & PreviewLocalizer.GetString(PreviewStringId.PageFooter_PagePageOfTotalPages)})
        composLink.PageHeaderFooter = New PageHeaderFooter(pageHeader, pageFooter)
        ' The header and footer are read back through a typed reference so their fonts and
        ' alignment can be set.
        Dim phf As PageHeaderFooter = TryCast(composLink.PageHeaderFooter, PageHeaderFooter)
        Dim font As New Font("Tahoma", 12, FontStyle.Bold)
        Dim font2 As New Font("Tahoma", 7, FontStyle.Regular)

        phf.Header.Font = font
        phf.Footer.Font = font2
        phf.Header.LineAlignment = BrickAlignment.Far

        ' The document has to be built before the preview ribbon can be adjusted and shown.
        composLink.CreateDocument()


        ' Hides the first group of the first ribbon page in the preview.
        composLink.PrintingSystem.PreviewRibbonFormEx.RibbonControl.Pages(0).Groups(0).Visible = False

        composLink.ShowRibbonPreviewDialog(UserLookAndFeel.Default)
        Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Draws the block printed above the grid: a shaded caption row, a row of values below it, and
    ''' a centred title. The four columns take 22%, 22%, 34% and 22% of the usable width. For
    ''' example, with a client width of 650, fullWidth is 640 and the columns start at x 5, 145.8,
    ''' 285.6 and 504.2.
    ''' </summary>
    Private Sub linkRecipeReport_CreateDetailArea(ByVal sender As Object, ByVal e As CreateAreaEventArgs)
        ' Subtracting 10 leaves a margin of 5 on each side, which matches the x offset of 5 used
        ' by every column.
        Dim fullWidth As Single = e.Graph.ClientPageSize.Width - 10
        Dim fullHeight As Single = e.Graph.ClientPageSize.Height
        Dim lineHeight As Single = 25
        Dim Box(4) As TextBrick

        Box(0) = New TextBrick(BorderSide.All, 1, Color.Black, Color.WhiteSmoke, Color.Black)
        Box(0).Text = "Base"
        Box(0).Font = New Font("Tahoma", 10, FontStyle.Bold)
        Box(0).Rect = New RectangleF(5, lineHeight, fullWidth * 0.22, 15)
        Box(0).VertAlignment = VertAlignment.Center
        Box(0).HorzAlignment = HorzAlignment.Center
        e.Graph.DrawBrick(Box(0))
        Box(1) = New TextBrick(BorderSide.All, 1, Color.Black, Color.WhiteSmoke, Color.Black)
        Box(1).Text = "Serie"
        Box(1).Font = New Font("Tahoma", 10, FontStyle.Bold)
        ' Each column starts at 5 plus the running total of the widths before it, so the columns
        ' touch and together fill fullWidth.
        Box(1).Rect = New RectangleF((5 + (fullWidth * 0.22)), lineHeight, fullWidth * 0.22, 15)
        Box(1).VertAlignment = VertAlignment.Center
        Box(1).HorzAlignment = HorzAlignment.Center
        e.Graph.DrawBrick(Box(1))
        Box(2) = New TextBrick(BorderSide.All, 1, Color.Black, Color.WhiteSmoke, Color.Black)
        Box(2).Text = "Color No"
        Box(2).Font = New Font("Tahoma", 10, FontStyle.Bold)
        Box(2).Rect = New RectangleF((5 + (fullWidth * 0.44)), lineHeight, fullWidth * 0.34, 15)
        Box(2).VertAlignment = VertAlignment.Center
        Box(2).HorzAlignment = HorzAlignment.Center
        e.Graph.DrawBrick(Box(2))
        Box(3) = New TextBrick(BorderSide.All, 1, Color.Black, Color.WhiteSmoke, Color.Black)
        Box(3).Text = "Amount"
        Box(3).Font = New Font("Tahoma", 10, FontStyle.Bold)
        Box(3).Rect = New RectangleF((5 + (fullWidth * 0.78)), lineHeight, fullWidth * 0.22, 15)
        Box(3).VertAlignment = VertAlignment.Center
        Box(3).HorzAlignment = HorzAlignment.Center
        e.Graph.DrawBrick(Box(3))

        ' The caption row is 15 high, so the value row starts at 40.
        lineHeight = lineHeight + 15

        Box(0) = New TextBrick(BorderSide.All, 1, Color.Black, Color.Transparent, Color.Black)
        Box(0).Text = Me.cmbBase.Text
        Box(0).Font = New Font("Tahoma", 10, FontStyle.Regular)
        Box(0).Rect = New RectangleF(5, lineHeight, fullWidth * 0.22, 15)
        Box(0).VertAlignment = VertAlignment.Center
        Box(0).HorzAlignment = HorzAlignment.Center
        e.Graph.DrawBrick(Box(0))
        Box(1) = New TextBrick(BorderSide.All, 1, Color.Black, Color.Transparent, Color.Black)
        Box(1).Text = Me.cmbSerie.Text
        Box(1).Font = New Font("Tahoma", 10, FontStyle.Regular)
        Box(1).Rect = New RectangleF((5 + (fullWidth * 0.22)), lineHeight, fullWidth * 0.22, 15)
        Box(1).VertAlignment = VertAlignment.Center
        Box(1).HorzAlignment = HorzAlignment.Center
        e.Graph.DrawBrick(Box(1))
        Box(2) = New TextBrick(BorderSide.All, 1, Color.Black, Color.Transparent, Color.Black)
        ' The number and group share one cell because the formula is identified by both together.
        Box(2).Text = Me.cmbNo.Text & " " & Me.cmbGroup.Text
        Box(2).Font = New Font("Tahoma", 10, FontStyle.Regular)
        Box(2).Rect = New RectangleF((5 + (fullWidth * 0.44)), lineHeight, fullWidth * 0.34, 15)
        Box(2).VertAlignment = VertAlignment.Center
        Box(2).HorzAlignment = HorzAlignment.Center
        e.Graph.DrawBrick(Box(2))
        Box(3) = New TextBrick(BorderSide.All, 1, Color.Black, Color.Transparent, Color.Black)
        ' Shows the amount text exactly as typed, followed by the unit name.
        Box(3).Text = Me.txtAmount.Text & " " & Me.cmbUnit.Text
        Box(3).Font = New Font("Tahoma", 10, FontStyle.Regular)
        Box(3).Rect = New RectangleF((5 + (fullWidth * 0.78)), lineHeight, fullWidth * 0.22, 15)
        Box(3).VertAlignment = VertAlignment.Center
        Box(3).HorzAlignment = HorzAlignment.Center
        e.Graph.DrawBrick(Box(3))
        lineHeight = lineHeight + 15

        Dim titleBox As New TextBrick(BorderSide.None, 0, Color.Transparent, Color.Transparent, Color.Black)
        titleBox.Text = "F O R M U L A"
        titleBox.Font = New Font("Tahoma", 10, FontStyle.Bold)
        ' The title takes a 40-high band under the value row, and its text sits at the bottom of
        ' that band, next to where the grid link starts.
        titleBox.Rect = New RectangleF(5, lineHeight, fullWidth, 40)
        titleBox.VertAlignment = VertAlignment.Bottom
        titleBox.HorzAlignment = HorzAlignment.Center
        e.Graph.DrawBrick(titleBox)
    End Sub

End Class
