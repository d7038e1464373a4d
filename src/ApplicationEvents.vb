Imports System.Configuration

Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Reads the settings of App.config into the shared globals before frmMain loads: the
        ''' database connection "Galdeza", the logo of printed pages and the digits shown for the
        ''' percent share and the totals.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            Dim conn As ConnectionStringSettings = ConfigurationManager.ConnectionStrings("Galdeza")
            connProvider = conn.ProviderName
            connString = conn.ConnectionString
            strLogoFile = ConfigurationManager.AppSettings("LogoFile")
            rcpPercentDigit = CInt(ConfigurationManager.AppSettings("PercentDigit"))
            rcpPrepDigit = CInt(ConfigurationManager.AppSettings("PrepDigit"))
            ' An error in an event handler shows the error dialog and the program goes on, as on
            ' Windows; Mono would end the program instead.
            AddHandler System.Windows.Forms.Application.ThreadException, Sub(s, ev) Call New ThreadExceptionDialog(ev.Exception).ShowDialog()
        End Sub

    End Class

End Namespace
