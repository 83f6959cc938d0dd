' Pulls three recipient lists (bounced, complaint, unsubscribed) from the mail service's HTTP API
' into a grid, then removes those addresses from member records in the UYS database. Load finds
' the current user's row by API key and decrypts that row's UYS connection string into
' strConnString. The list button fills DtHatali. The correction button reads members into
' DtMailler, edits them in memory and writes them back only after a second confirmation. The list
' must be fetched first, or the correction stops on an empty DtHatali.
Imports System.IO
Imports System.Text
Imports System.Xml

Public Class FormUYSHataliMailKontrol
    ''' <summary>
    ''' Set only in Load, and only when a user row with a UYS connection value exists; otherwise it
    ''' stays empty.
    ''' </summary>
    Dim strConnString As String = String.Empty
    ''' <summary>
    ''' One row per address from the API, holding the address and a reason text. The same object
    ''' stays bound to the grid.
    ''' </summary>
    Dim DtHatali As New DataTable()
    Dim DtMailler As New DataTable()
    Private Sub cmdHataliMailList_Click(sender As Object, e As EventArgs) Handles cmdHataliMailList.Click
        If MsgBox("UYS ile TurboSMTP programı mail doğrulama kontrolünün yapılmasını onaylıyormusunuz ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Uyarı") = MsgBoxResult.No Then
            Exit Sub
        End If
        PbHataListesiGetir()
    End Sub

    Private Sub cmdDuzeltmeIslemi_Click(sender As Object, e As EventArgs) Handles cmdDuzeltmeIslemi.Click
        ' Load can exit early without setting strConnString, so the user row is checked again here
        ' before any database call.
        If GLCODE.dtKullanici.Rows.Count = 0 OrElse IsDBNull(GLCODE.dtKullanici.Rows(0).Item("UYSVeritabaniBaglanti")) Then
            MsgBox("UYS Veritabanı bağlantı işleminiz yapılmamıştır." & vbCrLf & "UYS bağlantılı olarak çalışmak istiyorsanız lütfen Örnek Yazılım Destek : 555 010 00 00 telefonundan ulaşarak isteğinizi belirtiniz.", MsgBoxStyle.Information, "Uyarı")
            Exit Sub
        End If
        Dim Hatali As String = String.Empty
        ' These are set through the type name, as type-level settings, before the helper instance
        ' is created and used.
        DbHelperExt.S_CONNECTIONEXC = strConnString
        DbHelperExt.S_PROVIDEREXC = "System.Data.SqlClient"
        Dim Db As New DbHelperExt
        ' Also stops when the list button was never pressed, since DtHatali then has no rows.
        If DtHatali.Rows.Count = 0 Then
            MsgBox("Hatalı mail kaydı bulunamadı.İşlem Sonlandırılacaktır.", MsgBoxStyle.Information, "Uyarı")
            Exit Sub
        End If
        ' A SubeID above -1 limits members to that DernekID. For example, 3 gives "... And
        ' DernekID =3". Any value of -1 or lower reads all members whose address field is longer
        ' than 5 characters.
        Dim SubeID As Integer = GLCODE.dtKullanici.Rows(0).Item("SubeID")
        Dim strSql As String = "SELECT UyeID,  EMailAdres, OzelAlan15,ChEmail FROM M_UyeKart Where len(EMailAdres)>5 "
        If SubeID > -1 Then
            strSql = "SELECT UyeID,  EMailAdres, OzelAlan15,ChEmail FROM M_UyeKart Where  len(EMailAdres)>5 And DernekID =" & SubeID.ToString
        End If
        ' Reloaded on every click, so edits left by an earlier declined run are dropped.
        DtMailler = Db.DataAdapter(Data.CommandType.Text, strSql).Tables(0)

        If DtMailler.Rows.Count = 0 Then
            MsgBox("Uygun Üye Kaydı Bulunamadı.İşlem Sonlandırılacaktır.", MsgBoxStyle.Information, "Uyarı")
            Exit Sub
        End If
        ' The range is zero-based to match the loop index. With 10 bad addresses, Maximum is 9 and
        ' EditValue runs 0 to 9.
        ProgressBarControl1.Properties.Maximum = DtHatali.Rows.Count - 1
        ProgressBarControl1.Properties.Minimum = 0
        ProgressBarControl1.Visible = True
        LbBulunan.Visible = True
        Dim BulunanMailSayısı As Integer = 0
        For i As Integer = 0 To DtHatali.Rows.Count - 1
            ' Lets the form repaint the progress bar and label during the loop.
            Application.DoEvents()
            ProgressBarControl1.EditValue = i
            Hatali = DtHatali.Rows(i).Item("HataliMailler")
            ' The bad address matches only a whole entry of the address field (entries parted by
            ' ; , or spaces), in any letter case, and is taken out of every member holding it.
            Dim Desen As String = "(?<![^;,\s])" & RegularExpressions.Regex.Escape(Hatali) & "(?![^;,\s])"
            Dim UyeRows = (From mail In DtMailler.Select("EMailAdres Like '%" & Replace(Hatali, "'", "''") & "%'") Where RegularExpressions.Regex.IsMatch(mail("EMailAdres"), Desen, RegularExpressions.RegexOptions.IgnoreCase) Select mail).ToArray()
            If UyeRows.Length > 0 Then
                ' Counts bad addresses found in at least one member, not members changed. An
                ' address listed twice by the API counts only once, because its first pass already
                ' removed it.
                BulunanMailSayısı = BulunanMailSayısı + 1
            End If
            For Each UyeRow In UyeRows
                UyeRow("EMailAdres") = RegularExpressions.Regex.Replace(UyeRow("EMailAdres"), Desen, "", RegularExpressions.RegexOptions.IgnoreCase)
                ' Holds the last bad address removed from this member; a later match overwrites
                ' it.
                UyeRow("OzelAlan15") = Hatali
                ' The length of what is left: under 5 characters no address remains.
                If Len(UyeRow("EMailAdres")) < 5 Then
                    UyeRow("ChEmail") = 0
                End If
            Next
            ' i is zero-based, so for 10 addresses the last update shows "/9".
            LbBulunan.Text = "Bulunan Mail Sayısı: " & BulunanMailSayısı.ToString & "/" & i.ToString & " .Adet Düzenleniyor...."
        Next i
        ' Nothing has been written so far; declining leaves the edits only in DtMailler.
        If MsgBox(DtHatali.Rows.Count.ToString & " Adet Mail İçerisinde ; " & BulunanMailSayısı.ToString & ".Adet Mail Adresi Bulunmuştur." & vbCrLf & "Maillerinizin UYS Sistemi Üzerinde Güncellemesini Onaylıyor musunuz?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Uyarı") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' The select query gives the table and the four columns written back. The rows saved are
        ' the edited DtMailler rows.
        Db.Fc_Kaydet(DtMailler, DbHelperExt.RecMode.InsUp, "Select UyeID,  EMailAdres, OzelAlan15, ChEmail  from M_UyeKart Where UyeID=-1")
        MsgBox("Üye yönetim sistemi içerisinde üyeler üzerinde mail doğrulaması yapılmıştır. Lütfen hatalı mail alanından kontrol ediniz", MsgBoxStyle.Information, "Uyarı")

    End Sub

    ''' <summary>
    ''' Clears DtHatali and refills it from three API calls in a fixed order. Each call's XML is
    ''' scanned for "recipient" text, which becomes a row tagged with that list's reason.
    ''' </summary>
    Private Sub PbHataListesiGetir()
        DtHatali.Clear()
        Dim coll As Specialized.NameValueCollection ' Post parameters for the request.
        Dim wc As System.Net.WebClient        ' Client for sending and receiving requests.

        ' Create a WebClient object.
        wc = New System.Net.WebClient()
        ' Add post parameters.
        coll = New Specialized.NameValueCollection()
        ' The API key is sent as both form fields and again in each query string.
        coll.Add("username", GLCODE.GlApiKey)
        coll.Add("api_key", GLCODE.GlApiKey)
        ' Send HTTP request.
        Dim resp As Byte() = wc.UploadValues(My.Settings.MailApiAdresi & "/mailer/list/bounced?api_key=" & GLCODE.GlApiKey, coll)
        Dim result As String = System.Text.Encoding.UTF8.GetString(resp)
        ' Parse XML.
        Dim reader As XmlTextReader = New XmlTextReader(New StringReader(result))
        ' With no resolver, DTDs or entities named in the response are not fetched.
        reader.XmlResolver = Nothing
        reader.WhitespaceHandling = WhitespaceHandling.None
        ' Holds the name of the last opening or closing tag, so text is taken only right after a
        ' recipient tag.
        Dim element As String = String.Empty
        While reader.Read
            Select Case (reader.NodeType)
                Case XmlNodeType.Element
                    ' An element: <xxx
                    element = reader.Name
                    Exit Select
                Case XmlNodeType.Text
                    ' Text : >xxx< Write the text enclosed by the element
                    If element = "recipient" Then
                        Dim newRow As DataRow = DtHatali.NewRow()
                        newRow("HataliMailler") = reader.Value
                        newRow("HataSebebi") = "Karşılığı olmayan mail"
                        DtHatali.Rows.Add(newRow)
                    End If
                    Exit Select
                Case XmlNodeType.EndElement
                    ' End of Element </xxx>
                    element = reader.Name
                    Exit Select
            End Select
        End While
        reader.Close()
        ' The same client and form fields are reused for the complaint list, and its rows are
        ' added after the bounced ones.
        Dim resp1 As Byte() = wc.UploadValues(My.Settings.MailApiAdresi & "/mailer/list/complaint?api_key=" & GLCODE.GlApiKey, coll)
        Dim result1 As String = System.Text.Encoding.UTF8.GetString(resp1)
        ' Parse XML.
        Dim reader1 As XmlTextReader = New XmlTextReader(New StringReader(result1))
        reader1.XmlResolver = Nothing
        reader1.WhitespaceHandling = WhitespaceHandling.None

        Dim element1 As String = String.Empty
        While reader1.Read
            Select Case (reader1.NodeType)
                Case XmlNodeType.Element
                    ' An element: <xxx
                    element1 = reader1.Name
                    Exit Select
                Case XmlNodeType.Text
                    ' Text : >xxx< Write the text enclosed by the element
                    If element1 = "recipient" Then
                        Dim newRow As DataRow = DtHatali.NewRow()
                        newRow("HataliMailler") = reader1.Value
                        newRow("HataSebebi") = "Spam İşaretli Mail"
                        DtHatali.Rows.Add(newRow)
                    End If
                    Exit Select
                Case XmlNodeType.EndElement
                    ' End of Element </xxx>
                    element1 = reader1.Name
                    Exit Select
            End Select
        End While
        reader1.Close()
        ' Binds the same table again; rows added by the third call show through this same binding.
        grdHataliMailList.DataSource = DtHatali
        ' Unsubscribed addresses are added last with their own reason.
        Dim resp2 As Byte() = wc.UploadValues(My.Settings.MailApiAdresi & "/mailer/list/unsubscribed?api_key=" & GLCODE.GlApiKey, coll)
        Dim result2 As String = System.Text.Encoding.UTF8.GetString(resp2)
        ' Parse XML.
        Dim reader2 As XmlTextReader = New XmlTextReader(New StringReader(result2))
        reader2.XmlResolver = Nothing
        reader2.WhitespaceHandling = WhitespaceHandling.None

        Dim element2 As String = String.Empty
        While reader2.Read
            Select Case (reader2.NodeType)
                Case XmlNodeType.Element
                    ' An element: <xxx
                    element2 = reader2.Name
                    Exit Select
                Case XmlNodeType.Text
                    ' Text : >xxx< Write the text enclosed by the element
                    If element2 = "recipient" Then
                        Dim newRow As DataRow = DtHatali.NewRow()
                        newRow("HataliMailler") = reader2.Value
                        newRow("HataSebebi") = "Abonelik İptal"
                        DtHatali.Rows.Add(newRow)
                    End If
                    Exit Select
                Case XmlNodeType.EndElement
                    ' End of Element </xxx>
                    element2 = reader2.Name
                    Exit Select
            End Select
        End While
        reader2.Close()
        grdHataliMailList.DataSource = DtHatali
    End Sub

    Private Sub FormUYSHataliMailKontrol_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any failure here shows the error and closes the form.
        On Error GoTo L0
        ' PbHataListesiGetir fills rows by these column names, so they exist even when Load exits
        ' early. The guard keeps Columns.Add from running twice on the same table.
        If IsNothing(DtHatali.Columns("HataliMailler")) Then
            DtHatali.Columns.Add("HataliMailler", Type.[GetType]("System.String"))
            DtHatali.Columns.Add("HataSebebi", Type.[GetType]("System.String"))
        End If
        ' Loads the current user's row by API key, with quotes doubled inside the literal. Later
        ' code reads only the first row.
        GLCODE.dtKullanici = DBConn.oFactory.DataAdapter(Data.CommandType.Text, "Select * from TblMail_Kullanici Where ApiKey = '" & Replace(GLCODE.GlApiKey, "'", "''") & "'").Tables(0)
        If GLCODE.dtKullanici.Rows.Count = 0 Then
            MsgBox("Tanımlı kullanıcı bilginiz bulunmamaktadır.", MsgBoxStyle.Information, "Uyarı")
            Exit Sub

        End If
        If IsDBNull(GLCODE.dtKullanici.Rows(0).Item("UYSVeritabaniBaglanti")) Then
            MsgBox("UYS Veritabanı bağlantı işleminiz yapılmamıştır." & vbCrLf & "UYS bağlantılı olarak çalışmak istiyorsanız lütfen Örnek Yazılım Destek : 555 010 00 00 telefonundan ulaşarak isteğinizi belirtiniz.", MsgBoxStyle.Information, "Uyarı")
            Exit Sub
        End If

        ' The stored UYS connection value is decrypted here; this is the only place strConnString
        ' gets a value.
        strConnString = PassX.XValvitorCoz(GLCODE.dtKullanici.Rows(0).Item("UYSVeritabaniBaglanti"), "YOUR_DECRYPTION_KEY")
        Exit Sub
' Reached by any error after On Error; shows Err.Description and closes the form.
L0:
        MsgBox("Veritabanı bağlantısı yapılamadı.Hata : " & Err.Description, MsgBoxStyle.Information, "Uyarı")
        Me.Close()
    End Sub
End Class
