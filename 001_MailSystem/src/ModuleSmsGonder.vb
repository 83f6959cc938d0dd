''' <summary>
''' Wraps an HTTP XML SMS gateway. Each request function builds an XML string with the stored GLCODE
''' user name and password (or a pair passed in), appends a path to My.Settings.SmsApiAdresi, and
''' hands it to XMLPOST. XMLPOST sends it and returns the reply text, or shows a message box and
''' returns Nothing. Outgoing message text goes through FcMesajKarakterDuzelt and then xmlEncode
''' before it is embedded. The remaining functions turn reply codes into display text, and nothing
''' is shared between calls except the GLCODE credentials and the API setting.
''' </summary>
Module ModuleSmsGonder
    ''' <summary>
    ''' Maps a gateway error code to a display message; codes 20 and 21 give the same text, and any
    ''' other code, Nothing included, falls through to String.Empty.
    ''' </summary>
    Public Function Fc_SmsHataMesaji(ByVal lcKod As String) As String
        Fc_SmsHataMesaji = String.Empty

        Select Case lcKod
            Case "20"
                Fc_SmsHataMesaji = "20: Post edilen xml eksik veya hatalı."
            Case "21"
                Fc_SmsHataMesaji = "21: Post edilen xml eksik veya hatalı."
            Case "22"
                Fc_SmsHataMesaji = "22:     Kontörünüz yetersiz"
            Case "23"
                Fc_SmsHataMesaji = "23: Kullanıcı adı ya da parolanız hatalı."
            Case "24"
                Fc_SmsHataMesaji = "24: Şu anda size ait başka bir işlem aktif."
            Case "25"
                Fc_SmsHataMesaji = "25: SMSC Stopped (Bu hatayı alırsanız, işlemi 1-2 dk sonra tekrar deneyin)"
            Case "30"
                Fc_SmsHataMesaji = "30: Hesap Aktivasyonu sağlanmamış"
        End Select
    End Function

    ''' <summary>
    ''' Posts xmlData as UTF-8 bytes to PostAddress and decodes the reply as UTF-8. Every caller
    ''' here passes the result straight back, so a failure reaches them as Nothing after the user
    ''' has already seen a message box.
    ''' </summary>
    Public Function XMLPOST(ByVal PostAddress As String, _
     ByVal xmlData As String) As String
        ' Any exception from WebClient jumps to L0; the success path returns before reaching it.
        On Error GoTo L0
        Dim objWebClient As New System.Net.WebClient
        Dim resultData() As Byte ' The result from the POST adress
        Dim byteArray() As Byte = System.Text.Encoding.UTF8.GetBytes(xmlData)
        resultData = objWebClient.UploadData(PostAddress, "POST", _
        byteArray)
        Return System.Text.Encoding.UTF8.GetString(resultData)
L0:
        ' This one error number gets a connection prompt, and Exit Function then returns Nothing,
        ' the default value of a String function.
        If Err.Number = -2146697211 Then
            MsgBox("Lütfen internet bağlantınızı kontrol ediniz.", MsgBoxStyle.Information, "Uyarı")
            Exit Function
        End If
        ' Every other error shows its description, with the number in the title.
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Hata Kodu : " & Err.Number.ToString())
        Return Nothing
    End Function

    Public Function FcMesajKarakterDuzelt(ByVal LcMesaj As String) As String
        Dim LcDuzeltilmisMesaj As String

        LcDuzeltilmisMesaj = LcMesaj

        LcDuzeltilmisMesaj = LcDuzeltilmisMesaj.Replace("Ü", "U")
        LcDuzeltilmisMesaj = LcDuzeltilmisMesaj.Replace("ü", "u")
        LcDuzeltilmisMesaj = LcDuzeltilmisMesaj.Replace("Ö", "O")
        LcDuzeltilmisMesaj = LcDuzeltilmisMesaj.Replace("ö", "o")
        LcDuzeltilmisMesaj = LcDuzeltilmisMesaj.Replace("İ", "I")
        LcDuzeltilmisMesaj = LcDuzeltilmisMesaj.Replace("ı", "i")
        LcDuzeltilmisMesaj = LcDuzeltilmisMesaj.Replace("Ş", "S")
        LcDuzeltilmisMesaj = LcDuzeltilmisMesaj.Replace("ş", "s")
        LcDuzeltilmisMesaj = LcDuzeltilmisMesaj.Replace("Ğ", "G")
        LcDuzeltilmisMesaj = LcDuzeltilmisMesaj.Replace("ğ", "g")
        LcDuzeltilmisMesaj = LcDuzeltilmisMesaj.Replace("Ç", "C")
        LcDuzeltilmisMesaj = LcDuzeltilmisMesaj.Replace("ç", "c")
        LcDuzeltilmisMesaj = LcDuzeltilmisMesaj.Replace("'", " ")

        FcMesajKarakterDuzelt = LcDuzeltilmisMesaj
    End Function

    ''' <summary>
    ''' Queries the originator endpoint with credentials supplied by the caller instead of the
    ''' stored GLCODE ones, so a user name and password can be tried before they are saved;
    ''' Orjinatorler sends the same request with the stored pair.
    ''' </summary>
    Public Function FCOrjinatorlerKontrol(ByVal LcKullanicix As String, ByVal LcSifrex As String) As String
        Dim LcXML As String
        LcXML = "<?xml version='1.0' encoding='UTF-8'?>" & _
                      "<smsorig ka='" & LcKullanicix & "' pwd='" & LcSifrex & "' />"
        Return XMLPOST(My.Settings.SmsApiAdresi & "/smsgw-ws/gtorgex", LcXML)
    End Function


    ''' <summary>
    ''' Sends LcMesaj to LcCepTel under originator LcOrjinator, scheduled at LcBasTarih. The text is
    ''' transliterated first and XML-escaped second, so "Çay &amp; 'süt'" goes out as "Cay &amp;amp;
    ''' sut ". Numbers go into nums exactly as passed, so the caller must format them.
    ''' </summary>
    Public Function FcSmsGonder(ByVal LcMesaj As String, ByVal LcCepTel As String, ByVal LcBasTarih As DateTime, ByVal LcOrjinator As String, ByVal LcBitisTarih As String, ByVal LcSmsTip As Integer) As String

        LcMesaj = FcMesajKarakterDuzelt(LcMesaj)

        Dim LcSendingXML As String

        ' The start time is formatted by GLCODE.FcDateTime, the same helper PbGelenMesaj uses for
        ' its end date.
        Dim LcBaslamaTarihStr As String = GLCODE.FcDateTime(LcBasTarih)

        ' Type 1 sends the plain request; any other value adds charset='unicode' to the smspack
        ' element, and the two requests are otherwise identical.
        If LcSmsTip = 1 Then
            LcSendingXML = "<?xml version='1.0' encoding='UTF-8'?>" & _
                      "<smspack ka='" & GLCODE.LcSmsKullanici & "' pwd='" & GLCODE.LcSmsSifre & "' org='" & LcOrjinator & "' tarih='" & LcBaslamaTarihStr & "'>" & _
                      "<mesaj><metin>" & _
                      xmlEncode(LcMesaj) & _
                      "</metin><nums>" & _
                      LcCepTel & _
                      "</nums></mesaj>" & _
                      "</smspack>"
        Else
            LcSendingXML = "<?xml version='1.0' encoding='UTF-8'?>" & _
                     "<smspack ka='" & GLCODE.LcSmsKullanici & "' pwd='" & GLCODE.LcSmsSifre & "' org='" & LcOrjinator & "' tarih='" & LcBaslamaTarihStr & "' charset='unicode'>" & _
                     "<mesaj><metin>" & _
                     xmlEncode(LcMesaj) & _
                     "</metin><nums>" & _
                     LcCepTel & _
                     "</nums></mesaj>" & _
                     "</smspack>"
        End If

        ' Returns the gateway reply unparsed, or Nothing if XMLPOST failed.
        Return XMLPOST(My.Settings.SmsApiAdresi & "/smsgw-ws/sndblkex", LcSendingXML)
    End Function

    ''' <summary>
    ''' Returns the remaining credit as text, or "0" when the reply does not start with "$".
    ''' </summary>
    Public Function KonturSayisi() As String
        Dim reqstr As String

        reqstr = "<?xml version='1.0' encoding='UTF-8'?>" & _
                 "<smskredi ka='" & GLCODE.LcSmsKullanici & "' pwd='" & GLCODE.LcSmsSifre & "' />"

        Dim ReturnData As String
        ReturnData = XMLPOST(My.Settings.SmsApiAdresi & "/smsgw-ws/gtcrdtex", reqstr)

        ' Only a "$" reply carries the credit; an error code or no reply leaves none to read.
        If Left(ReturnData, 1) <> "$" Then Return "0"
        ' Drops the leading "$" and the last two characters, so a seven-character reply "$123456"
        ' gives "1234". A "$" reply shorter than three characters makes the length negative, and
        ' Substring then throws.
        Return ReturnData.Substring(1, ReturnData.Length - 3)
    End Function

    ''' <summary>
    ''' Same request as FCOrjinatorlerKontrol but with the stored credentials; the raw reply is
    ''' returned.
    ''' </summary>
    Public Function Orjinatorler() As String
        Dim reqstr As String

        reqstr = "<?xml version='1.0' encoding='UTF-8'?>" & _
                 "<smsorig ka='" & GLCODE.LcSmsKullanici & "' pwd='" & GLCODE.LcSmsSifre & "' />"

        Return XMLPOST(My.Settings.SmsApiAdresi & "/smsgw-ws/gtorgex", reqstr)
    End Function

    ''' <summary>
    ''' Cancels a package by the id the gateway returned for it; the id is inserted as passed.
    ''' </summary>
    Public Function FcSmsIptal(ByVal LcIptalID As String) As String
        Dim LcRequest As String


        LcRequest = "<?xml version='1.0' encoding='UTF-8'?>" & _
                     "<smsiptal ka='" & GLCODE.LcSmsKullanici & "' pwd='" & GLCODE.LcSmsSifre & "' id='" & LcIptalID & "' />"

        Return XMLPOST(My.Settings.SmsApiAdresi & "/smsgw-ws/cnclblkex", LcRequest)
    End Function

    ''' <summary>
    ''' Requests incoming messages for LcTelefon, written as "9" followed by the number, with the
    ''' stored password and no user name. The window runs from a fixed start time up to the current
    ''' moment, formatted by GLCODE.FcDateTime.
    ''' </summary>
    Public Function PbGelenMesaj(ByVal LcTelefon As String) As String
        Dim LcRequest As String

        LcRequest = "<?xml version='1.0' encoding='UTF-8'?>" & _
                     "<increport aboneno='9" & LcTelefon & "' pwd='" & _
                     GLCODE.LcSmsSifre & "' startdate='2014-04-01 14:30' enddate='" & GLCODE.FcDateTime(Now) & "' />"


        Return XMLPOST(My.Settings.SmsApiAdresi & "/smsgw-ws/gtincmngapi", LcRequest)

    End Function


    ''' <summary>
    ''' Asks for a send summary between two dates. Unlike FcSmsGonder, the dates are inserted as
    ''' given, so the caller must pass them already in the gateway's format.
    ''' </summary>
    Public Function SmsDurumRaporu(ByVal LcBasTarih As String, ByVal LcBitTarih As String) As String
        Dim LcRequest As String

        LcRequest = "<?xml version='1.0' encoding='UTF-8'?>" & _
         "<gonrapor ka='" & GLCODE.LcSmsKullanici & "' pwd='" & GLCODE.LcSmsSifre & "' tarih='" & LcBasTarih & "' bitis='" & LcBitTarih & "' />"

        Return XMLPOST(My.Settings.SmsApiAdresi & "/smsgw-ws/gtsummaryex", LcRequest)

    End Function


    ''' <summary>
    ''' Fetches the delivery report for one package id; the reply is returned raw for the caller to
    ''' parse.
    ''' </summary>
    Public Function SmsPaketDurumRapor(ByVal LcPaketId As String) As String
        Dim LcRequest As String

        LcRequest = "<?xml version='1.0' encoding='UTF-8'?>" & _
          "<smsrapor ka='" & GLCODE.LcSmsKullanici & "' pwd='" & GLCODE.LcSmsSifre & "' id='" & LcPaketId & "' />"


        Return XMLPOST(My.Settings.SmsApiAdresi & "/smsgw-ws/gtblkrprtex", LcRequest)

    End Function

    ''' <summary>
    ''' Escapes the five XML special characters. Ampersand must go first: if it were done last, the
    ''' "&amp;lt;" produced from "a&lt;b" would become "&amp;amp;lt;".
    ''' </summary>
    Public Function xmlEncode(ByVal s As String) As String
        s = s.Replace("&", "&amp;")
        s = s.Replace("<", "&lt;")
        s = s.Replace(">", "&gt;")
        s = s.Replace("'", "&apos;")
        s = s.Replace("""", "&quot;")
        Return s
    End Function

    ''' <summary>
    ''' Turns a package status code into a label; only 2, 3 and 4 are known, and any other code,
    ''' Nothing included, returns "0".
    ''' </summary>
    Public Function FcSMSDurum(ByVal LcDurum As String) As String
        Dim LcSonuc As String = "0"

        Select Case LcDurum

            Case "2"

                LcSonuc = "BEKLEMEDE"

            Case "3"

                LcSonuc = "GÖNDERİLDİ"

            Case "4"

                LcSonuc = "İPTAL EDİLDİ"

        End Select

        FcSMSDurum = LcSonuc

    End Function
    ''' <summary>
    ''' Turns a per-number delivery code into a label. The known codes are 0 to 7, 11 to 13 and 15
    ''' to 20, and gaps such as 8 or 14, or unknown values, return "0".
    ''' </summary>
    Public Function FcSMSDetayDurum(ByVal LcDurum As String) As String

        Dim LcSonuc As String = "0"

        Select Case LcDurum

            Case "0"

                LcSonuc = "GONDERILMEDI"

            Case "1"

                LcSonuc = "ISLENIYOR"

            Case "2"

                LcSonuc = "GONDERILDI"

            Case "3"

                LcSonuc = "BASARILI"

            Case "4"

                LcSonuc = "BEKLEMEDE"

            Case "5"

                LcSonuc = "ZAMANASIMI"

            Case "6"

                LcSonuc = "BASARISIZ"

            Case "7"

                LcSonuc = "REDDEDILDI"

            Case "11"

                LcSonuc = "BILINMIYOR"

            Case "12"

                LcSonuc = "HATYOK"

            Case "13"

                LcSonuc = "HATALI"

            Case "15"

                LcSonuc = "KULLANILMAYAN NUMARA"

            Case "16"

                LcSonuc = "SMS ALMAYA KAPALI"

            Case "17"

                LcSonuc = "MESAJ HAFIZASI DOLU"

            Case "18"

                LcSonuc = "ROAMING"

            Case "19"

                LcSonuc = "TELESERVİS KAPALI"

            Case "20"

                LcSonuc = "TAŞINACAK NUMARA"

        End Select

        FcSMSDetayDurum = LcSonuc
    End Function

End Module
