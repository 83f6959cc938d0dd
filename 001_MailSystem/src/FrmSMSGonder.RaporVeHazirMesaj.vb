' Handlers on the SMS form for cancelling a queued message package, showing each number's delivery
' status, keeping saved message texts, and printing grids. The package handlers take PAKETKOD from
' the focused row of grdListSecili and pass it to helper functions, then read the text reply by
' its first character or its length. The saved-text handlers insert into or delete from
' TblMail_MailImza for the current GLCODE.GlApiKey, then call PbImzaGetir to reload the list.
' Picking a saved text copies its content into txtMesaj.
Imports Araclar
Partial Public Class FrmSMSGonder
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub cmdIleriTarihMesajIptal_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles cmdIleriTarihMesajIptal.ButtonClick
        If MsgBox("Seçili mesaj kaydını iptal etmek istediğinize emin misiniz?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Beklemede İPTAL") = MsgBoxResult.No Then Exit Sub
        Dim PAKETKOD As String = grdListSecili.GetRowCellValue(grdListSecili.FocusedRowHandle, "PAKETKOD")
        Dim sondurum As String = FcSmsIptal(PAKETKOD)
        ' A reply that starts with "$" counts as success. The shown count drops the first
        ' character and the last two: "$15ab" gives Substring(1, 2), which is "15". Any other
        ' reply, including an empty one, shows the failure message.
        If Mid(sondurum, 1, 1) = "$" Then
            MsgBox("İptal işlemi başarı ile gerçekleştirilmiştir." & sondurum.Substring(1, sondurum.Length - 3) & " Adet Kontürünüz geri yüklenmiştir.", MsgBoxStyle.Information, "Uyarı") : Exit Sub
        Else
            MsgBox("İptal işlemi gerçekleştirilemedi.", MsgBoxStyle.Critical, "Uyarı") : Exit Sub
        End If
    End Sub

    Private Sub cmdSmsDetayDurum_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles cmdSmsDetayDurum.ButtonClick
        Dim PAKETKOD As String = grdListSecili.GetRowCellValue(grdListSecili.FocusedRowHandle, "PAKETKOD")
        Dim line As String
        Dim items As String()
        ' The two string columns hold the rows parsed from the report, one row for each reply
        ' line.
        Dim dt As New DataTable
        Dim dtrow As DataRow
        dt.Columns.Add("CEPTELEFONU", Type.GetType("System.String"))
        dt.Columns.Add("DURUM", Type.GetType("System.String"))
        Dim sondurum As String = SmsPaketDurumRapor(PAKETKOD)
        ' No reply (already shown) or a two-character error code is not report data.
        If sondurum Is Nothing Then Exit Sub
        If sondurum.Length = 2 Then MsgBox(Fc_SmsHataMesaji(sondurum)) : Exit Sub
        Using sr As New IO.StringReader(sondurum)
            Do
                line = sr.ReadLine()
                If line Is Nothing Then Exit Do
                ' Each report line is split on single spaces. The first field is the phone number,
                ' and the second is a status code that FcSMSDetayDurum turns into text.
                items = line.Split(New [Char]() {" "c})
                dtrow = dt.NewRow()
                dtrow("CEPTELEFONU") = items(0)
                dtrow("DURUM") = FcSMSDetayDurum(items(1))
                dt.Rows.Add(dtrow)
            Loop
        End Using
        ' The new table replaces whatever detail rows were bound before.
        grdMesajDetay.DataSource = dt
    End Sub

    Private Sub cmdHazirMesajEkle_Click(sender As Object, e As EventArgs) Handles cmdHazirMesajEkle.Click
        ' An empty message is rejected before the subject is asked for.
        If IsNothing(txtMesaj.Text) Or txtMesaj.Text.Length < 1 Then MsgBox("Lütfen imza için mesaj girişi yapınız.", vbInformation + vbOKOnly, "Uyarı") : txtMesaj.Focus() : Exit Sub
        Dim deger As String = InputBox("Lütfen mesaj konusunu giriniz.", "Mesaj Kısa Konusu", "")
        ' InputBox returns an empty string on Cancel, so cancelling also ends here without saving.
        If deger.Length < 1 Then MsgBox("Lütfen konu girişi yapınız.Mesajınız kaydedilmedi.") : Exit Sub
        Dim newRow As DataRow = dtApiImza.NewRow
        newRow("ApiKey") = GLCODE.GlApiKey
        newRow("ApiTip") = 3
        newRow("ApiKonu") = deger
        newRow("ApiIcerik") = txtMesaj.Text
        dtApiImza.Rows.Add(newRow)
        ' Single quotes in the key are doubled so that it fits inside the SQL string literal.
        oFactory.Fc_Kaydet(dtApiImza, DBHelper.RecMode.Insert, "Select * from TblMail_MailImza Where ApiSira=-1 And ApiKey = '" & Replace(GLCODE.GlApiKey, "'", "''") & "'")
        PbImzaGetir()
    End Sub

    Private Sub cmdApiImzaSil_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles cmdApiImzaSil.ButtonClick
        ' ApiSira is read before the confirmation so the prompt and the delete use the same
        ' focused row.
        Dim ApiSira As String = grdApiImzaList.GetRowCellValue(grdApiImzaList.FocusedRowHandle, "ApiSira")
        If MsgBox(grdApiImzaList.GetRowCellValue(grdApiImzaList.FocusedRowHandle, "ApiKonu") & " İmza kaydını silmek istediğinize emin misiniz?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Önemli Uyarı") = MsgBoxResult.No Then Exit Sub
        ' Val turns a non-numeric ApiSira into 0. The delete is limited to rows of the current
        ' ApiKey.
        oFactory.ExecuteNonQuery(CommandType.Text, "Delete From TblMail_MailImza Where ApiKey = '" & Replace(GLCODE.GlApiKey, "'", "''") & "' And ApiSira = " & Val(ApiSira))
        PbImzaGetir()
    End Sub

    Private Sub cmdApiImza_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles cmdApiImza.ButtonClick
        ' Any error while reading the focused cell is ignored.
        On Error Resume Next
        Dim deger As String = grdApiImzaList.GetRowCellValue(grdApiImzaList.FocusedRowHandle, "ApiIcerik")
        txtMesaj.Text = deger
    End Sub

    Private Sub cmdGonderimMaster_Click(sender As Object, e As EventArgs) Handles cmdGonderimMaster.Click
        ' Prints the grid with its colours under the given title.
        ClsGridControlTools.GridRenkliYazdir(grdList, "Mail Listesi")
    End Sub

    Private Sub cmdGonderimDetay_Click(sender As Object, e As EventArgs) Handles cmdGonderimDetay.Click
        ClsGridControlTools.GridRenkliYazdir(grdMesajDetay, "Mail Listesi")
    End Sub
End Class
