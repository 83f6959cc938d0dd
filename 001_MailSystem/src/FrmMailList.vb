' Manages the e-mail addresses of one group through two tables. dtMailTamList holds only the
' group's rows and backs the grid. DtData holds every row for the ApiKey and backs the entry card
' through BsMail. The constructor loads both tables, then puts a blank row on the card. KartKaydet
' writes the card's table and reloads both tables. Grid deletions reach the database only when the
' list is saved or the form closes.
Imports DevExpress.XtraEditors.Controls
Imports Araclar.DBHelper

Public Class FrmMailList
    Private dtMailTamList As New DataTable
    Private DtData As New DataTable
    Private KeyMailID As Integer
    Private LcGrubu As String = String.Empty

    Private Sub cmdMailSil_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles cmdMailSil.ButtonClick
        ' This removes rows from dtMailTamList only; they are written to the database by
        ' cmdListKaydet or when the form closes.
        grdMailListesiList.DeleteSelectedRows()
    End Sub

    Public Sub New(LcGrupAd As String)

        InitializeComponent()
        ' The group must be set before loading, because PbMailListesi filters on it and
        ' BsMail_AddingNew copies it into new rows.
        LcGrubu = LcGrupAd
        PbMailListesi()
        PbVeriYukle()
    End Sub

    Private Sub PbMailListesi()
        On Error GoTo Hata

        ' An error is shown and leaves the grid with the previous or empty table. Quotes in
        ' the group name are doubled for the SQL literal.
        dtMailTamList = DBConn.oFactory.DataAdapter(CommandType.Text, "Select * from TblMail_MailList Where ApiKey = '" & GLCODE.GlApiKey & "' And GrupAd = '" & Replace(LcGrubu, "'", "''") & "'").Tables(0)
        grdMailListesi.DataSource = dtMailTamList
        Exit Sub
Hata:
        MsgBox("Hata oluştu : " & Err.Description, MsgBoxStyle.Critical, "Hata Kodu : " & Err.Number.ToString)
    End Sub

    Private Sub FrmMailList_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Grid changes are written on every close, with no confirmation, through the same call
        ' that cmdListKaydet uses.
        DBConn.oFactory.Fc_Kaydet(dtMailTamList, RecMode.Kapat, "Select * from TblMail_MailList Where KayitID=-1 And ApiKey = '" & GLCODE.GlApiKey & "'")
    End Sub

    Private Sub cmdMailYazdir_Click(sender As Object, e As EventArgs) Handles cmdMailYazdir.Click
        ClsGridControlTools.GridRenkliYazdir(grdMailListesi, "Mail Listesi")
    End Sub

    Private Sub PbVeriYukle()
        DtData = DBConn.oFactory.DataAdapter(CommandType.Text, "Select * from TblMail_MailList Where ApiKey = '" & GLCODE.GlApiKey & "'").Tables(0)
        BsMail.DataSource = DtData
        ' KeyMailID stays 0 until the first insert returns a key. After that, reloads here no
        ' longer add a blank row; cmdKaydet adds one instead.
        If KeyMailID = 0 Then 'Yeni Kayıt Edilecekse
            ' AddNew followed by EndEdit commits the blank row, so DtData reports an Added row
            ' even before anything is typed.
            BsMail.AddNew()
            BsMail.MoveLast()
            BsMail.EndEdit()
        End If
    End Sub

    Private Sub cmdKaydet_Click(sender As Object, e As EventArgs) Handles cmdKaydet.Click
        Dim Cevap As DialogResult = KartKaydet()
        ' If KartKaydet returns None because nothing changed, or Yes after a save, a new blank row
        ' is still added.
        If Cevap = Windows.Forms.DialogResult.No OrElse Cevap = Windows.Forms.DialogResult.Cancel Then Exit Sub
        BsMail.AddNew()
        BsMail.MoveLast()
        BsMail.EndEdit()
        txtEmail.Focus()
    End Sub

    Private Function ZorunluAlanKontroluYap() As Boolean
        If String.IsNullOrEmpty(txtEmail.Text) Then
            MsgBox("Lütfen Email adresini Giriniz.", vbInformation + vbOKOnly, "Uyarı")
            Return (False)
        End If

        Return (True)
    End Function

    Public Function KartKaydet() As DialogResult
        BsMail.EndEdit()
        Dim Cevap As DialogResult
        Dim wd As DevExpress.Utils.WaitDialogForm

        ' Added rows are checked first. When both kinds of change exist, only the insert path with
        ' RecMode.Ekle runs.
        If DtData.GetChanges(DataRowState.Added) IsNot Nothing Then
            Cevap = MessageBox.Show(txtEmail.Text + " EMail Kaydını Eklemek istiyormusunuz.", "Uyarı", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            If Cevap = Windows.Forms.DialogResult.Yes Then
                If Not ZorunluAlanKontroluYap() Then   'Zorunlu alan kontrolü
                    ' A failed check returns Cancel and leaves the unsaved row on the card, so
                    ' cmdKaydet does not add another.
                    Return (Windows.Forms.DialogResult.Cancel)
                End If
                wd = New DevExpress.Utils.WaitDialogForm("Kayıt Ekleniyor.", "Lütfen Bekleyiniz.")
                Try
                    KeyMailID = Convert.ToInt32(DBConn.oFactory.Fc_Kaydet(DtData, RecMode.Ekle, "Select * from TblMail_MailList Where ApiKey = '" & GLCODE.GlApiKey & "'"))
                    ' Both tables are reloaded, so the grid shows the new address and DtData drops
                    ' its pending changes.
                    PbVeriYukle()
                    PbMailListesi()
                Finally
                    wd.Dispose()
                End Try
            End If
            ' Returns the user's answer: Yes after saving, or No/Cancel with nothing written.
            Return (Cevap)
        ElseIf DtData.GetChanges(DataRowState.Modified) IsNot Nothing Then
            Cevap = MessageBox.Show("Değişiklikleri Kaydetmek istiyormusunuz.", "Uyarı", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            If Cevap = Windows.Forms.DialogResult.Yes Then
                If Not ZorunluAlanKontroluYap() Then   'Zorunlu alan kontrolü
                    Return (Windows.Forms.DialogResult.Cancel)
                End If
                wd = New DevExpress.Utils.WaitDialogForm("Değişiklikler Kaydediliyor.", "Lütfen Bekleyiniz.")
                Try
                    DBConn.oFactory.Fc_Kaydet(DtData, RecMode.Guncelle, "Select * from TblMail_MailList Where ApiKey = '" & GLCODE.GlApiKey & "'")
                    PbVeriYukle()
                    PbMailListesi()
                Finally
                    wd.Dispose()
                End Try
            End If
            Return (Cevap)
        End If
        ' None means DtData had no added or modified rows.
        Return (Windows.Forms.DialogResult.None)
    End Function

    ''' <summary>
    ''' New rows carry the ApiKey and group as column defaults; the binding source adds the row itself and
    ''' MoveLast after AddNew points the text boxes at it.
    ''' </summary>
    Private Sub BsMail_AddingNew(sender As Object, e As System.ComponentModel.AddingNewEventArgs) Handles BsMail.AddingNew
        ' The defaults are set on the table's columns, so they also apply to any row added to that
        ' table later.
        Dim dv As DataView = TryCast(BsMail.List, DataView)
        dv.Table.Columns("ApiKey").DefaultValue = GLCODE.GlApiKey
        dv.Table.Columns("GrupAd").DefaultValue = LcGrubu
    End Sub

    Private Sub cmdListKaydet_Click(sender As Object, e As EventArgs) Handles cmdListKaydet.Click
        DBConn.oFactory.Fc_Kaydet(dtMailTamList, RecMode.Kapat, "Select * from TblMail_MailList Where KayitID=-1 And ApiKey = '" & GLCODE.GlApiKey & "'")
    End Sub
End Class
