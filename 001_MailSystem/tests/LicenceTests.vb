''' <summary>
''' Checks what FrmGirisKart does while it is being constructed, depending on the licence ini file.
''' Without the file, a message is shown and the form disposes itself. With the file, the key goes
''' into GlApiKey and DBHelper receives the main connection string.
''' </summary>
Public Class LicenceTests
    <Fact>
    Public Sub WithoutLicenceFileTheLoginShowsTheMessageAndCloses()
        File.Delete(Ini)
        Using d As New Dialogs()
            Dim frm As New FrmGirisKart
            Assert.Equal("Lisans Dosyanız Bulunmamaktadır.Lütfen...", d.Texts(0))
            Assert.True(frm.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub WithLicenceFileTheKeyIsKeptAndTheConnectionFetched()
        File.WriteAllText(Ini, "[LISANS]" & vbLf & "LisansKod=TESTKEY-1" & vbLf)
        Try
            Using d As New Dialogs()
                Dim frm As New FrmGirisKart
                Assert.Equal("TESTKEY-1", GlApiKey)
                Assert.Equal(MainConn, Araclar.DBHelper.S_CONNECTION)
                frm.Dispose()
            End Using
        Finally
            File.Delete(Ini)
        End Try
    End Sub
End Class
