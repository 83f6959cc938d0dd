' Loads the SMS list rows for the current API key and one group name into a grid. It lets the user
' delete or print rows, and on closing hands the bound table to Fc_Kaydet.
Imports Araclar

Public Class FrmSmsListesi
    Dim dtSmsTamList As New DataTable
    Private Sub cmdSmsSil_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles cmdSmsSil.ButtonClick
        ' The grid is bound to dtSmsTamList, so removed rows also change the table that is passed
        ' on when the form closes.
        grdSmsListesiList.DeleteSelectedRows()
    End Sub

    Public Sub New(ByVal LcGrupAd As String)

        ' Tasarımcı bu çağrıyı gerektirir.
        InitializeComponent()

        ' Single quotes are doubled so that the key and group name stay inside their SQL string
        ' literals.
        dtSmsTamList = DBConn.oFactory.DataAdapter(CommandType.Text, "Select * from TblMail_SmsList Where ApiKey = '" & Replace(GLCODE.GlApiKey, "'", "''") & "' And GrupAd = '" & Replace(LcGrupAd, "'", "''") & "'").Tables(0)

        grdSmsListesi.DataSource = dtSmsTamList

    End Sub

    Private Sub FrmSmsListesi_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The KayitID=-1 select is passed together with the edited table.
        DBConn.oFactory.Fc_Kaydet(dtSmsTamList, DBHelper.RecMode.Add, "Select * from TblMail_SmsList Where KayitID=-1 And ApiKey = '" & Replace(GLCODE.GlApiKey, "'", "''") & "'")
    End Sub

    Private Sub cmdMailYazdir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMailYazdir.Click
        ClsGridControlTools.GridRenkliYazdir(grdSmsListesi, "Sms Listesi")
    End Sub
End Class
