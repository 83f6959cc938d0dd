Imports System.Data.SqlClient
Imports System.Reflection
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

' The tests share the program's windows and global state, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The program as its user meets it, against the stand-ins test.sh starts: the database, an
' account of the test's own, the licence file and the login form.
Public Module Program
    Public ReadOnly MainConn As String = Environment.GetEnvironmentVariable("MAIN_CONN")
    Public ReadOnly Ini As String = Path.Combine(Application.StartupPath, "TurboSMTP.ini")

    Public ReadOnly UysConn As String = MainConn.Replace("MailSystem", "UyeKayitDB")
    ' The web services stand-in and the stand-ins' data folder.
    Public ReadOnly Web As String = "http://127.0.0.1:" & Environment.GetEnvironmentVariable("WEB_PORT")
    Public ReadOnly Data As String = Environment.GetEnvironmentVariable("DATA")

    ' Runs SQL on the program's database with @p0, @p1... bound to values; returns what it selects.
    Public Function Db(sql As String, ParamArray values() As Object) As DataTable
        Return Query(MainConn, sql, values)
    End Function

    ' The same on the membership database (UYS).
    Public Function Uys(sql As String, ParamArray values() As Object) As DataTable
        Return Query(UysConn, sql, values)
    End Function

    Private Function Query(conn As String, sql As String, values() As Object) As DataTable
        Using con As New SqlConnection(conn), cmd As New SqlCommand(sql, con)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
            Next
            con.Open()
            Dim dt As New DataTable
            dt.Load(cmd.ExecuteReader())
            Return dt
        End Using
    End Function

    ' The rows Db selects, each as its values joined with "|".
    Public Function Rows(sql As String, ParamArray values() As Object) As String()
        Return Db(sql, values).Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r.ItemArray)).ToArray()
    End Function

    ' The table a grid of the form shows.
    Public Function Rows(frm As Form, grid As String) As DataTable
        Return CType(Ctl(Of GridControl)(frm, grid).DataSource, DataTable)
    End Function

    ' The main view of a grid of the form.
    Public Function View(frm As Form, grid As String) As GridView
        Return CType(Ctl(Of GridControl)(frm, grid).MainView, GridView)
    End Function

    ' Calls the mail API stand-in as the account (form values in name/value pairs).
    Public Function Api(key As String, path As String, ParamArray pairs() As String) As String
        Dim v As New Specialized.NameValueCollection From {{"api_key", key}}
        For i = 0 To pairs.Length - 2 Step 2
            v.Add(pairs(i), pairs(i + 1))
        Next
        Return Text.Encoding.UTF8.GetString(New Net.WebClient().UploadValues(Web & path, v))
    End Function

    Public Function Ctl(Of T As Control)(parent As Control, name As String) As T
        Return CType(parent.Controls.Find(name, True).First(), T)
    End Function

    ' Clicks a main menu button (after Login); returns the newest open window of type T.
    Public Function Menu(Of T As Form)(button As String) As T
        Ctl(Of Button)(Application.OpenForms.OfType(Of FrmAnaMenu)().Last(), button).PerformClick()
        Return Application.OpenForms.OfType(Of T)().LastOrDefault()
    End Function

    ' A cell of a grid as the grid stand-in shows it, the column named by field or by cell editor.
    Public Function Cell(grid As Control, row As Integer, name As String) As DataGridViewCell
        Dim g = grid.Controls.OfType(Of DataGridView)().First()
        Dim col = g.Columns.Cast(Of DataGridViewColumn)().First(Function(c) CType(c.Tag, GridColumn).FieldName = name OrElse CType(c.Tag, GridColumn).ColumnEdit?.Name = name)
        Return g.Rows(row).Cells(col.Index)
    End Function

    ' Raises a control's event as the mouse does, through its protected On... method.
    Public Sub Raise(target As Control, eventName As String, e As EventArgs)
        target.GetType().GetMethod("On" & eventName, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    ' A click on a cell: a button there raises its editor's ButtonClick for that row.
    Public Sub Click(c As DataGridViewCell)
        Raise(c.DataGridView, "CellContentClick", New DataGridViewCellEventArgs(c.ColumnIndex, c.RowIndex))
    End Sub

    ' Writes an account with a key of its own (user "kullanici", password "sifre", SMS account
    ' "ka"/"pwd" with title "08501112233"), the licence file holding that key, and the version
    ' row, then logs in through the login form as a user does, typing user/password. Returns the key.
    Public Function Login(Optional user As String = "kullanici", Optional password As String = "sifre") As String
        Dim key = "T" & Guid.NewGuid().ToString("N").Substring(0, 15)
        Db("INSERT INTO TblMail_Kullanici (ApiKey, KullaniciAd, Sifre, SmsKullanici, SmsSifre, SmsDefaultBaslik, YetkiliKisi, YetkiliCep, YetkiliMail, FirmaAd, ApiGonderimAd, ApiMailAdres, AylikMailLimit, DosyaCalismaTip) VALUES (@p0, 'kullanici', 'sifre', 'ka', 'pwd', '08501112233', N'Ayşe Yılmaz', '905551112233', 'ayse@firma.com', N'Test Firma', N'Test Gönderen', 'bilgi@firma.com', 30000, 1)", key)
        If Db("SELECT * FROM VersiyonKontrol").Rows.Count = 0 Then Db("INSERT INTO VersiyonKontrol (Versiyon) VALUES ('1.0.0')")
        File.WriteAllText(Ini, "[LISANS]" & vbLf & "LisansKod=" & key & vbLf)
        Try
            Dim frm As New FrmGirisKart
            frm.Show()
            Ctl(Of Control)(frm, "txtKullanici").Text = user
            Ctl(Of Control)(frm, "txtSifre").Text = password
            Ctl(Of Button)(frm, "btnGiris").PerformClick()
        Finally
            File.Delete(Ini)
        End Try
        Return key
    End Function
End Module
