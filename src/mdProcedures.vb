Imports System.Data.Common
Imports System.Globalization
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting
Imports Microsoft.Win32

''' <summary>
''' Procedures shared by the screens: settings in the registry, amounts typed with either decimal
''' mark, the lists and the formula read from the database, and the logo of printed pages.
''' </summary>
Module mdProcedures

#Region "Registry"

    ''' <summary>
    ''' The text stored under root\subKey as valueName, with value as the default. Returns "YOK"
    ''' when the key or the value is absent and "ERR" when reading fails.
    ''' </summary>
    Public Function ReadRegistry(ByVal root As RegistryKey, ByVal subKey As String, ByVal valueName As String, ByVal value As Object) As String
        Try
            Using key As RegistryKey = root.OpenSubKey(subKey)
                If key Is Nothing Then Return "YOK"
                Dim stored As Object = key.GetValue(valueName, value)
                If stored Is Nothing Then Return "YOK"
                Return stored.ToString
            End Using
        Catch ex As Exception
            Return "ERR"
        End Try
    End Function

    Public Sub WriteRegistry(ByVal root As RegistryKey, ByVal subKey As String, ByVal valueName As String, ByVal text As String)
        Using key As RegistryKey = root.CreateSubKey(subKey)
            key.SetValue(valueName, text)
        End Using
    End Sub

#End Region

#Region "Decimal mark"

    ''' <summary>The amount as DefAmount stores it, with a decimal point: "12,5" gives "12.5".</summary>
    Public Function ChangeComma(ByVal text As String) As String
        Return text.Replace(",", ".")
    End Function

    ''' <summary>Text with "." or "," as the current culture's decimal separator, so "12.5" and
    ''' "12,5" both read as 12.5.</summary>
    Public Function ChangeCommaToSystem(ByVal text As String) As String
        Dim separator As String = CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        Return text.Replace(".", separator).Replace(",", separator)
    End Function

    ''' <summary>
    ''' The character that a key other than a digit enters in an amount: "." and "," give the
    ''' culture's decimal separator unless currentText has one already, Backspace passes, and any
    ''' other key enters nothing (ChrW(0)).
    ''' </summary>
    Public Function DecPress(ByVal keyChar As Char, ByVal currentText As String) As Char
        Dim separator As String = CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        If keyChar = "."c Or keyChar = ","c Then
            If currentText.Contains(separator) Then Return ChrW(0)
            Return separator(0)
        End If
        If keyChar = ChrW(Keys.Back) Then Return keyChar
        Return ChrW(0)
    End Function

#End Region

#Region "Database"

    ''' <summary>The rows that sql gives, its parameters named @p0, @p1 ... in order.</summary>
    Private Function ReadTable(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Dim factory As DbProviderFactory = DbProviderFactories.GetFactory(connProvider)
        Using conn As DbConnection = factory.CreateConnection()
            conn.ConnectionString = connString
            conn.Open()
            Using cmd As DbCommand = conn.CreateCommand()
                cmd.CommandText = sql
                For i As Integer = 0 To values.Length - 1
                    Dim param As DbParameter = cmd.CreateParameter()
                    param.ParameterName = "@p" & i
                    param.Value = values(i)
                    cmd.Parameters.Add(param)
                Next
                Dim table As New DataTable
                Using reader As DbDataReader = cmd.ExecuteReader()
                    table.Load(reader)
                End Using
                Return table
            End Using
        End Using
    End Function

    ''' <summary>Empties the list and adds one entry per row: column 1 shown, column 0 as Value.</summary>
    Private Sub FillCombo(ByVal cmb As ImageComboBoxEdit, ByVal table As DataTable)
        cmb.Properties.Items.Clear()
        For Each row As DataRow In table.Rows
            cmb.Properties.Items.Add(New ImageComboBoxItem(row(1).ToString, row(0), 0))
        Next
    End Sub

    Public Sub AddBasesToCombo(ByVal cmb As ImageComboBoxEdit)
        FillCombo(cmb, ReadTable("SELECT BaseID, BaseName FROM Bases ORDER BY BaseName"))
    End Sub

    Public Sub AddRelatedSeriesToCombo(ByVal cmb As ImageComboBoxEdit, ByVal baseValue As Object)
        FillCombo(cmb, ReadTable("SELECT SerieID, SerieName FROM Series WHERE BaseID = @p0 ORDER BY SerieName", baseValue))
    End Sub

    Public Sub AddColorSeriesToCombo(ByVal cmb As ImageComboBoxEdit)
        FillCombo(cmb, ReadTable("SELECT ColorSerieID, ColorSerieName FROM ColorSeries ORDER BY ColorSerieName"))
    End Sub

    Public Sub AddRelatedFormulaNoToCombo(ByVal cmb As ImageComboBoxEdit, ByVal baseValue As String, ByVal serieValue As String, ByVal groupValue As String)
        FillCombo(cmb, ReadTable("SELECT RecipeID, RecipeNo FROM Recipes WHERE BaseID = @p0 AND SerieID = @p1 AND ColorSerieID = @p2 ORDER BY RecipeNo", baseValue, serieValue, groupValue))
    End Sub

    ''' <summary>
    ''' Empties table and adds one row per component of the formula: PaintCode, PaintName, Amount
    ''' (the percent share) and Density. Kgs is left to RecalculateTotal.
    ''' </summary>
    Public Sub ShowRecipeToGrid(ByVal formula As String, ByVal table As DataTable, ByVal baseValue As String)
        Dim details As DataTable = ReadTable("SELECT c.CompCode, c.CompName, d.CompAmount, c.Density FROM RecipeDetails d " & _
            "JOIN Components c ON c.CompID = d.CompID JOIN Recipes r ON r.RecipeID = d.RecipeID " & _
            "WHERE d.RecipeID = @p0 AND r.BaseID = @p1 ORDER BY d.rowid", formula, baseValue)
        table.Rows.Clear()
        For Each row As DataRow In details.Rows
            table.Rows.Add(row(0), row(1), row(2), DBNull.Value, row(3))
        Next
    End Sub

    ''' <summary>Refills the base, serie and colour group lists of the formulas and lookup screens:
    ''' every base, the series of the first base and every colour group, each with its first entry
    ''' chosen.</summary>
    Public Sub UpdateScreenInfos(ByVal cmbBase As ImageComboBoxEdit, ByVal cmbSeries As ImageComboBoxEdit, ByVal cmbColor As ImageComboBoxEdit)
        AddBasesToCombo(cmbBase)
        If cmbBase.Properties.Items.Count > 0 Then
            cmbBase.SelectedIndex = 0
            AddRelatedSeriesToCombo(cmbSeries, cmbBase.Properties.Items(0).Value)
            If cmbSeries.Properties.Items.Count > 0 Then cmbSeries.SelectedIndex = 0
        End If
        AddColorSeriesToCombo(cmbColor)
        If cmbColor.Properties.Items.Count > 0 Then cmbColor.SelectedIndex = 0
    End Sub

#End Region

#Region "Printing"

    ''' <summary>Draws the logo that strLogoFile names at the top of each printed page, when one is
    ''' set, 50 high.</summary>
    Public Sub composLink_CreateMarginalHeaderArea(ByVal sender As Object, ByVal e As CreateAreaEventArgs)
        If String.IsNullOrEmpty(strLogoFile) Then Exit Sub
        Dim logo As Image = Image.FromFile(strLogoFile)
        e.Graph.DrawImage(logo, New RectangleF(0, 0, logo.Width * 50.0! / logo.Height, 50))
    End Sub

#End Region

End Module
