Imports System.Data.Common
Imports System.IO
Imports System.Reflection
Imports Microsoft.Win32

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What each test starts from, as the program's start leaves it: a new database made from
''' db/galdeza.sql with a few rows of the test's own, the digit settings of App.config, and no
''' stored settings in the registry.
''' </summary>
Public MustInherit Class TestDatabase
    Protected Const SettingsKey As String = "Software\Jalviren\Galdeza"

    Protected Sub New()
        Dim file As String = Path.GetTempFileName()
        connProvider = "Mono.Data.Sqlite"
        connString = "Data Source=" & file
        rcpPercentDigit = 4
        rcpPrepDigit = 3
        Execute(IO.File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "galdeza.sql")) &
            "INSERT INTO Bases VALUES (1, 'B-One'), (2, 'B-Two');" &
            "INSERT INTO Series VALUES (1, 1, 'S-A'), (2, 1, 'S-B'), (3, 2, 'S-C');" &
            "INSERT INTO ColorSeries VALUES (1, 'G1'), (2, 'G2');" &
            "INSERT INTO Components VALUES (1, 'C1', 'Comp 1', 1.25), (2, 'C2', 'Comp 2', 0.8);" &
            "INSERT INTO Recipes VALUES (1, 1, 1, 1, '100'), (2, 2, 3, 1, '200');" &
            "INSERT INTO RecipeDetails VALUES (1, 1, 60), (1, 2, 40), (2, 1, 100);")
        Registry.CurrentUser.DeleteSubKeyTree(SettingsKey, False)
    End Sub

    Protected Shared Sub Execute(ByVal sql As String)
        Using conn As DbConnection = DbProviderFactories.GetFactory(connProvider).CreateConnection()
            conn.ConnectionString = connString
            conn.Open()
            Using cmd As DbCommand = conn.CreateCommand()
                cmd.CommandText = sql
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>Starts the main window as the program does; it opens the formula lookup.</summary>
    Protected Shared Function StartMain() As frmMain
        Dim main As New frmMain
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>Clicks one of frmMain's buttons, which its designer keeps hidden.</summary>
    Protected Shared Sub ClickButton(ByVal main As frmMain, ByVal button As String)
        GetType(frmMain).GetMethod(button & "_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main, {main, EventArgs.Empty})
    End Sub

    Protected Shared Function Texts(ByVal cmb As DevExpress.XtraEditors.ImageComboBoxEdit) As String()
        Return Enumerable.Range(0, cmb.Properties.Items.Count).Select(Function(i) cmb.Properties.Items(i).Description).ToArray()
    End Function
End Class
