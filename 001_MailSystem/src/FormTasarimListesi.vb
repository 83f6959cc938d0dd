' Lets the user insert saved signatures or designs into the compose form's mail body, or delete
' them, using rows from TblMail_MailImza for the current GLCODE.GlApiKey. PbImzaGetir loads one
' DataTable that both grids share, and each grid view filters it by ApiTip: 1 for signatures and 2
' for designs. The form's Load and every delete call PbImzaGetir, so both grids are rebuilt from
' the database.
Imports System.Text

Public Class FormTasarimListesi
    ''' <summary>
    ''' The single table behind both grids, replaced rather than updated on each reload.
    ''' </summary>
    Dim dtApiImzalar As New DataTable

    Private Sub cmdApiImza_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles cmdApiImza.ButtonClick
        On Error Resume Next
        Dim strApiIcerik As String = grdApiImzaList.GetRowCellValue(grdApiImzaList.FocusedRowHandle, "ApiIcerik")
        Dim ObjSB As New StringBuilder(2000)
        ' The signature goes after the existing body, so each click appends another copy.
        ObjSB.Append(FrmMailGonder.txtMailHTML.BodyHtml)
        ObjSB.Append(strApiIcerik)
        FrmMailGonder.txtMailHTML.BodyHtml = ObjSB.ToString
    End Sub

    Private Sub cmdApiImzaSil_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles cmdApiImzaSil.ButtonClick
        Dim strSira As String = grdApiImzaList.GetRowCellValue(grdApiImzaList.FocusedRowHandle, "ApiSira")
        Dim intCevap As Integer = MsgBox(grdApiImzaList.GetRowCellValue(grdApiImzaList.FocusedRowHandle, "ApiKonu") & " İmza kaydını silmek istediğinize emin misiniz?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Önemli Uyarı")
        ' Only a No answer cancels; a Yes goes on to the delete.
        If intCevap = vbNo Then
            Exit Sub
        Else
            ' SİL
            Dim lngSira As Long
            ' An empty or non-numeric ApiSira ends the delete, so only a parsed number reaches the
            ' SQL text.
            If Not Long.TryParse(strSira, lngSira) Then Exit Sub
            ' Single quotes in the key are doubled so it fits inside the quoted SQL literal.
            DBConn.oFactory.ExecuteNonQuery(CommandType.Text, "Delete From TblMail_MailImza Where ApiKey = '" & Replace(GLCODE.GlApiKey, "'", "''") & "' And ApiSira = " & lngSira)
            PbImzaGetir()
        End If
    End Sub

    Private Sub PbImzaGetir()
        dtApiImzalar = DBConn.oFactory.DataAdapter(CommandType.Text, "Select * From TblMail_MailImza Where ApiKey ='" & Replace(GLCODE.GlApiKey, "'", "''") & "'").Tables(0)
        grdApiImza.DataSource = dtApiImzalar
        ' The shared rows are split by view filter, so both grids hold the same table.
        grdApiImzaList.ActiveFilterString = "ApiTip =1"
        '-----
        grdApiTasarimlar.DataSource = dtApiImzalar
        grdApiTasarimlarList.ActiveFilterString = "ApiTip =2"
    End Sub

    Private Sub cmdApiTasarim_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles cmdApiTasarim.ButtonClick
        On Error Resume Next
        Dim strApiIcerik As String = grdApiTasarimlarList.GetRowCellValue(grdApiTasarimlarList.FocusedRowHandle, "ApiIcerik")
        ' A design replaces the body and subject instead of appending.
        FrmMailGonder.txtMailHTML.BodyHtml = strApiIcerik
        FrmMailGonder.txtMailKonu.Text = grdApiTasarimlarList.GetRowCellValue(grdApiTasarimlarList.FocusedRowHandle, "ApiKonu")
    End Sub

    Private Sub cmdApiTasarimSil_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles cmdApiTasarimSil.ButtonClick
        Dim strSira As String = grdApiTasarimlarList.GetRowCellValue(grdApiTasarimlarList.FocusedRowHandle, "ApiSira")
        Dim intCevap As Integer = MsgBox(grdApiTasarimlarList.GetRowCellValue(grdApiTasarimlarList.FocusedRowHandle, "ApiKonu") & " Tasarım kaydını silmek istediğinize emin misiniz?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Önemli Uyarı")
        If intCevap = vbNo Then
            Exit Sub
        Else
            Dim lngSira As Long
            If Not Long.TryParse(strSira, lngSira) Then Exit Sub
            ' Uses the same statement as the signature delete, since both kinds share one table.
            DBConn.oFactory.ExecuteNonQuery(CommandType.Text, "Delete From TblMail_MailImza Where ApiKey = '" & Replace(GLCODE.GlApiKey, "'", "''") & "' And ApiSira = " & lngSira)
            PbImzaGetir()
        End If
    End Sub

    Private Sub FormTasarimListesi_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        PbImzaGetir()
    End Sub
End Class
