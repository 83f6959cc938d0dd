-- Schema of the mail program's database: the tables, views and procedure the code uses. No rows.
CREATE TABLE TblMail_Kullanici (
    ApiKey nvarchar(100) PRIMARY KEY,
    KullaniciAd nvarchar(50),
    Sifre nvarchar(50),
    SmsKullanici nvarchar(50),
    SmsSifre nvarchar(50),
    SmsDefaultBaslik nvarchar(50),
    YetkiliKisi nvarchar(100),
    YetkiliCep nvarchar(20),
    YetkiliMail nvarchar(100),
    FirmaAd nvarchar(250),
    WebSayfasi nvarchar(250),
    SistemDurum nvarchar(20),
    ApiGonderimAd nvarchar(100),
    ApiMailAdres nvarchar(100),
    MailItibarDurum int,
    AylikMailLimit int,
    FtpHost nvarchar(250),
    FtpKullaniciAd nvarchar(100),
    FtpSifre nvarchar(100),
    FtpFolder nvarchar(250),
    FtpWebSayfasi nvarchar(250),
    UYSVeritabaniBaglanti nvarchar(max),
    SubeID int,
    DosyaCalismaTip int,
    SendFileBaslangic nvarchar(max),
    SendFileBitis nvarchar(max)
)
GO
CREATE TABLE VersiyonKontrol (
    Versiyon nvarchar(50)
)
GO
-- A licence code is approved when an account holds it.
CREATE VIEW View_ApiKey AS SELECT ApiKey FROM TblMail_Kullanici
GO
CREATE TABLE TblMail_MailList (
    KayitID int IDENTITY(1,1) PRIMARY KEY,
    ApiKey nvarchar(100),
    GrupAd nvarchar(100),
    EMailAdres nvarchar(250),
    AdSoyad nvarchar(100),
    FirmaAd nvarchar(250),
    OzelAlan1 nvarchar(250),
    OzelAlan2 nvarchar(250),
    OzelAlan3 nvarchar(250),
    OzelAlan4 nvarchar(250),
    OzelAlan5 nvarchar(250)
)
GO
CREATE TABLE TblMail_SmsList (
    KayitID int IDENTITY(1,1) PRIMARY KEY,
    ApiKey nvarchar(100),
    GrupAd nvarchar(100),
    CepTelefon nvarchar(50),
    AdSoyad nvarchar(100),
    FirmaAd nvarchar(250),
    OzelAlan1 nvarchar(250),
    OzelAlan2 nvarchar(250),
    OzelAlan3 nvarchar(250),
    OzelAlan4 nvarchar(250),
    OzelAlan5 nvarchar(250)
)
GO
-- Durum and the counters are filled from the mail service's status of DurumKod.
CREATE TABLE TblMail_Gonderiler (
    KayitID int IDENTITY(1,1) PRIMARY KEY,
    ApiKey nvarchar(100),
    Konu nvarchar(500),
    Tarih datetime,
    BodyText nvarchar(max),
    Dosyalar nvarchar(max),
    DurumKod nvarchar(100),
    Durum nvarchar(50),
    Gonderilen int,
    Beklemede int,
    Teslim int,
    Hatali int,
    Acilan int,
    LinkTiklanan int
)
GO
-- MailKayitID is the TblMail_Gonderiler.KayitID the files went with.
CREATE TABLE TblMail_GonderilenDosya (
    KayitID int IDENTITY(1,1) PRIMARY KEY,
    ApiKey nvarchar(100),
    MailKayitID int,
    Dosyalar nvarchar(500),
    DosyaAd nvarchar(250),
    Boyut nvarchar(50),
    Ftp nvarchar(500),
    LinkYolu nvarchar(1000)
)
GO
CREATE TABLE TblMail_RedLine (
    MailDurumID int IDENTITY(1,1) PRIMARY KEY,
    ApiKey nvarchar(100),
    BouncedMail nvarchar(250),
    BouncedDurum nvarchar(100),
    BouncedDomain nvarchar(250)
)
GO
-- ApiTip 1 signature, 2 mail design, 3 ready SMS text.
CREATE TABLE TblMail_MailImza (
    ApiSira int IDENTITY(1,1) PRIMARY KEY,
    ApiKey nvarchar(100),
    ApiTip int,
    ApiKonu nvarchar(500),
    ApiIcerik nvarchar(max)
)
GO
-- Recipients per day and status of the sent mails whose status has been fetched.
CREATE PROCEDURE sp_ApiGrafik @ApiKey nvarchar(100) AS
SELECT CONVERT(nvarchar(10), Tarih, 120) AS Tarih, Durum, SUM(Gonderilen) AS TGonderilen
FROM TblMail_Gonderiler
WHERE ApiKey = @ApiKey AND Durum IS NOT NULL
GROUP BY CONVERT(nvarchar(10), Tarih, 120), Durum
ORDER BY 1, 2
GO
