Module GLCODE

    Public GlApiKey As String = String.Empty
    Public GlTemplate As String = String.Empty
    Public dtKullanici As New DataTable
    Public LcSmsKullanici As String = String.Empty
    Public LcSmsSifre As String = String.Empty

    Function FcMailDogrula(email As String) As Boolean
        Dim Gecerli As Boolean
        ' A Nothing address raises ArgumentNullException, which this catch takes, so the result is
        ' False. IgnoreCase lets [A-Z]{2} accept any two-letter ending.
        Try
            ' Uses a regular expression to determine if the e-mail address is well - formed.
            Gecerli = System.Text.RegularExpressions.Regex.IsMatch(email, "\A(?:[a-z0-9!#$%&'*+/=?^_`{|}~-]+(?:\.[a-z0-9!#$%&'*+/=?^_`{|}~-]+)*@(?:[a-z0-9](?:[a-z0-9-]*[a-z0-9])?\.)+(?:[A-Z]{2}|com|edu|org|net|gov|mil|biz|info|mobi|name|aero|jobs|museum)\b)\Z", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
        Catch Ex As ArgumentException
        End Try
        Return Gecerli
    End Function
    Public Function Nz(Value As Object, Optional Defaultr As Object = 0) As Object
        ' Only Nothing and DBNull are replaced, so an empty string passes through. The result is
        ' Object, so callers still convert it.
        If Value Is Nothing OrElse IsDBNull(Value) Then
            'If the value is Nothing, has the value Nothing or has a value of DbNull
            'use the defaultr parameter to replace Nothing or DBNull.
            Nz = Defaultr
        Else
            Nz = Value
        End If
    End Function
    Public Function NzStr(Value As Object, Optional Defaultr As Object = "") As Object
        If Value Is Nothing OrElse IsDBNull(Value) Then
            'If the value is Nothing, has the value Nothing or has a value of DbNull
            'use the defaultr parameter to replace Nothing or DBNull.
            NzStr = Defaultr
        Else
            NzStr = Value
        End If
    End Function
    ''' <summary>
    ''' Same rule as NzStr, but the default is a single space.
    ''' </summary>
    Public Function NzStrBosluk(Value As Object, Optional Defaultr As Object = " ") As Object
        If Value Is Nothing OrElse IsDBNull(Value) Then
            'If the value is Nothing, has the value Nothing or has a value of DbNull
            'use the defaultr parameter to replace Nothing or DBNull.
            NzStrBosluk = Defaultr
        Else
            NzStrBosluk = Value
        End If
    End Function
    ''' <summary>
    ''' The body is sent as UTF-8 and the reply is read as UTF-8.
    ''' </summary>
    Public Function XMLPOST(ByVal PostAddress As String, ByVal xmlData As String) As String
        On Error GoTo Err

        ' WebClient nesnesini oluşturuyoruz.
        Dim webClient As New System.Net.WebClient()

        ' Gönderilecek veriden byte dizisi oluşturuyoruz.
        Dim byteArray As Byte() = System.Text.Encoding.UTF8.GetBytes(xmlData)

        ' Karşı sunucuya veri postalıyoruz.
        Dim responseData As Byte() = webClient.UploadData(PostAddress, "POST", byteArray)

        Return System.Text.Encoding.UTF8.GetString(responseData)

Err:
        ' This code shows a connection warning; any other error shows its description. Either way
        ' the caller gets Nothing in place of a reply.
        If Err.Number = -2146697211 Then
            MsgBox("Lütfen internet bağlantınızı kontrol ediniz.", MsgBoxStyle.Information, "Uyarı")
            Exit Function
        End If
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Hata Kodu : " & Err.Number.ToString())
        Return Nothing
    End Function
    Public Function FcDateTime(LcTarih As Date) As String
        ' Seconds are always written as 00, so 14:37:52 becomes 14:37:00. Hours use the 24-hour
        ' clock.
        Return Format(LcTarih, "yyyy") & "-" & Format(LcTarih, "MM") & "-" & Format(LcTarih, "dd") & " " & Format(LcTarih, "HH:mm:00")
    End Function
End Module
