Public Class UpdateTests
    <Fact>
    Public Sub TheUpdateDownloadsWithProgressCancelStopsItAndCompletionEndsTheProgram()
        Dim wait = Sub(done As Func(Of Boolean))
                       Dim deadline = Now.AddSeconds(30)
                       Do Until done() OrElse Now > deadline
                           Application.DoEvents()
                       Loop
                   End Sub
        ' No update file on the server yet: the failure is shown and the start button works again.
        Using d As New Dialogs(), frm As New FrmGuncelleme
            frm.Show()
            Ctl(Of Button)(frm, "btnStartDownload").PerformClick()
            wait(Function() d.Texts.Count > 0)
            Assert.StartsWith("Güncelleme dosyası indirilemedi", d.Texts.Single())
            Assert.True(Ctl(Of Button)(frm, "btnStartDownload").Enabled)
        End Using
        IO.File.WriteAllBytes(Path.Combine(Data, "web", "TurboSMTPGuncel.exe"), New Byte(8 * 1024 * 1024) {})
        Using d As New Dialogs(), frm As New FrmGuncelleme
            frm.Show()
            Dim bar = Ctl(Of ProgressBar)(frm, "progressBar"), label = Ctl(Of Label)(frm, "lbAciklama")
            Ctl(Of Button)(frm, "btnStartDownload").PerformClick()
            ' 8 MB from the stand-in take seconds: cancel once the bar has moved, before completion.
            wait(Function() bar.Value > 0)
            Assert.StartsWith("%", label.Text)
            Ctl(Of Button)(frm, "cmdIptal").PerformClick()
            wait(Function() label.Text = "Güncelleme Durduruldu !")
            Assert.Equal(0, bar.Value)
        End Using
        ' Completion runs the file (Mono's Shell finds no "C:\..." file, so nothing starts) and
        ' ends the program: every window closed (its quit message taken off the queue).
        Using d As New Dialogs(), frm As New FrmGuncelleme
            frm.Show()
            ' A second click that arrives while the first one waits starts no second download.
            Dim start = Ctl(Of Button)(frm, "btnStartDownload")
            frm.BeginInvoke(New MethodInvoker(AddressOf start.PerformClick))
            start.PerformClick()
            wait(Function() Application.OpenForms.Count = 0)
            Application.DoEvents()
            Assert.Equal(8 * 1024 * 1024 + 1, New FileInfo("C:\Torrano_Y\TurboSMTPGuncel.exe").Length)
            Assert.Equal(3, File.ReadLines(Path.Combine(Data, "web.log")).Count(Function(l) l.StartsWith("GET /dosyalar/")))
        End Using
        IO.File.Delete("C:\Torrano_Y\TurboSMTPGuncel.exe")
    End Sub
End Class
