Imports System.Net
Public Class FrmGuncelleme
    ''' <summary>
    ''' One WebClient lives as long as the form, so handlers attached on earlier clicks stay on it
    ''' until they are removed below.
    ''' </summary>
    Dim client As New WebClient

    Private Sub btnStartDownload_Click(sender As Object, e As EventArgs) Handles btnStartDownload.Click
        btnStartDownload.Enabled = False
        ' Each Sleep blocks the UI thread, so DoEvents is called around it to let the label and
        ' button repaint first.
        Application.DoEvents()
        lbAciklama.Text = "İnternet bağlantınız kontrol ediliyor..."
        Application.DoEvents()
        Threading.Thread.Sleep(3000)
        Application.DoEvents()
        If My.Computer.Network.IsAvailable = True Then
            lbAciklama.Text = "İnternet bağlı.Güncelleme Dosyası İndirilmeye Başlanıyor..."
            ' Durum.Text works as a run flag: "1" means run and "0" means stop (set by cmdIptal).
            ' Both event handlers read it with CDbl.
            Durum.Text = "1"
            Application.DoEvents()
            Threading.Thread.Sleep(3000)
        Else
            MsgBox("Bilgisayarınız İnternete Bağlı Değil. Lütfen Sistemi Kontrol Ediniz.")
            btnStartDownload.Enabled = True
            Application.DoEvents()
            Threading.Thread.Sleep(3000)
            Exit Sub
        End If


        ' Removing before adding keeps repeated clicks from attaching the same handler twice.
        ' RemoveHandler does nothing if the handler is not attached.
        RemoveHandler client.DownloadProgressChanged, AddressOf client_ProgressChanged
        RemoveHandler client.DownloadFileCompleted, AddressOf client_DownloadCompleted
        AddHandler client.DownloadProgressChanged, AddressOf client_ProgressChanged
        AddHandler client.DownloadFileCompleted, AddressOf client_DownloadCompleted

        ' The call returns at once. Progress and completion arrive later through the two handlers.
        client.DownloadFileAsync(New Uri(My.Settings.GuncellemeAdresi & "/dosyalar/TurboSMTPGuncel.exe"), "C:\Torrano_Y\TurboSMTPGuncel.exe")
        lbAciklama.Text = "Güncelleme Dosyası İndirilmeye Başlanıyor..."
        btnStartDownload.Text = "Güncelleme Dosyası İndiriliyor."
        btnStartDownload.Enabled = False
    End Sub
    Private Sub client_ProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs)
        Dim bytesIn1 As Double = Double.Parse(e.BytesReceived.ToString())
        Dim totalBytes1 As Double = Double.Parse(e.TotalBytesToReceive.ToString())
        ' For example, 512000 of 1024000 bytes gives 50, and the label shows "%50  - İndirilen
        ' Boyut : 500 / 1000".
        Dim percentage1 As Double = bytesIn1 / totalBytes1 * 100
        lbAciklama.Text = "%" & Math.Round(percentage1, 2).ToString & "  - İndirilen Boyut : " & Math.Round(bytesIn1 / 1024, 2).ToString & " / " & Math.Round(totalBytes1 / 1024, 2).ToString 'KBye çevirelim 
        Application.DoEvents()


        ' A stop request is only seen here, so the download is cancelled at the next progress
        ' report after cmdIptal is clicked.
        If CDbl(Durum.Text) = 0 Then
            client.CancelAsync()

            progressBar.Value = 0
            lbAciklama.Text = "Güncelleme Durduruldu !"

            Exit Sub
        Else
            ' The percentage is truncated, not rounded, so 49.7 shows as 49.
            progressBar.Value = Integer.Parse(Math.Truncate(percentage1).ToString())
        End If

    End Sub

    Private Sub client_DownloadCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
        ' From here on, any statement that raises an error is skipped and the next one runs.
        On Error Resume Next
        btnStartDownload.Text = "Güncelleme Dosyasını İndir"
        btnStartDownload.Enabled = True
        ' After a user stop, the handler leaves without a message. The button has already been
        ' reset above.
        If CDbl(Durum.Text) = 0 Then
            Exit Sub
        ElseIf e.Error IsNot Nothing Then
            MsgBox("Güncelleme dosyası indirilemedi : " & e.Error.Message, MsgBoxStyle.Critical, "Uyarı")
            Exit Sub
        Else
            Threading.Thread.Sleep(2000)
            lbAciklama.Text = "%" & lbAciklama.Text & " Başarı İle İndirildi."

            Application.DoEvents()

            ' The downloaded file is started, then the login form and this form are closed and the
            ' application ends.
            Shell("C:\Torrano_Y\TurboSMTPGuncel.exe", AppWinStyle.NormalFocus)
            Application.DoEvents()
            Threading.Thread.Sleep(1000)
            Application.DoEvents()
            FrmGirisKart.Close()
            Me.Close()
            Application.[Exit]()

        End If
    End Sub
    Private Sub cmdIptal_Click(sender As Object, e As EventArgs) Handles cmdIptal.Click
        Durum.Text = "0"

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.Close()
    End Sub
End Class
