Imports System.Text
Imports System.Windows.Forms
Imports System.Data.Common

Public Class IniFile
    'Hangi dizinden okuma yazma yapılacağı belirtiliyor
    Public Property Path As String
    ' GetPrivateProfileString Fonksiyonu sayesinde Verileri okuyacağız.
    ' 6 parametresi bulunuyor.
    ' Yeri deyince Dizin ve dosya adini. Şu örneği olabilir.
    ' C:\Windows\OS_VB.ini  ------->>>>>  "ini dosyamın yolu"

    ' [Baslik] (section)  ------->>>>>  "Ini dosyasındaki Başlığı girin. Bu değer içindeki satırların sağlıklı okunabilmesi için gereklidir."

    ' Anahtar         ------->>>>>  Ini dosyasındaki Oku-yacağınız bölümün Anahtarı

    ' "Varsayilan"    ------->>>>>  Eğer Ini dosyasını okuyamıyorsa, dolayısıyla içindeki değerleri okuyamıyorsa bulunduğu gözüken yerdeki değeri dönecektir.

    Private Declare Function GetPrivateProfileString Lib "kernel32.dll" Alias "GetPrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As StringBuilder, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    ''' <summary>
    ''' The A entry points pass strings in the system ANSI code page.
    ''' </summary>
    Private Declare Function WritePrivateProfileString Lib "kernel32.dll" Alias "WritePrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
    'Constructor yapıyoruz.. Bu class'ı kullancak kişiden sadece ini dosyasının tam adını istiyoruz.
    Public Sub New(ByVal IniPath As String)
        ' Without a directory in the path, Windows looks for the file in the Windows directory.
        Path = IniPath
    End Sub
    Public Function ReadValue(ByVal section As String, ByVal key As String) As String
        'StringBuilder lpReturnedSring: kısmı kaydedilecek değer için string değiştirici oluşturuyor
        Dim SB As New StringBuilder(255)
        ' Values longer than 254 characters come back cut short, and a missing key, section or
        ' file yields an empty string.
        Dim intCharCount = GetPrivateProfileString(section, key, "", SB, 255, Path)
        Return SB.ToString()
    End Function
    Public Sub WriteValue(ByVal section As String, ByVal key As String, ByVal value As String)
        ' Passing Nothing as key deletes the whole section, and Nothing as value deletes just that
        ' key.
        WritePrivateProfileString(section, key, value, Path)
    End Sub
End Class
