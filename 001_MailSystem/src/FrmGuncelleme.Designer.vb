<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmGuncelleme
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGuncelleme))
        Me.progressBar = New System.Windows.Forms.ProgressBar()
        Me.lbAciklama = New DevExpress.XtraEditors.LabelControl()
        Me.Durum = New System.Windows.Forms.TextBox()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdIptal = New DevExpress.XtraEditors.SimpleButton()
        Me.btnStartDownload = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'progressBar
        '
        Me.progressBar.Location = New System.Drawing.Point(16, 140)
        Me.progressBar.Name = "progressBar"
        Me.progressBar.Size = New System.Drawing.Size(511, 36)
        Me.progressBar.TabIndex = 1
        '
        'lbAciklama
        '
        Me.lbAciklama.Appearance.Font = New System.Drawing.Font("Trebuchet MS", 11.0!)
        Me.lbAciklama.Appearance.ForeColor = System.Drawing.Color.Crimson
        Me.lbAciklama.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbAciklama.Location = New System.Drawing.Point(16, 111)
        Me.lbAciklama.Name = "lbAciklama"
        Me.lbAciklama.Size = New System.Drawing.Size(511, 23)
        Me.lbAciklama.TabIndex = 2
        Me.lbAciklama.Text = " Onay Bekleniyor ..."
        '
        'Durum
        '
        Me.Durum.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Durum.ForeColor = System.Drawing.Color.White
        Me.Durum.Location = New System.Drawing.Point(514, 152)
        Me.Durum.Name = "Durum"
        Me.Durum.Size = New System.Drawing.Size(10, 14)
        Me.Durum.TabIndex = 4
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Image = My.Resources.Resources.login_48
        Me.SimpleButton1.Location = New System.Drawing.Point(426, 12)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(101, 65)
        Me.SimpleButton1.TabIndex = 2
        Me.SimpleButton1.Text = "Kapat"
        '
        'cmdIptal
        '
        Me.cmdIptal.Image = My.Resources.Resources.remove_sign_48
        Me.cmdIptal.Location = New System.Drawing.Point(235, 12)
        Me.cmdIptal.Name = "cmdIptal"
        Me.cmdIptal.Size = New System.Drawing.Size(101, 65)
        Me.cmdIptal.TabIndex = 1
        Me.cmdIptal.Text = "İptal"
        '
        'btnStartDownload
        '
        Me.btnStartDownload.Image = My.Resources.Resources.download_48
        Me.btnStartDownload.Location = New System.Drawing.Point(16, 12)
        Me.btnStartDownload.Name = "btnStartDownload"
        Me.btnStartDownload.Size = New System.Drawing.Size(213, 65)
        Me.btnStartDownload.TabIndex = 0
        Me.btnStartDownload.Text = "Güncelleme Dosyasını İndir"
        '
        'FrmGuncelleme
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(539, 191)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.cmdIptal)
        Me.Controls.Add(Me.lbAciklama)
        Me.Controls.Add(Me.progressBar)
        Me.Controls.Add(Me.btnStartDownload)
        Me.Controls.Add(Me.Durum)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmGuncelleme"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fenvotro TurboSMTP Program Güncellemesi : "
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnStartDownload As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents progressBar As System.Windows.Forms.ProgressBar
    Private WithEvents lbAciklama As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmdIptal As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Durum As System.Windows.Forms.TextBox
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
End Class
