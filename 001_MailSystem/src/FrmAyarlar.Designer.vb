<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAyarlar
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAyarlar))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Me.GCKullaniciBilgileri = New DevExpress.XtraEditors.GroupControl
        Me.cmdBaglantiKontrol = New DevExpress.XtraEditors.SimpleButton
        Me.cmdSmsKaydet = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.txtSmsDefaultBaslik = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtSmsSifre = New DevExpress.XtraEditors.TextEdit
        Me.txtSmsKullanici = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.LbKaraListe = New DevExpress.XtraEditors.MemoEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LbTorrano = New System.Windows.Forms.LinkLabel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl
        Me.txtDurum = New DevExpress.XtraEditors.ImageComboBoxEdit
        Me.cmdBilgiGuncelle = New DevExpress.XtraEditors.SimpleButton
        Me.txtWebSayfasi = New DevExpress.XtraEditors.TextEdit
        Me.txtFirmaAd = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.txtYetkiliMail = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.txtYetkiliCep = New DevExpress.XtraEditors.TextEdit
        Me.txtYetkiliKisi = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.cmdFtpGuncelle = New DevExpress.XtraEditors.SimpleButton
        Me.txtFtpWebSayfasi = New DevExpress.XtraEditors.TextEdit
        Me.txtFtpFolder = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.txtFtpKullaniciAd = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.txtFtpSifre = New DevExpress.XtraEditors.TextEdit
        Me.txtFtpHost = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl
        Me.cmdGonderenKaydet = New DevExpress.XtraEditors.SimpleButton
        Me.txtApiGonderimAd = New DevExpress.XtraEditors.MemoEdit
        Me.txtMailItibarDurum = New DevExpress.XtraEditors.ImageComboBoxEdit
        Me.txtApiMailAdres = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.txtAylikMailLimit = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.cmdKullaniciBilgileri = New DevExpress.XtraEditors.SimpleButton
        Me.txtSifre = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.txtKullaniciAd = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.cmdLisansOnayla = New DevExpress.XtraEditors.SimpleButton
        Me.txtApiKey = New DevExpress.XtraEditors.TextEdit
        CType(Me.GCKullaniciBilgileri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCKullaniciBilgileri.SuspendLayout()
        CType(Me.txtSmsDefaultBaslik.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSmsSifre.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSmsKullanici.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.LbKaraListe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.txtDurum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWebSayfasi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFirmaAd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYetkiliMail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYetkiliCep.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYetkiliKisi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.txtFtpWebSayfasi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFtpFolder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFtpKullaniciAd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFtpSifre.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFtpHost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.txtApiGonderimAd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMailItibarDurum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtApiMailAdres.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAylikMailLimit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.txtSifre.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKullaniciAd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtApiKey.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCKullaniciBilgileri
        '
        Me.GCKullaniciBilgileri.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GCKullaniciBilgileri.AppearanceCaption.Options.UseFont = True
        Me.GCKullaniciBilgileri.Controls.Add(Me.cmdBaglantiKontrol)
        Me.GCKullaniciBilgileri.Controls.Add(Me.cmdSmsKaydet)
        Me.GCKullaniciBilgileri.Controls.Add(Me.LabelControl19)
        Me.GCKullaniciBilgileri.Controls.Add(Me.LabelControl20)
        Me.GCKullaniciBilgileri.Controls.Add(Me.LabelControl21)
        Me.GCKullaniciBilgileri.Controls.Add(Me.txtSmsDefaultBaslik)
        Me.GCKullaniciBilgileri.Controls.Add(Me.txtSmsSifre)
        Me.GCKullaniciBilgileri.Controls.Add(Me.txtSmsKullanici)
        Me.GCKullaniciBilgileri.Location = New System.Drawing.Point(12, 103)
        Me.GCKullaniciBilgileri.Name = "GCKullaniciBilgileri"
        Me.GCKullaniciBilgileri.Size = New System.Drawing.Size(349, 165)
        Me.GCKullaniciBilgileri.TabIndex = 1
        Me.GCKullaniciBilgileri.Text = "Sms Kullanıcı Bilgileri : "
        '
        'cmdBaglantiKontrol
        '
        Me.cmdBaglantiKontrol.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdBaglantiKontrol.Image = Global.MailSystem.My.Resources.Resources.group_gear_icon
        Me.cmdBaglantiKontrol.Location = New System.Drawing.Point(108, 74)
        Me.cmdBaglantiKontrol.Name = "cmdBaglantiKontrol"
        Me.cmdBaglantiKontrol.Size = New System.Drawing.Size(235, 32)
        Me.cmdBaglantiKontrol.TabIndex = 2
        Me.cmdBaglantiKontrol.Text = "Bağlantı Kontrol"
        '
        'cmdSmsKaydet
        '
        Me.cmdSmsKaydet.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cmdSmsKaydet.Appearance.Options.UseFont = True
        Me.cmdSmsKaydet.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSmsKaydet.Image = Global.MailSystem.My.Resources.Resources.check_user_man_24
        Me.cmdSmsKaydet.Location = New System.Drawing.Point(5, 133)
        Me.cmdSmsKaydet.Name = "cmdSmsKaydet"
        Me.cmdSmsKaydet.Size = New System.Drawing.Size(339, 27)
        Me.cmdSmsKaydet.TabIndex = 4
        Me.cmdSmsKaydet.Text = "Sms Bilgilerini Kaydet"
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(5, 32)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(62, 13)
        Me.LabelControl19.TabIndex = 3
        Me.LabelControl19.Text = "Kullanıcı Adı :"
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(5, 114)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(85, 13)
        Me.LabelControl20.TabIndex = 3
        Me.LabelControl20.Text = "Varsayılan Başlık :"
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(5, 55)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(69, 13)
        Me.LabelControl21.TabIndex = 3
        Me.LabelControl21.Text = "Kullanıcı Şifre :"
        '
        'txtSmsDefaultBaslik
        '
        Me.txtSmsDefaultBaslik.Location = New System.Drawing.Point(108, 110)
        Me.txtSmsDefaultBaslik.Name = "txtSmsDefaultBaslik"
        Me.txtSmsDefaultBaslik.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtSmsDefaultBaslik.Properties.DropDownRows = 14
        Me.txtSmsDefaultBaslik.Size = New System.Drawing.Size(235, 20)
        Me.txtSmsDefaultBaslik.TabIndex = 3
        '
        'txtSmsSifre
        '
        Me.txtSmsSifre.Location = New System.Drawing.Point(108, 49)
        Me.txtSmsSifre.Name = "txtSmsSifre"
        Me.txtSmsSifre.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtSmsSifre.Size = New System.Drawing.Size(235, 20)
        Me.txtSmsSifre.TabIndex = 1
        '
        'txtSmsKullanici
        '
        Me.txtSmsKullanici.Location = New System.Drawing.Point(108, 26)
        Me.txtSmsKullanici.Name = "txtSmsKullanici"
        Me.txtSmsKullanici.Size = New System.Drawing.Size(235, 20)
        Me.txtSmsKullanici.TabIndex = 0
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.LbKaraListe)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.LbTorrano)
        Me.GroupControl2.Controls.Add(Me.PictureBox1)
        Me.GroupControl2.Controls.Add(Me.SimpleButton2)
        Me.GroupControl2.Location = New System.Drawing.Point(745, 12)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(260, 425)
        Me.GroupControl2.TabIndex = 6
        Me.GroupControl2.Text = "ENTEGRASYON İŞLEMLERİ :"
        '
        'LbKaraListe
        '
        Me.LbKaraListe.Location = New System.Drawing.Point(5, 43)
        Me.LbKaraListe.Name = "LbKaraListe"
        Me.LbKaraListe.Size = New System.Drawing.Size(247, 72)
        Me.LbKaraListe.TabIndex = 6
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl1.Location = New System.Drawing.Point(5, 24)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(184, 13)
        Me.LabelControl1.TabIndex = 5
        Me.LabelControl1.Text = "KaraListe'ye alma link adresiniz ."
        '
        'LbTorrano
        '
        Me.LbTorrano.AutoSize = True
        Me.LbTorrano.Location = New System.Drawing.Point(75, 409)
        Me.LbTorrano.Name = "LbTorrano"
        Me.LbTorrano.Size = New System.Drawing.Size(103, 13)
        Me.LbTorrano.TabIndex = 3
        Me.LbTorrano.TabStop = True
        Me.LbTorrano.Text = "www.torrano.com"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.MailSystem.My.Resources.Resources.torrano_yazilim_evi
        Me.PictureBox1.Location = New System.Drawing.Point(24, 204)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(209, 201)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Options.UseTextOptions = True
        Me.SimpleButton2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.SimpleButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton2.Image = Global.MailSystem.My.Resources.Resources.retweet_32
        Me.SimpleButton2.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton2.Location = New System.Drawing.Point(6, 133)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(250, 32)
        Me.SimpleButton2.TabIndex = 0
        Me.SimpleButton2.Text = "ÜYE YÖNETİM SİSTEMİ ENTEGRASYONU"
        '
        'GroupControl5
        '
        Me.GroupControl5.CaptionImage = CType(resources.GetObject("GroupControl5.CaptionImage"), System.Drawing.Image)
        Me.GroupControl5.Controls.Add(Me.txtDurum)
        Me.GroupControl5.Controls.Add(Me.cmdBilgiGuncelle)
        Me.GroupControl5.Controls.Add(Me.txtWebSayfasi)
        Me.GroupControl5.Controls.Add(Me.txtFirmaAd)
        Me.GroupControl5.Controls.Add(Me.LabelControl12)
        Me.GroupControl5.Controls.Add(Me.txtYetkiliMail)
        Me.GroupControl5.Controls.Add(Me.LabelControl13)
        Me.GroupControl5.Controls.Add(Me.LabelControl14)
        Me.GroupControl5.Controls.Add(Me.txtYetkiliCep)
        Me.GroupControl5.Controls.Add(Me.txtYetkiliKisi)
        Me.GroupControl5.Controls.Add(Me.LabelControl15)
        Me.GroupControl5.Controls.Add(Me.LabelControl16)
        Me.GroupControl5.Location = New System.Drawing.Point(377, 258)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(349, 179)
        Me.GroupControl5.TabIndex = 5
        Me.GroupControl5.Text = "Yetkili Bilgileriniz :"
        '
        'txtDurum
        '
        Me.txtDurum.Location = New System.Drawing.Point(5, 141)
        Me.txtDurum.Name = "txtDurum"
        Me.txtDurum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDurum.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Aktif", "Aktif", 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Pasif", "Pasif", 1)})
        Me.txtDurum.Properties.ReadOnly = True
        Me.txtDurum.Size = New System.Drawing.Size(90, 20)
        Me.txtDurum.TabIndex = 2
        '
        'cmdBilgiGuncelle
        '
        Me.cmdBilgiGuncelle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdBilgiGuncelle.Image = Global.MailSystem.My.Resources.Resources.ok_32
        Me.cmdBilgiGuncelle.Location = New System.Drawing.Point(101, 137)
        Me.cmdBilgiGuncelle.Name = "cmdBilgiGuncelle"
        Me.cmdBilgiGuncelle.Size = New System.Drawing.Size(242, 31)
        Me.cmdBilgiGuncelle.TabIndex = 5
        Me.cmdBilgiGuncelle.Text = "Firma Bilgilerini Güncelle"
        '
        'txtWebSayfasi
        '
        Me.txtWebSayfasi.Location = New System.Drawing.Point(100, 115)
        Me.txtWebSayfasi.Name = "txtWebSayfasi"
        Me.txtWebSayfasi.Size = New System.Drawing.Size(243, 20)
        Me.txtWebSayfasi.TabIndex = 4
        '
        'txtFirmaAd
        '
        Me.txtFirmaAd.Location = New System.Drawing.Point(100, 93)
        Me.txtFirmaAd.Name = "txtFirmaAd"
        Me.txtFirmaAd.Size = New System.Drawing.Size(243, 20)
        Me.txtFirmaAd.TabIndex = 3
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(4, 118)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl12.TabIndex = 1
        Me.LabelControl12.Text = "Web Sayfanız :"
        '
        'txtYetkiliMail
        '
        Me.txtYetkiliMail.Location = New System.Drawing.Point(100, 49)
        Me.txtYetkiliMail.Name = "txtYetkiliMail"
        Me.txtYetkiliMail.Size = New System.Drawing.Size(243, 20)
        Me.txtYetkiliMail.TabIndex = 1
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(4, 96)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(64, 13)
        Me.LabelControl13.TabIndex = 1
        Me.LabelControl13.Text = "Firma Adınız :"
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(4, 52)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(71, 13)
        Me.LabelControl14.TabIndex = 1
        Me.LabelControl14.Text = "Mail Adresiniz :"
        '
        'txtYetkiliCep
        '
        Me.txtYetkiliCep.Location = New System.Drawing.Point(100, 71)
        Me.txtYetkiliCep.Name = "txtYetkiliCep"
        Me.txtYetkiliCep.Size = New System.Drawing.Size(243, 20)
        Me.txtYetkiliCep.TabIndex = 2
        '
        'txtYetkiliKisi
        '
        Me.txtYetkiliKisi.Location = New System.Drawing.Point(100, 27)
        Me.txtYetkiliKisi.Name = "txtYetkiliKisi"
        Me.txtYetkiliKisi.Size = New System.Drawing.Size(243, 20)
        Me.txtYetkiliKisi.TabIndex = 0
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(4, 74)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(88, 13)
        Me.LabelControl15.TabIndex = 1
        Me.LabelControl15.Text = "Cep Telefonunuz :"
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(4, 30)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(83, 13)
        Me.LabelControl16.TabIndex = 1
        Me.LabelControl16.Text = "Ad ve Soyadınız :"
        '
        'GroupControl4
        '
        Me.GroupControl4.CaptionImage = CType(resources.GetObject("GroupControl4.CaptionImage"), System.Drawing.Image)
        Me.GroupControl4.Controls.Add(Me.cmdFtpGuncelle)
        Me.GroupControl4.Controls.Add(Me.txtFtpWebSayfasi)
        Me.GroupControl4.Controls.Add(Me.txtFtpFolder)
        Me.GroupControl4.Controls.Add(Me.LabelControl11)
        Me.GroupControl4.Controls.Add(Me.txtFtpKullaniciAd)
        Me.GroupControl4.Controls.Add(Me.LabelControl10)
        Me.GroupControl4.Controls.Add(Me.LabelControl2)
        Me.GroupControl4.Controls.Add(Me.txtFtpSifre)
        Me.GroupControl4.Controls.Add(Me.txtFtpHost)
        Me.GroupControl4.Controls.Add(Me.LabelControl9)
        Me.GroupControl4.Controls.Add(Me.LabelControl8)
        Me.GroupControl4.Location = New System.Drawing.Point(12, 274)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(349, 163)
        Me.GroupControl4.TabIndex = 2
        Me.GroupControl4.Text = "Ftp Sunucu Bilgileriniz :"
        '
        'cmdFtpGuncelle
        '
        Me.cmdFtpGuncelle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdFtpGuncelle.Image = Global.MailSystem.My.Resources.Resources.ok_32
        Me.cmdFtpGuncelle.Location = New System.Drawing.Point(108, 129)
        Me.cmdFtpGuncelle.Name = "cmdFtpGuncelle"
        Me.cmdFtpGuncelle.Size = New System.Drawing.Size(235, 31)
        Me.cmdFtpGuncelle.TabIndex = 5
        Me.cmdFtpGuncelle.Text = "FTP Bilgilerini Güncelle"
        '
        'txtFtpWebSayfasi
        '
        Me.txtFtpWebSayfasi.Location = New System.Drawing.Point(108, 108)
        Me.txtFtpWebSayfasi.Name = "txtFtpWebSayfasi"
        Me.txtFtpWebSayfasi.Size = New System.Drawing.Size(236, 20)
        Me.txtFtpWebSayfasi.TabIndex = 4
        '
        'txtFtpFolder
        '
        Me.txtFtpFolder.Location = New System.Drawing.Point(108, 87)
        Me.txtFtpFolder.Name = "txtFtpFolder"
        Me.txtFtpFolder.Size = New System.Drawing.Size(236, 20)
        Me.txtFtpFolder.TabIndex = 3
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(5, 111)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(89, 13)
        Me.LabelControl11.TabIndex = 1
        Me.LabelControl11.Text = "Ftp Görünen URL :"
        '
        'txtFtpKullaniciAd
        '
        Me.txtFtpKullaniciAd.Location = New System.Drawing.Point(108, 45)
        Me.txtFtpKullaniciAd.Name = "txtFtpKullaniciAd"
        Me.txtFtpKullaniciAd.Size = New System.Drawing.Size(236, 20)
        Me.txtFtpKullaniciAd.TabIndex = 1
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(5, 90)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl10.TabIndex = 1
        Me.LabelControl10.Text = "Ftp Klasör Adı :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(5, 48)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(81, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Ftp Kullanıcı Adı :"
        '
        'txtFtpSifre
        '
        Me.txtFtpSifre.Location = New System.Drawing.Point(108, 66)
        Me.txtFtpSifre.Name = "txtFtpSifre"
        Me.txtFtpSifre.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtFtpSifre.Size = New System.Drawing.Size(236, 20)
        Me.txtFtpSifre.TabIndex = 2
        '
        'txtFtpHost
        '
        Me.txtFtpHost.Location = New System.Drawing.Point(108, 24)
        Me.txtFtpHost.Name = "txtFtpHost"
        Me.txtFtpHost.Size = New System.Drawing.Size(236, 20)
        Me.txtFtpHost.TabIndex = 0
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(5, 69)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(95, 13)
        Me.LabelControl9.TabIndex = 1
        Me.LabelControl9.Text = "Ftp Kullanıcı Şifresi :"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(5, 27)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(84, 13)
        Me.LabelControl8.TabIndex = 1
        Me.LabelControl8.Text = "Ftp Host Adresi : "
        '
        'GroupControl6
        '
        Me.GroupControl6.CaptionImage = CType(resources.GetObject("GroupControl6.CaptionImage"), System.Drawing.Image)
        Me.GroupControl6.Controls.Add(Me.cmdGonderenKaydet)
        Me.GroupControl6.Controls.Add(Me.txtApiGonderimAd)
        Me.GroupControl6.Controls.Add(Me.txtMailItibarDurum)
        Me.GroupControl6.Controls.Add(Me.txtApiMailAdres)
        Me.GroupControl6.Controls.Add(Me.LabelControl4)
        Me.GroupControl6.Controls.Add(Me.LabelControl17)
        Me.GroupControl6.Controls.Add(Me.LabelControl7)
        Me.GroupControl6.Controls.Add(Me.LabelControl18)
        Me.GroupControl6.Controls.Add(Me.txtAylikMailLimit)
        Me.GroupControl6.Location = New System.Drawing.Point(377, 103)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(349, 149)
        Me.GroupControl6.TabIndex = 4
        Me.GroupControl6.Text = "Toplu Mail Gönderim Mail Adresi ve İtibarı :"
        '
        'cmdGonderenKaydet
        '
        Me.cmdGonderenKaydet.Image = Global.MailSystem.My.Resources.Resources.ok_32
        Me.cmdGonderenKaydet.Location = New System.Drawing.Point(304, 26)
        Me.cmdGonderenKaydet.Name = "cmdGonderenKaydet"
        Me.cmdGonderenKaydet.Size = New System.Drawing.Size(39, 47)
        ToolTipTitleItem1.Appearance.Image = Global.MailSystem.My.Resources.Resources.Excel_icon
        ToolTipTitleItem1.Appearance.Options.UseImage = True
        ToolTipTitleItem1.Image = Global.MailSystem.My.Resources.Resources.Excel_icon
        ToolTipTitleItem1.Text = "Excel'den Düzenli Veri Aktarımı"
        ToolTipItem1.Appearance.Image = Global.MailSystem.My.Resources.Resources.document_save24
        ToolTipItem1.Appearance.Options.UseImage = True
        ToolTipItem1.Image = Global.MailSystem.My.Resources.Resources.document_save24
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Sütünlardan oluşan excel verilerini düzenli bir şekilde aktarmak için bu seçeneği" & _
            " kullanabilirsiniz."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.cmdGonderenKaydet.SuperTip = SuperToolTip1
        Me.cmdGonderenKaydet.TabIndex = 4
        '
        'txtApiGonderimAd
        '
        Me.txtApiGonderimAd.Location = New System.Drawing.Point(86, 26)
        Me.txtApiGonderimAd.Name = "txtApiGonderimAd"
        Me.txtApiGonderimAd.Size = New System.Drawing.Size(212, 47)
        Me.txtApiGonderimAd.TabIndex = 0
        '
        'txtMailItibarDurum
        '
        Me.txtMailItibarDurum.Enabled = False
        Me.txtMailItibarDurum.Location = New System.Drawing.Point(86, 97)
        Me.txtMailItibarDurum.Name = "txtMailItibarDurum"
        Me.txtMailItibarDurum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtMailItibarDurum.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Problemli Mailler", 1, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Düşük İtibar", 2, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("İlerleme Var", 3, 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("İyi Derecede", 4, 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Profesyonel", 5, 4)})
        Me.txtMailItibarDurum.Size = New System.Drawing.Size(257, 20)
        Me.txtMailItibarDurum.TabIndex = 2
        '
        'txtApiMailAdres
        '
        Me.txtApiMailAdres.Enabled = False
        Me.txtApiMailAdres.Location = New System.Drawing.Point(86, 75)
        Me.txtApiMailAdres.Name = "txtApiMailAdres"
        Me.txtApiMailAdres.Size = New System.Drawing.Size(258, 20)
        Me.txtApiMailAdres.TabIndex = 1
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(5, 100)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(56, 13)
        Me.LabelControl4.TabIndex = 1
        Me.LabelControl4.Text = "Mail İtibarı :"
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(5, 29)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl17.TabIndex = 1
        Me.LabelControl17.Text = "Gönderim Adı :"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(5, 123)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl7.TabIndex = 1
        Me.LabelControl7.Text = "Mail Limiti :"
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(5, 79)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(56, 13)
        Me.LabelControl18.TabIndex = 1
        Me.LabelControl18.Text = "Mail Adres :"
        '
        'txtAylikMailLimit
        '
        Me.txtAylikMailLimit.Enabled = False
        Me.txtAylikMailLimit.Location = New System.Drawing.Point(86, 120)
        Me.txtAylikMailLimit.Name = "txtAylikMailLimit"
        Me.txtAylikMailLimit.Size = New System.Drawing.Size(257, 20)
        Me.txtAylikMailLimit.TabIndex = 3
        '
        'GroupControl3
        '
        Me.GroupControl3.CaptionImage = CType(resources.GetObject("GroupControl3.CaptionImage"), System.Drawing.Image)
        Me.GroupControl3.Controls.Add(Me.cmdKullaniciBilgileri)
        Me.GroupControl3.Controls.Add(Me.txtSifre)
        Me.GroupControl3.Controls.Add(Me.LabelControl6)
        Me.GroupControl3.Controls.Add(Me.txtKullaniciAd)
        Me.GroupControl3.Controls.Add(Me.LabelControl5)
        Me.GroupControl3.Location = New System.Drawing.Point(377, 12)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(349, 85)
        Me.GroupControl3.TabIndex = 3
        Me.GroupControl3.Text = "Programa Giriş Bilgileri:"
        '
        'cmdKullaniciBilgileri
        '
        Me.cmdKullaniciBilgileri.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdKullaniciBilgileri.Image = Global.MailSystem.My.Resources.Resources.group_gear_icon
        Me.cmdKullaniciBilgileri.Location = New System.Drawing.Point(242, 46)
        Me.cmdKullaniciBilgileri.Name = "cmdKullaniciBilgileri"
        Me.cmdKullaniciBilgileri.Size = New System.Drawing.Size(102, 26)
        Me.cmdKullaniciBilgileri.TabIndex = 2
        Me.cmdKullaniciBilgileri.Text = "Şifre Değiştir"
        '
        'txtSifre
        '
        Me.txtSifre.Location = New System.Drawing.Point(120, 49)
        Me.txtSifre.Name = "txtSifre"
        Me.txtSifre.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtSifre.Size = New System.Drawing.Size(116, 20)
        Me.txtSifre.TabIndex = 1
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(5, 52)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(82, 13)
        Me.LabelControl6.TabIndex = 1
        Me.LabelControl6.Text = "Kullanıcı Şifreniz :"
        '
        'txtKullaniciAd
        '
        Me.txtKullaniciAd.Location = New System.Drawing.Point(120, 24)
        Me.txtKullaniciAd.Name = "txtKullaniciAd"
        Me.txtKullaniciAd.Properties.ReadOnly = True
        Me.txtKullaniciAd.Size = New System.Drawing.Size(224, 20)
        Me.txtKullaniciAd.TabIndex = 0
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(5, 27)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(62, 13)
        Me.LabelControl5.TabIndex = 1
        Me.LabelControl5.Text = "Kullanıcı Adı :"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.CaptionImage = CType(resources.GetObject("GroupControl1.CaptionImage"), System.Drawing.Image)
        Me.GroupControl1.Controls.Add(Me.cmdLisansOnayla)
        Me.GroupControl1.Controls.Add(Me.txtApiKey)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(349, 85)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Lisans Kodunuz :"
        '
        'cmdLisansOnayla
        '
        Me.cmdLisansOnayla.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cmdLisansOnayla.Appearance.Options.UseFont = True
        Me.cmdLisansOnayla.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdLisansOnayla.Image = Global.MailSystem.My.Resources.Resources.check_user_man_24
        Me.cmdLisansOnayla.Location = New System.Drawing.Point(5, 54)
        Me.cmdLisansOnayla.Name = "cmdLisansOnayla"
        Me.cmdLisansOnayla.Size = New System.Drawing.Size(339, 27)
        Me.cmdLisansOnayla.TabIndex = 1
        Me.cmdLisansOnayla.Text = "Lisans Kodunu Onaylayın"
        '
        'txtApiKey
        '
        Me.txtApiKey.Location = New System.Drawing.Point(5, 26)
        Me.txtApiKey.Name = "txtApiKey"
        Me.txtApiKey.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtApiKey.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtApiKey.Properties.Appearance.Options.UseBackColor = True
        Me.txtApiKey.Properties.Appearance.Options.UseFont = True
        Me.txtApiKey.Size = New System.Drawing.Size(339, 26)
        Me.txtApiKey.TabIndex = 0
        '
        'FrmAyarlar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1009, 446)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GCKullaniciBilgileri)
        Me.Controls.Add(Me.GroupControl5)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.GroupControl6)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmAyarlar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TORRANO TurboSMTP & TurboSMS Ayarlar"
        CType(Me.GCKullaniciBilgileri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCKullaniciBilgileri.ResumeLayout(False)
        Me.GCKullaniciBilgileri.PerformLayout()
        CType(Me.txtSmsDefaultBaslik.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSmsSifre.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSmsKullanici.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.LbKaraListe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.txtDurum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWebSayfasi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFirmaAd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYetkiliMail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYetkiliCep.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYetkiliKisi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.txtFtpWebSayfasi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFtpFolder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFtpKullaniciAd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFtpSifre.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFtpHost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.txtApiGonderimAd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMailItibarDurum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtApiMailAdres.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAylikMailLimit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.txtSifre.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKullaniciAd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.txtApiKey.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdLisansOnayla As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtDurum As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents txtApiKey As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdKullaniciBilgileri As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtSifre As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKullaniciAd As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtWebSayfasi As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFirmaAd As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtYetkiliMail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtYetkiliCep As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtYetkiliKisi As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdFtpGuncelle As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtFtpWebSayfasi As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFtpFolder As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFtpKullaniciAd As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFtpSifre As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFtpHost As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdGonderenKaydet As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtApiGonderimAd As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtMailItibarDurum As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents txtApiMailAdres As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAylikMailLimit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCKullaniciBilgileri As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSmsSifre As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSmsKullanici As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmdSmsKaydet As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdBaglantiKontrol As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtSmsDefaultBaslik As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmdBilgiGuncelle As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LbTorrano As System.Windows.Forms.LinkLabel
    Friend WithEvents LbKaraListe As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
