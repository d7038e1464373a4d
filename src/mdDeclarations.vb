''' <summary>
''' Program-wide shared state kept as public module fields: an array and count of open forms, the
''' active form, database connection settings, a logo file path, an error flag, and the rcp values.
''' </summary>
Module mdDeclarations

#Region "Aktif formların dizisi"
    ''' <summary>
    ''' acikForm(1) has two slots, indices 0 and 1.
    ''' </summary>
    Public acikForm(1) As Form, acikFormSayisi As Integer
#End Region

#Region "Aktif Form"
    Public aktifForm As Form
#End Region

#Region "Database connection"
    Public connProvider As String
    Public connProviderType As String
    Public connString As String
#End Region

#Region "String Logo"
    Public strLogoFile As String
#End Region

#Region "Aktif hata varmı"
    Public cmError As Boolean
#End Region

#Region "Rakam yapıştırma form"
    Public rcpNewRow As Boolean
    Public rcpOKpressed As Boolean
    Public rcpCompID As Long
    Public rcpCompAmount As Single
    Public rcpCompCode As String
    Public rcpCompName As String
    ''' <summary>
    ''' One As clause types the whole list, so both fields are Integer.
    ''' </summary>
    Public rcpPercentDigit, rcpPrepDigit As Integer
#End Region

End Module
