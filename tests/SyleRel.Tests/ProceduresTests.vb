Imports System.Globalization
Imports System.Threading
Imports Microsoft.Win32

Public Class ProceduresTests

    ''' <summary>
    ''' Runs once under a culture that uses a point and once under one that uses a comma as its
    ''' decimal mark.
    ''' </summary>
    <Theory>
    <InlineData("en-US")>
    <InlineData("de-DE")>
    Public Sub AmountsTypedWithEitherDecimalMarkReadTheSame(ByVal culture As String)
        ' The thread culture is restored in Finally so that later tests on the same thread keep
        ' their own.
        Dim saved = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo(culture)
        Try
            Dim separator As Char = CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator(0)
            ' DecPress turns either mark key into the culture's separator, answers ChrW(0) for a
            ' second mark or a letter, and passes backspace through.
            Assert.Equal(separator, DecPress("."c, "12"))
            Assert.Equal(separator, DecPress(","c, "12"))
            Assert.Equal(ChrW(0), DecPress("."c, "12" & separator))
            Assert.Equal(ChrW(8), DecPress(ChrW(8), "12" & separator))
            Assert.Equal(ChrW(0), DecPress("a"c, "12"))

            ' Either mark reads as 12.5, and ChangeComma writes the culture's text back with a
            ' point.
            Assert.Equal(12.5!, CSng(ChangeCommaToSystem("12.5")))
            Assert.Equal(12.5!, CSng(ChangeCommaToSystem("12,5")))
            Assert.Equal("12.5", ChangeComma(CStr(12.5!)))
        Finally
            Thread.CurrentThread.CurrentCulture = saved
        End Try
    End Sub

    <Fact>
    Public Sub ReadRegistryTellsAnAbsentKeyOrValueAsYok()
        ' Deleting with False raises no error when the key is absent; YOK comes back both for a
        ' missing key and for a missing value under a key that exists.
        Registry.CurrentUser.DeleteSubKeyTree("Software\Jalviren\Galdeza", False)
        Assert.Equal("YOK", ReadRegistry(Registry.CurrentUser, "Software\Jalviren\Galdeza", "DefUnit", Nothing))
        WriteRegistry(Registry.CurrentUser, "Software\Jalviren\Galdeza", "DefUnit", "2")
        Assert.Equal("YOK", ReadRegistry(Registry.CurrentUser, "Software\Jalviren\Galdeza", "DefAmount", Nothing))
        Assert.Equal("2", ReadRegistry(Registry.CurrentUser, "Software\Jalviren\Galdeza", "DefUnit", Nothing))
    End Sub
End Class
