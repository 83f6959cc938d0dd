''' <summary>
''' Form that shows incoming SMS messages in a grid. On load it fills the sender-title list from
''' ModuleSmsGonder.Orjinatorler and preselects a title. The refresh button then fetches that
''' title's messages through PbGelenMesaj, parses them into a DataTable and binds it to the grid.
''' Refresh stops early if no title is selected, so the load step must have set one.
''' </summary>
Public Class FrmGelenSMS

    Private Sub cmdYenile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdYenile.Click


        Dim sTxt As String
        Dim dt As New DataTable()
        dt.Columns.Add("Tarih", Type.GetType("System.String"))
        dt.Columns.Add("CepTelefon", Type.GetType("System.String"))
        dt.Columns.Add("Mesaj", Type.GetType("System.String"))
        dt.Columns.Add("AdSoyad", Type.GetType("System.String"))
        dt.Columns.Add("Firma", Type.GetType("System.String"))

        ' Nothing here means no title was picked, for example because loading failed or no title
        ' starts with "08".
        If IsNothing(txtSmsDefaultBaslik.EditValue) Then
            MsgBox("Sms ayarlarınız gerçekleştirilmemiş. Lütfen ayarlar menüsünden kontrol ediniz.", MsgBoxStyle.Information, "Uyarı")
            Exit Sub
        End If

        Dim SmsStr As String
        SmsStr = MailSystem.ModuleSmsGonder.PbGelenMesaj(txtSmsDefaultBaslik.EditValue)
        ' An empty reply leaves the grid bound to its previous table.
        If SmsStr = "" Then
            Exit Sub
        End If
        ' A two-character reply is an error code for Fc_SmsHataMesaji, not message data.
        If SmsStr.Length = 2 Then
            MsgBox(Fc_SmsHataMesaji(SmsStr))
            Exit Sub
        End If

        Dim strm As IO.StringReader = New System.IO.StringReader(SmsStr)
        While True
            sTxt = strm.ReadLine
            If sTxt Is Nothing Then Exit While
            If sTxt = "" Then
                Continue While
            End If
            ' Fields are tab-separated: index 0 is the date, 1 the mobile number and 2 the text. A
            ' line with fewer than three fields throws on the missing index.
            Dim Alanlar() As String = sTxt.Split(vbTab)
            System.Windows.Forms.Application.DoEvents()
            Dim nrow As DataRow
            nrow = dt.NewRow
            nrow("Tarih") = Alanlar(0)
            nrow("CepTelefon") = Alanlar(1)
            nrow("Mesaj") = Alanlar(2)
            dt.Rows.Add(nrow)
            System.Windows.Forms.Application.DoEvents()
        End While
        grdGelenMesaj.DataSource = dt

    End Sub

    Private Sub FrmGelenSMS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'SMS ayarlarından bir şey girilmemiş ise
        On Error GoTo H
        Dim sDizi As String = ModuleSmsGonder.Orjinatorler
        If sDizi.Length = 2 Then
            MsgBox(Fc_SmsHataMesaji(sDizi))
            Exit Sub
        End If

        Dim Basliklar() As String = sDizi.Split(vbTab)
        txtSmsDefaultBaslik.Properties.Items.Clear()
        For x As Integer = 0 To Basliklar.Count - 1
            Dim Baslik As String = Basliklar(x)
            txtSmsDefaultBaslik.Properties.Items.Add(Baslik)
            ' The length check keeps Substring(0, 2) in range. If several titles start with "08",
            ' the last one stays selected.
            If Baslik.Length > 1 Then
                If Baslik.Substring(0, 2) = "08" Then
                    txtSmsDefaultBaslik.EditValue = Baslik
                End If
            End If
        Next

        Exit Sub
H:
        MsgBox("Sms ayarlarınız gerçekleştirilmemiş. Lütfen ayarlar menüsünden kontrol ediniz.", MsgBoxStyle.Information, "Uyarı")


    End Sub

    Private Sub cmdYazdir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdYazdir.Click
        grdGelenMesaj.ShowPrintPreview()
    End Sub
End Class
