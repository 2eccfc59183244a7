''' <summary>
''' Checks the Persian date helper and the text cipher: TarikhRuz must return today as a zero-padded
''' year/month/day, CheckTarikh must accept only real dates in that fixed-width form, and UTF-8
''' encryption must change Persian text yet decrypt back to it, empty string included.
''' </summary>
Public Class DateAndCipherTests
    <Fact>
    Public Sub PersianDatesAreCheckedAndWrittenFixedWidth()
        Dim tarikh As New TarikhShamsi
        Assert.Matches("^1[34]\d\d/(0[1-9]|1[0-2])/(0[1-9]|[12]\d|3[01])$", tarikh.TarikhRuz())
        Assert.True(tarikh.CheckTarikh("1403/06/31"))
        Assert.False(tarikh.CheckTarikh("1403/07/31"))
        Assert.True(tarikh.CheckTarikh("1403/12/30"))
        ' 1403/12/30 passes but 1402/12/30 fails, so whether the last month has a 30th day depends
        ' on the year.
        Assert.False(tarikh.CheckTarikh("1402/12/30"))
        Assert.False(tarikh.CheckTarikh("1403/13/01"))
        Assert.False(tarikh.CheckTarikh("1403/1/01"))
        Assert.False(tarikh.CheckTarikh("    /  /  "))
    End Sub

    <Fact>
    Public Sub CipherRoundTripsPersianText()
        Dim stored = CryptionAlgorithm.EncryptTextUsingUTF8("رمز ۱۲۳")
        Assert.NotEqual("رمز ۱۲۳", stored)
        Assert.Equal("رمز ۱۲۳", CryptionAlgorithm.DecryptTextUsingUTF8(stored))
        Assert.Equal("", CryptionAlgorithm.DecryptTextUsingUTF8(CryptionAlgorithm.EncryptTextUsingUTF8("")))
    End Sub
End Class
