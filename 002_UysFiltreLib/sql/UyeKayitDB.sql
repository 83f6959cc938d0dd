-- Schema of the membership database (UYS) as the filter library and the mail program use it. No rows.
CREATE TABLE M_DernekTanim (
    DernekID int PRIMARY KEY,
    DernekAd nvarchar(250)
)
GO
CREATE TABLE P_Sube (
    SubeID int PRIMARY KEY,
    SubeAd nvarchar(100)
)
GO
CREATE TABLE P_UyeDurum (
    UyeDurumID int PRIMARY KEY,
    UyeDurumAd nvarchar(100)
)
GO
CREATE TABLE P_UyeGorev (
    UyeGorevID int PRIMARY KEY,
    UyeGorevAd nvarchar(100)
)
GO
CREATE TABLE P_UyeGrubu (
    UyeGrupID int PRIMARY KEY,
    UyeGrupAd nvarchar(100)
)
GO
CREATE TABLE P_EgtDurum (
    EgtDurumID int PRIMARY KEY,
    EgtDurumAd nvarchar(100)
)
GO
-- Extra values offered by the value picker: Tip is the field name, Deger a value.
CREATE TABLE P_AktifDeger (
    Tip nvarchar(100),
    Deger nvarchar(250)
)
GO
-- Category tree: a root code has 3 characters, each lower level 4 more. Members hold "A" + GrupKod in Kategori.
CREATE TABLE P_TreeGrup (
    TabloAd nvarchar(50),
    DernekID int,
    GrupKod nvarchar(20),
    GrupAd nvarchar(250),
    SiraId int
)
GO
-- Roots have a ParentId that matches no sector (0).
CREATE TABLE P_FirmaSektorler (
    SektorId int PRIMARY KEY,
    SektorAd nvarchar(250),
    ParentId int
)
GO
-- SektorKodlar holds the firm's P_FirmaSektorler ids, each followed by ';' (e.g. "4;12;").
CREATE TABLE M_FirmaKart (
    FirmaID int IDENTITY(1,1) PRIMARY KEY,
    DernekID int,
    KartTipi int,
    IsDeleted bit,
    FirmaAd nvarchar(250),
    Sektoru nvarchar(250),
    SektorKodlar nvarchar(500),
    CalistigiKurum nvarchar(250),
    UyelikKategorisi nvarchar(100),
    Yapisi nvarchar(100),
    Olcek nvarchar(100)
)
GO
-- UyeDurumID 1 is an active member. Kategori holds "A" + P_TreeGrup.GrupKod codes, separated by ';'.
-- ChSms, ChEmail, ChMektup, KatalogGozuksun are 1 (yes) or 0 (no).
CREATE TABLE M_UyeKart (
    UyeID int IDENTITY(1,1) PRIMARY KEY,
    UyeNo int,
    DernekID int,
    SubeID int,
    FirmaID int,
    UyeDurumID int,
    UyeGorevID int,
    UyeGrupID int,
    EgtDurumID int,
    Ad nvarchar(100),
    Soyad nvarchar(100),
    BabaAd nvarchar(100),
    AnaAd nvarchar(100),
    OncekiSoyadi nvarchar(100),
    TcKimlikNo nvarchar(20),
    Cinsiyet nvarchar(20),
    DogumYeri nvarchar(100),
    DogumTarih datetime,
    Yas int,
    MedeniHali nvarchar(50),
    KanGrubu nvarchar(20),
    Uyrugu nvarchar(50),
    Ehliyet nvarchar(50),
    AskerlikDurum nvarchar(50),
    NfSiraNo nvarchar(50),
    NfCuzdanNo nvarchar(50),
    NfCuzdanVerilisNedeni nvarchar(100),
    NfCuzdanVerildigiYer nvarchar(100),
    NfKayitliIl nvarchar(50),
    NfKayitliIlce nvarchar(50),
    NfKayitliMahalleKoy nvarchar(100),
    UyelikTarih datetime,
    UyelikGunSayi int,
    UyeDurumTarih datetime,
    UyeDurumNedeni nvarchar(250),
    UyeDurumAyrilmaNedeni nvarchar(250),
    KararNo nvarchar(50),
    KararSayfaNo nvarchar(50),
    KararTarih datetime,
    Meslek nvarchar(100),
    AkademikKariyer nvarchar(100),
    ReferansUye nvarchar(100),
    ReferansUye2 nvarchar(100),
    ReferansUye3 nvarchar(100),
    YerlesimYer nvarchar(100),
    FirmaGorev nvarchar(100),
    IrtibatAdresi nvarchar(250),
    EvAdres nvarchar(250),
    EvAdresiIl nvarchar(50),
    EvAdresiIlce nvarchar(50),
    EvAdresiSemt nvarchar(50),
    EvPostaKod nvarchar(10),
    EvTelefon nvarchar(50),
    IsAdres nvarchar(250),
    IsAdresiIl nvarchar(50),
    IsAdresiIlce nvarchar(50),
    IsAdresiSemt nvarchar(50),
    IsPostaKod nvarchar(10),
    IsTelefon nvarchar(50),
    CepTelefon nvarchar(50),
    FaksTelefon nvarchar(50),
    EMailAdres nvarchar(250),
    WebSayfa nvarchar(250),
    EgtKurumID int,
    EgtKurumAd nvarchar(250),
    EgtFakulteAd nvarchar(250),
    EgtBolumAd nvarchar(250),
    EgtOkulNo int,
    MezuniyetYil int,
    UBorc decimal(18,2),
    UOdenen decimal(18,2),
    UBakiye decimal(18,2),
    Kategori nvarchar(500),
    ChSms int,
    ChEmail int,
    ChMektup int,
    KatalogGozuksun int,
    OzelAlan1 nvarchar(250),
    OzelAlan2 nvarchar(250),
    OzelAlan3 nvarchar(250),
    OzelAlan4 nvarchar(250),
    OzelAlan5 nvarchar(250),
    OzelAlan6 nvarchar(250),
    OzelAlan7 nvarchar(250),
    OzelAlan8 nvarchar(250),
    OzelAlan9 nvarchar(250),
    OzelAlan10 nvarchar(250),
    OzelAlan11 nvarchar(250),
    OzelAlan12 nvarchar(250),
    OzelAlan13 nvarchar(250),
    OzelAlan14 nvarchar(250),
    OzelAlan15 nvarchar(250),
    OzelAlanTarih1 datetime,
    OzelAlanTarih2 datetime,
    OzelAlanTarih3 datetime
)
GO
-- The member filter's list: each member with the names of its firm, association, branch and lookups.
CREATE VIEW View_UyeListe AS
SELECT 0 AS Secim,
    ISNULL(M.Ad, N'') + N' ' + ISNULL(M.Soyad, N'') AS Isim,
    CASE WHEN ISNULL(M.EMailAdres, N'') = N'' THEN 0 ELSE 1 END AS EmailVarYok,
    CASE WHEN ISNULL(M.CepTelefon, N'') = N'' THEN 0 ELSE 1 END AS CepTelVarYok,
    M.UyeID, M.UyeNo, M.DernekID, M.SubeID, M.FirmaID, M.UyeDurumID, M.UyeGorevID, M.UyeGrupID, M.EgtDurumID,
    M.Ad, M.Soyad, M.BabaAd, M.AnaAd, M.OncekiSoyadi, M.TcKimlikNo, M.Cinsiyet, M.DogumYeri, M.DogumTarih, M.Yas,
    M.MedeniHali, M.KanGrubu, M.Uyrugu, M.Ehliyet, M.AskerlikDurum, M.NfSiraNo, M.NfCuzdanNo, M.NfCuzdanVerilisNedeni,
    M.NfCuzdanVerildigiYer, M.NfKayitliIl, M.NfKayitliIlce, M.NfKayitliMahalleKoy,
    M.UyelikTarih, M.UyelikGunSayi, M.UyeDurumTarih, M.UyeDurumNedeni, M.UyeDurumAyrilmaNedeni,
    M.KararNo, M.KararSayfaNo, M.KararTarih, M.Meslek, M.AkademikKariyer, M.ReferansUye, M.ReferansUye2, M.ReferansUye3,
    M.YerlesimYer, M.FirmaGorev, M.IrtibatAdresi, M.EvAdres, M.EvAdresiIl, M.EvAdresiIlce, M.EvAdresiSemt, M.EvPostaKod,
    M.EvTelefon, M.IsAdres, M.IsAdresiIl, M.IsAdresiIlce, M.IsAdresiSemt, M.IsPostaKod, M.IsTelefon, M.CepTelefon,
    M.FaksTelefon, M.EMailAdres, M.WebSayfa, M.EgtKurumID, M.EgtKurumAd, M.EgtFakulteAd, M.EgtBolumAd, M.EgtOkulNo,
    M.MezuniyetYil, M.UBorc, M.UOdenen, M.UBakiye, M.Kategori, M.Kategori AS BirlesmisKategori,
    M.ChSms, M.ChEmail, M.ChMektup, M.KatalogGozuksun,
    M.OzelAlan1, M.OzelAlan2, M.OzelAlan3, M.OzelAlan4, M.OzelAlan5, M.OzelAlan6, M.OzelAlan7, M.OzelAlan8,
    M.OzelAlan9, M.OzelAlan10, M.OzelAlan11, M.OzelAlan12, M.OzelAlan13, M.OzelAlan14, M.OzelAlan15,
    M.OzelAlanTarih1, M.OzelAlanTarih2, M.OzelAlanTarih3,
    F.FirmaAd, F.Sektoru, F.SektorKodlar, F.CalistigiKurum, F.UyelikKategorisi, F.Yapisi, F.Olcek,
    D.DernekAd, S.SubeAd, UD.UyeDurumAd, UG.UyeGorevAd, GR.UyeGrupAd, ED.EgtDurumAd AS EgitimDurum
FROM M_UyeKart M
LEFT JOIN M_FirmaKart F ON F.FirmaID = M.FirmaID
LEFT JOIN M_DernekTanim D ON D.DernekID = M.DernekID
LEFT JOIN P_Sube S ON S.SubeID = M.SubeID
LEFT JOIN P_UyeDurum UD ON UD.UyeDurumID = M.UyeDurumID
LEFT JOIN P_UyeGorev UG ON UG.UyeGorevID = M.UyeGorevID
LEFT JOIN P_UyeGrubu GR ON GR.UyeGrupID = M.UyeGrupID
LEFT JOIN P_EgtDurum ED ON ED.EgtDurumID = M.EgtDurumID
GO
