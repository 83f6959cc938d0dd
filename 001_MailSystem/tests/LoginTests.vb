Public Class LoginTests
    <Fact>
    Public Sub RightPairOpensTheMainMenuWithTheAccountLoaded()
        Using d As New Dialogs()
            Dim key = Login()
            Assert.Empty(d.Texts)
            Assert.NotNull(Application.OpenForms.OfType(Of FrmAnaMenu)().LastOrDefault())
            Assert.Equal(key, dtKullanici.Rows(0)("ApiKey"))
            Assert.Equal("ka", LcSmsKullanici)
            Assert.Equal("pwd", LcSmsSifre)
        End Using
    End Sub
End Class
