Imports System.Data.SqlClient

' The program as its user meets it, against the stand-ins test.sh starts: the database, an
' account of the test's own, the licence file and the login form.
Public Module Program
    Public ReadOnly MainConn As String = "Data Source=127.0.0.1," & If(Environment.GetEnvironmentVariable("SQL_PORT"), "14330") & ";Initial Catalog=MailSystem;User ID=sa;Password=sa"
    Public ReadOnly Ini As String = Path.Combine(Application.StartupPath, "TurboSMTP.ini")

    ' Runs SQL on the program's database with @p0, @p1... bound to values; returns what it selects.
    Public Function Db(sql As String, ParamArray values() As Object) As DataTable
        Using con As New SqlConnection(MainConn), cmd As New SqlCommand(sql, con)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
            Next
            con.Open()
            Dim dt As New DataTable
            dt.Load(cmd.ExecuteReader())
            Return dt
        End Using
    End Function

    Public Function Ctl(Of T As Control)(parent As Control, name As String) As T
        Return CType(parent.Controls.Find(name, True).First(), T)
    End Function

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
