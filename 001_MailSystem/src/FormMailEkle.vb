''' <summary>
''' Lets the user paste e-mail addresses and store them as rows of TblMail_MailList under the
''' current GLCODE.GlApiKey, each with a group name. cmdMailKaydet_Click reads the box as a loose
''' list of addresses: it splits it on common separators, drops repeats and any address
''' GLCODE.FcMailDogrula rejects, and gives every row the same group. cmdAdresBilgiKontrol_Click
''' reads it as tab-separated rows whose columns follow the order of the headers in ListSecilen.
''' txtEkleGrupCins sets where the group comes from: 1 means an existing group from the list loaded
''' when the form opens, 2 means a typed name. Both paths add rows to a table fetched with the
''' KayitID=-1 query and pass it to DBConn.oFactory.Fc_Kaydet in InsUp mode.
''' </summary>
Public Class FormMailEkle
    ''' <summary>
    ''' Holds one row per group of the current ApiKey, with its address count. PbMailGruplariYukle
    ''' fills it and binds it to txtEkleMailGrup.
    ''' </summary>
    Dim DtMailGrup As New DataTable
    Private Sub cmdYeniAdres_Click(sender As Object, e As EventArgs) Handles cmdYeniAdres.Click
        txtEkleGrupAd.Text = String.Empty
        ' Value 1 puts the form back into "existing group" mode. DBNull clears the chosen group,
        ' so the save checks ask for a new choice.
        txtEkleGrupCins.EditValue = 1
        txtEkleMailGrup.EditValue = DBNull.Value
        txtMailList.Text = String.Empty
    End Sub
    Private Sub PbMailGruplariYukle()
        ' Groups this key's addresses by GrupAd and counts KayitID per group, with a constant 0
        ' Secim column. Single quotes in the key are doubled so the key cannot end the SQL
        ' literal. The list is loaded only from FormMailEkle_Load.
        DtMailGrup = DBConn.oFactory.DataAdapter(CommandType.Text, "Select 0 As Secim,GrupAd,Count(KayitID) as Sayisi From TblMail_MailList Where ApiKey ='" & Replace(GLCODE.GlApiKey, "'", "''") & "'  Group By GrupAd").Tables(0)
        txtEkleMailGrup.Properties.DataSource = DtMailGrup
    End Sub
    Private Sub cmdMailKaydet_Click(sender As Object, e As EventArgs) Handles cmdMailKaydet.Click
        ' An error shows its message and leaves the addresses in the box, nothing saved.
        On Error GoTo Hata

        ' Under five characters cannot hold a usable address. Stopping here means no database call
        ' is made for an empty box.
        If txtMailList.Text.Length < 5 Then
            MsgBox("Lütfen mail girişi yapınız.", MsgBoxStyle.Information, "Uyarı")
            txtMailList.Focus()
            Exit Sub
        End If

        ' In mode 1 the group comes from the picker, so a missing selection (Nothing or DBNull)
        ' stops the save before any row is built.
        If txtEkleGrupCins.EditValue = 1 And (IsNothing(txtEkleMailGrup.EditValue) OrElse IsDBNull(txtEkleMailGrup.EditValue)) Then
            MsgBox("Lütfen grup seçimi yapınız.", MsgBoxStyle.Information, "Uyarı")
            txtEkleMailGrup.Focus()
            Exit Sub
        End If


        If txtEkleGrupCins.EditValue = 2 And txtEkleGrupAd.Text.Length = 0 Then
            MsgBox("Lütfen paket için bir grup adı giriniz.", MsgBoxStyle.Information, "Uyarı")
            txtEkleGrupAd.Focus()
            Exit Sub
        End If

        ' The rows are built on this query's result, so NewRow gets the columns of
        ' TblMail_MailList.
        Dim Dt As DataTable = DBConn.oFactory.DataAdapter(CommandType.Text, "Select * from TblMail_MailList Where  KayitID=-1  And ApiKey = '" & Replace(GLCODE.GlApiKey, "'", "''") & "'").Tables(0)

        prgDurum.Visible = True
        Application.DoEvents()
        Dim Mails As ArrayList
        Dim Mail As String, LastMail As String
        Dim Nw As String = ""
        Nw = txtMailList.Text

        Nw = Replace(Nw, vbTab, ";")
        Nw = Replace(Nw, ControlChars.Quote, ";")
        Nw = Replace(Nw, ",", ";")
        Nw = Replace(Nw, " ", ";")

        ' Taken together, the next three lines turn each carriage return into ';', and the line
        ' after them deletes line feeds. A pasted CRLF line break therefore becomes a single
        ' separator.
        Nw = Replace(Nw, ",", vbCr)
        Nw = Replace(Nw, ";", vbCr)
        Nw = Replace(Nw, vbCr, ";")
        Nw = Replace(Nw, vbLf, "")
        Nw = Replace(Nw, " ", "")

        Nw = Replace(Nw, "ı", "i")
        Nw = Replace(Nw, "İ", "i")
        Nw = Replace(Nw, "ş", "s")
        Nw = Replace(Nw, "ğ", "g")
        Nw = Replace(Nw, "ü", "u")
        Nw = Replace(Nw, "ö", "o")
        Nw = Replace(Nw, "ç", "c")

        Mails = New ArrayList(Split(Nw, ";"))
        Mail = ""
        LastMail = ""
        Dim Drr As DataRow
        Dim X As Integer
        ' Sorting puts equal addresses next to each other. Comparing each address with LastMail is
        ' then enough to skip repeats.
        Mails.Sort()
        For X = 0 To Mails.Count - 1
            Mail = Mails.Item(X).ToString
            ' Items of five characters or fewer, including the empty strings between two
            ' separators, are ignored.
            If Mail.Length > 5 Then
                If LastMail = Mail Then Continue For
                If GLCODE.FcMailDogrula(Mail) = True Then
                    Drr = Dt.NewRow
                    Drr("ApiKey") = GLCODE.GlApiKey
                    ' Mode 1 uses the picked group. Any other mode uses the typed name.
                    Drr("GrupAd") = IIf(txtEkleGrupCins.EditValue = 1, txtEkleMailGrup.EditValue, txtEkleGrupAd.Text)
                    Drr("EMailAdres") = Mail
                    Dt.Rows.Add(Drr)
                    ' X is the position in the sorted list, so the count also includes items that
                    ' were skipped.
                    prgDurum.Text = X.ToString & "  Kontrol Ediliyor..."
                    Application.DoEvents()
                    LastMail = Mail
                End If
            End If
        Next
        prgDurum.Text = "Kayıt Ediliyor... Lütfen Bekleyiniz..."
        prgDurum.Visible = True
        Application.DoEvents()
        Threading.Thread.Sleep(10)
        Application.DoEvents()
        ' The same ApiKey-filtered query is passed along with the rows, so the helper can work on
        ' the same table.
        DBConn.oFactory.Fc_Kaydet(Dt, Araclar.DBHelper.RecMode.InsUp, "Select * from TblMail_MailList Where KayitID=-1 And ApiKey = '" & Replace(GLCODE.GlApiKey, "'", "''") & "'")
        prgDurum.Visible = False
        ' The inputs are cleared only after the save returns. The chosen group in the picker is
        ' kept.
        txtMailList.Text = String.Empty
        txtEkleGrupAd.Text = String.Empty
        Exit Sub

Hata:
        prgDurum.Visible = False
        MsgBox("Hata oluştu : " & Err.Description, MsgBoxStyle.Critical, "Hata Kodu : " & Err.Number.ToString)
    End Sub
    Private Sub cmdAdresBilgiKontrol_Click(sender As Object, e As EventArgs) Handles cmdAdresBilgiKontrol.Click
        On Error GoTo hata
        Dim LcMail As String
        ' Counts the rows that reached the add step, and the error message shows this count. If a
        ' row fails while its fields are filled, the count is still the number of rows added
        ' before it.
        Dim recin As Integer = 0
        If GLCODE.NzStr(txtMailList.Text, "").ToString.Length < 5 Then
            MsgBox("Lütfen mail listenizi giriniz veya excel'den yapıştırınız.", MsgBoxStyle.Information, "Uyarı")
            Exit Sub
        End If
        Dim LcTxt As String = txtMailList.Text
        Dim LcRow As String
        Dim LcSayac As Integer = 0
        Using rdr As New IO.StringReader(LcTxt)
            Dim LcInxGrup As Integer = -1
            Dim lcinxad As Integer = -1, lcinxfirma As Integer = -1, lcinxmail As Integer = -1, lcinxozel1 As Integer = -1, lcinxozel2 As Integer = -1, lcinxozel3 As Integer = -1, lcinxozel4 As Integer = -1
            Dim LcInxOzel5 As Integer = -1
            Dim i As Integer = -1
            For i = 0 To ListSecilen.Items.Count - 1
                If ListSecilen.Items.Item(i) = "Mail" Then lcinxmail = i
                If ListSecilen.Items.Item(i) = "AdSoyad" Then lcinxad = i
                If ListSecilen.Items.Item(i) = "Firma" Then lcinxfirma = i
                If ListSecilen.Items.Item(i) = "Grup" Then LcInxGrup = i
                If ListSecilen.Items.Item(i) = "Ozelalan1" Then lcinxozel1 = i
                If ListSecilen.Items.Item(i) = "Ozelalan2" Then lcinxozel2 = i
                If ListSecilen.Items.Item(i) = "Ozelalan3" Then lcinxozel3 = i
                If ListSecilen.Items.Item(i) = "Ozelalan4" Then lcinxozel4 = i
                If ListSecilen.Items.Item(i) = "Ozelalan5" Then LcInxOzel5 = i
            Next
            Dim LcDt As DataTable
            prgDurum.Visible = True
            ' The rows are built on this query's result, so NewRow gets the columns of
            ' TblMail_MailList.
            LcDt = DBConn.oFactory.DataAdapter(CommandType.Text, "Select * from TblMail_MailList Where  KayitID=-1  And ApiKey = '" & Replace(GLCODE.GlApiKey, "'", "''") & "'").Tables(0)
            Do
                LcRow = rdr.ReadLine
                If LcRow Is Nothing Then Exit Do
                If LcRow = "" Then Continue Do
                Dim LcArray() As String
                LcArray = LcRow.Split(vbTab)
                ' One row whose column count does not match the header count ends the whole
                ' import. The save comes after the loop, so none of the earlier rows are saved.
                If LcArray.Length <> ListSecilen.Items.Count Then
                    MsgBox("Aktarılacak veri alan sütun adeti ile, seçilmiş başlık adetleri birbirlerini tutmamaktadır. Lütfen kontrol ediniz." & vbCrLf & "Aktarılacak Veri Başlık Adeti : " & LcArray.Length.ToString & vbCrLf & "Seçilmiş Veri Başlık Adeti : " & ListSecilen.Items.Count.ToString)
                    Exit Sub
                End If
                Application.DoEvents()
                Dim Drr As DataRow = LcDt.NewRow
                Drr("ApiKey") = GLCODE.GlApiKey
                If lcinxmail > -1 Then
                    ' A mail cell under three characters skips the row. Unlike
                    ' cmdMailKaydet_Click, this path runs no FcMailDogrula check and no duplicate
                    ' check.
                    If LcArray(lcinxmail).ToString.Length < 3 Then Continue Do
                    LcMail = FcMailDuzelt(LcArray(lcinxmail))
                    If Not IsNothing(LcMail) Then Drr("EMailAdres") = LcMail
                End If
                If lcinxad > -1 Then
                    If LcArray(lcinxad).Length > 0 Then Drr("AdSoyad") = LcArray(lcinxad)
                End If
                If lcinxfirma > -1 Then
                    If LcArray(lcinxfirma).Length > 0 Then Drr("FirmaAd") = LcArray(lcinxfirma)
                End If
                ' A selected Grup column gives each row its own group, and an empty cell leaves
                ' GrupAd unset. Without that column, the form's mode supplies one group for all
                ' rows.
                If LcInxGrup > -1 Then
                    If LcArray(LcInxGrup).Length > 0 Then Drr("GrupAd") = LcArray(LcInxGrup)
                Else
                    ' These checks run for each row, so a missing group already stops the import
                    ' at the first data row, before anything is saved.
                    If txtEkleGrupCins.EditValue = 1 Then
                        If IsNothing(txtEkleMailGrup.EditValue) OrElse IsDBNull(txtEkleMailGrup.EditValue) Then _
                            MsgBox("Lütfen grup seçimi yapınız.", MsgBoxStyle.Information, "Uyarı") : txtEkleMailGrup.Focus() : Exit Sub
                        Drr("GrupAd") = txtEkleMailGrup.EditValue
                    Else
                        If txtEkleGrupAd.Text.Length > 0 Then Drr("GrupAd") = txtEkleGrupAd.Text Else _
                            MsgBox("Mail grup adı giriniz.", MsgBoxStyle.Information, "Uyarı") : txtEkleGrupAd.Focus() : Exit Sub
                    End If
                End If
                If lcinxozel1 > -1 Then
                    If LcArray(lcinxozel1).Length > 0 Then Drr("OzelAlan1") = LcArray(lcinxozel1)
                End If
                If lcinxozel2 > -1 Then
                    If LcArray(lcinxozel2).Length > 0 Then Drr("OzelAlan2") = LcArray(lcinxozel2)
                End If
                If lcinxozel3 > -1 Then
                    If LcArray(lcinxozel3).Length > 0 Then Drr("OzelAlan3") = LcArray(lcinxozel3)
                End If
                If lcinxozel4 > -1 Then
                    If LcArray(lcinxozel4).Length > 0 Then Drr("OzelAlan4") = LcArray(lcinxozel4)
                End If
                If LcInxOzel5 > -1 Then
                    If LcArray(LcInxOzel5).Length > 0 Then Drr("OzelAlan5") = LcArray(LcInxOzel5)
                End If
                recin += 1
                LcDt.Rows.Add(Drr)
                LcSayac += 1
                prgDurum.Text = LcSayac.ToString & "  Kontrol Ediliyor..."
                Application.DoEvents()
            Loop
            ' Saving happens only after every line has been read, so the import is saved as one
            ' batch.
            DBConn.oFactory.Fc_Kaydet(LcDt, Araclar.DBHelper.RecMode.InsUp, "Select * from TblMail_MailList Where KayitID=-1 And ApiKey = '" & Replace(GLCODE.GlApiKey, "'", "''") & "'")
            prgDurum.Visible = False
            txtMailList.Text = String.Empty
            txtEkleGrupAd.Text = String.Empty
        End Using
        Exit Sub

' After the message the import stops: nothing is saved and the pasted rows stay in the box.
hata:   MsgBox("Hata Sırası : " & recin.ToString & vbCrLf & Err.Description, MsgBoxStyle.Critical, "Hata Kodu : " & Err.Number.ToString)
        prgDurum.Visible = False
    End Sub

    ''' <summary>
    ''' Makes the same seven-character ASCII replacement as cmdMailKaydet_Click and returns the
    ''' changed copy. Other characters pass through unchanged.
    ''' </summary>
    Private Function FcMailDuzelt(ByVal LcMail As String) As String
        LcMail = Replace(LcMail, "ı", "i")
        LcMail = Replace(LcMail, "İ", "i")
        LcMail = Replace(LcMail, "ş", "s")
        LcMail = Replace(LcMail, "ğ", "g")
        LcMail = Replace(LcMail, "ü", "u")
        LcMail = Replace(LcMail, "ö", "o")
        LcMail = Replace(LcMail, "ç", "c")
        Return LcMail
    End Function
    Private Sub txtEkleGrupCins_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtEkleGrupCins.SelectedIndexChanged
        ' Shows only the input that the save code reads in each mode. Mode 3 hides both inputs,
        ' and values other than 1 to 3 leave the visibility as it is.
        Select Case txtEkleGrupCins.EditValue
            Case 1
                txtEkleGrupAd.Visible = False
                txtEkleMailGrup.Visible = True
            Case 2
                txtEkleGrupAd.Visible = True
                txtEkleMailGrup.Visible = False
            Case 3
                txtEkleGrupAd.Visible = False
                txtEkleMailGrup.Visible = False
        End Select
    End Sub
    Private Sub ListSecim_DoubleClick(sender As Object, e As EventArgs) Handles ListSecim.DoubleClick
        If IsNothing(ListSecim.SelectedItem) = True Then Exit Sub
        ' The item is moved, not copied, and it is added at the end of ListSecilen. The order of
        ' double-clicks therefore sets the column order that pasted rows must follow.
        ListSecilen.Items.Add(ListSecim.SelectedItem)
        ListSecim.Items.Remove(ListSecim.SelectedItem)
    End Sub

    Private Sub ListSecilen_DoubleClick(sender As Object, e As EventArgs) Handles ListSecilen.DoubleClick
        If IsNothing(ListSecilen.SelectedItem) = True Then Exit Sub
        ' Moving the header back removes its column from what cmdAdresBilgiKontrol_Click expects.
        ListSecim.Items.Add(ListSecilen.SelectedItem)
        ListSecilen.Items.Remove(ListSecilen.SelectedItem)
    End Sub

    Private Sub FormMailEkle_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fills the group picker once. It is not refreshed after a save.
        PbMailGruplariYukle()
    End Sub
End Class
