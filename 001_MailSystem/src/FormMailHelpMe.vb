''' <summary>
''' Help for the mail form: the placeholders the mail code fills for each recipient.
''' </summary>
Public Class FormMailHelpMe
    Inherits Form

    Public Sub New()
        Text = "Yardım"
        Size = New Size(480, 300)
        StartPosition = FormStartPosition.CenterParent
        Controls.Add(New TextBox With {.Multiline = True, .ReadOnly = True, .Dock = DockStyle.Fill, .Text =
            "Mail içeriğine yazılan alanlar her alıcı için gönderim listesindeki değeriyle doldurulur:" & vbCrLf & vbCrLf &
            "{AdSoyad}  : Ad Soyad" & vbCrLf &
            "{FirmaAd}  : Firma Adı" & vbCrLf &
            "{OzelAlan1} - {OzelAlan5}  : Özel Alan 1 - 5" & vbCrLf & vbCrLf &
            "Alanları editörün üstündeki düğmelerle imlecin olduğu yere ekleyebilirsiniz."})
    End Sub
End Class
