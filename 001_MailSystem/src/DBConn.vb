''' <summary>
''' Loads the users whose ApiKey matches GlApiKey into GLCODE.dtKullanici, doubling single quotes in
''' the key, and warns when none match.
''' </summary>
Module DBConn
    Public oFactory As New Araclar.DBHelper
    Public Sub PbKullaniciYukle()

        GLCODE.dtKullanici = (oFactory.DataAdapter(CommandType.Text, "Select * from TblMail_Kullanici Where ApiKey = '" & Replace(GlApiKey, "'", "''") & "'")).Tables(0)
        If GLCODE.dtKullanici.Rows.Count = 0 Then
            MsgBox("Tanımlı kullanıcı bilginiz bulunmamaktadır.", vbInformation, "Uyarı")
        End If


    End Sub

End Module
