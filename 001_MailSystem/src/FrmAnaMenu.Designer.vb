<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAnaMenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAnaMenu))
        Me.cmdMinimize = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdCikis = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdMailDogrulama = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdAyarlar = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdGelenSms = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdTopluSMS = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdTopluMail = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'cmdMinimize
        '
        Me.cmdMinimize.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cmdMinimize.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cmdMinimize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdMinimize.Image = My.Resources.Resources.Mail_Receive
        Me.cmdMinimize.Location = New System.Drawing.Point(39, 0)
        Me.cmdMinimize.Name = "cmdMinimize"
        Me.cmdMinimize.Size = New System.Drawing.Size(38, 32)
        Me.cmdMinimize.TabIndex = 6
        '
        'cmdCikis
        '
        Me.cmdCikis.Appearance.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.cmdCikis.Appearance.Options.UseFont = True
        Me.cmdCikis.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCikis.Image = My.Resources.Resources._17_64
        Me.cmdCikis.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCikis.Location = New System.Drawing.Point(2, 484)
        Me.cmdCikis.Name = "cmdCikis"
        Me.cmdCikis.Size = New System.Drawing.Size(76, 89)
        Me.cmdCikis.TabIndex = 7
        Me.cmdCikis.Text = "ÇIKIŞ"
        '
        'cmdMailDogrulama
        '
        Me.cmdMailDogrulama.Appearance.Font = New System.Drawing.Font("Trebuchet MS", 8.0!)
        Me.cmdMailDogrulama.Appearance.Options.UseFont = True
        Me.cmdMailDogrulama.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdMailDogrulama.Image = My.Resources.Resources.mail
        Me.cmdMailDogrulama.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdMailDogrulama.Location = New System.Drawing.Point(2, 390)
        Me.cmdMailDogrulama.Name = "cmdMailDogrulama"
        Me.cmdMailDogrulama.Size = New System.Drawing.Size(76, 85)
        Me.cmdMailDogrulama.TabIndex = 5
        Me.cmdMailDogrulama.Text = "DOĞRULA"
        '
        'cmdAyarlar
        '
        Me.cmdAyarlar.Appearance.Font = New System.Drawing.Font("Trebuchet MS", 8.0!)
        Me.cmdAyarlar.Appearance.Options.UseFont = True
        Me.cmdAyarlar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdAyarlar.Image = My.Resources.Resources.open_source_programs
        Me.cmdAyarlar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdAyarlar.Location = New System.Drawing.Point(1, 302)
        Me.cmdAyarlar.Name = "cmdAyarlar"
        Me.cmdAyarlar.Size = New System.Drawing.Size(76, 85)
        Me.cmdAyarlar.TabIndex = 4
        Me.cmdAyarlar.Text = "AYARLAR"
        '
        'cmdGelenSms
        '
        Me.cmdGelenSms.Appearance.Font = New System.Drawing.Font("Trebuchet MS", 8.0!)
        Me.cmdGelenSms.Appearance.Options.UseFont = True
        Me.cmdGelenSms.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdGelenSms.Image = My.Resources.Resources.search_for_mobile
        Me.cmdGelenSms.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdGelenSms.Location = New System.Drawing.Point(2, 211)
        Me.cmdGelenSms.Name = "cmdGelenSms"
        Me.cmdGelenSms.Size = New System.Drawing.Size(76, 85)
        Me.cmdGelenSms.TabIndex = 2
        Me.cmdGelenSms.Text = "GELEN SMS"
        '
        'cmdTopluSMS
        '
        Me.cmdTopluSMS.Appearance.Font = New System.Drawing.Font("Trebuchet MS", 8.0!)
        Me.cmdTopluSMS.Appearance.Options.UseFont = True
        Me.cmdTopluSMS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdTopluSMS.Image = My.Resources.Resources.sms
        Me.cmdTopluSMS.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdTopluSMS.Location = New System.Drawing.Point(2, 123)
        Me.cmdTopluSMS.Name = "cmdTopluSMS"
        Me.cmdTopluSMS.Size = New System.Drawing.Size(76, 85)
        Me.cmdTopluSMS.TabIndex = 1
        Me.cmdTopluSMS.Text = "SMS GÖNDER"
        '
        'cmdTopluMail
        '
        Me.cmdTopluMail.Appearance.Font = New System.Drawing.Font("Trebuchet MS", 8.0!)
        Me.cmdTopluMail.Appearance.Options.UseFont = True
        Me.cmdTopluMail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdTopluMail.Image = My.Resources.Resources.adwords_editor
        Me.cmdTopluMail.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdTopluMail.Location = New System.Drawing.Point(2, 35)
        Me.cmdTopluMail.Name = "cmdTopluMail"
        Me.cmdTopluMail.Size = New System.Drawing.Size(76, 85)
        Me.cmdTopluMail.TabIndex = 0
        Me.cmdTopluMail.Text = "MAİL GÖNDER"
        '
        'FrmAnaMenu
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(79, 580)
        Me.Controls.Add(Me.cmdMinimize)
        Me.Controls.Add(Me.cmdCikis)
        Me.Controls.Add(Me.cmdMailDogrulama)
        Me.Controls.Add(Me.cmdAyarlar)
        Me.Controls.Add(Me.cmdGelenSms)
        Me.Controls.Add(Me.cmdTopluSMS)
        Me.Controls.Add(Me.cmdTopluMail)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmAnaMenu"
        Me.Text = "TurboMESAJ"
        Me.TransparencyKey = System.Drawing.Color.White
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdTopluMail As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdTopluSMS As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdGelenSms As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAyarlar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCikis As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdMinimize As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdMailDogrulama As DevExpress.XtraEditors.SimpleButton
End Class
