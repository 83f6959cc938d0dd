Public Class UpdateTests
    <Fact>
    Public Sub TheUpdateDownloadsWithProgressCancelStopsItAndCompletionEndsTheProgram()
        IO.File.WriteAllBytes(Path.Combine(Data, "web", "TurboSMTPGuncel.exe"), New Byte(8 * 1024 * 1024) {})
        Dim wait = Sub(done As Func(Of Boolean))
                       Dim deadline = Now.AddSeconds(30)
                       Do Until done() OrElse Now > deadline
                           Application.DoEvents()
                       Loop
                   End Sub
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
            Ctl(Of Button)(frm, "btnStartDownload").PerformClick()
            wait(Function() Application.OpenForms.Count = 0)
            Application.DoEvents()
            Assert.Equal(8 * 1024 * 1024 + 1, New FileInfo("C:\Torrano_Y\TurboSMTPGuncel.exe").Length)
        End Using
        IO.File.Delete("C:\Torrano_Y\TurboSMTPGuncel.exe")
    End Sub
End Class
