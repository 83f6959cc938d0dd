<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGirisKart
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGirisKart))
        Me.label2 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.btnCikis = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBaglanti = New DevExpress.XtraEditors.SimpleButton()
        Me.btnGiris = New DevExpress.XtraEditors.SimpleButton()
        Me.txtSifre = New DevExpress.XtraEditors.TextEdit()
        Me.txtKullanici = New DevExpress.XtraEditors.TextEdit()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Versiyon = New DevExpress.XtraEditors.LabelControl()
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        CType(Me.txtSifre.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKullanici.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'label2
        '
        resources.ApplyResources(Me.label2, "label2")
        Me.label2.BackColor = System.Drawing.Color.Transparent
        Me.label2.Name = "label2"
        '
        'label1
        '
        resources.ApplyResources(Me.label1, "label1")
        Me.label1.BackColor = System.Drawing.Color.Transparent
        Me.label1.Name = "label1"
        '
        'btnCikis
        '
        Me.btnCikis.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCikis.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCikis.Image = My.Resources.Resources.Kapat_32
        Me.btnCikis.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        resources.ApplyResources(Me.btnCikis, "btnCikis")
        Me.btnCikis.Name = "btnCikis"
        '
        'btnBaglanti
        '
        Me.btnBaglanti.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBaglanti.Image = My.Resources.Resources.SifreGuclu_321
        Me.btnBaglanti.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        resources.ApplyResources(Me.btnBaglanti, "btnBaglanti")
        Me.btnBaglanti.Name = "btnBaglanti"
        Me.btnBaglanti.TabStop = False
        '
        'btnGiris
        '
        Me.btnGiris.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGiris.Image = My.Resources.Resources.Tamam_32
        Me.btnGiris.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        resources.ApplyResources(Me.btnGiris, "btnGiris")
        Me.btnGiris.Name = "btnGiris"
        '
        'txtSifre
        '
        Me.txtSifre.EnterMoveNextControl = True
        resources.ApplyResources(Me.txtSifre, "txtSifre")
        Me.txtSifre.Name = "txtSifre"
        Me.txtSifre.Properties.Appearance.Font = CType(resources.GetObject("txtSifre.Properties.Appearance.Font"), System.Drawing.Font)
        Me.txtSifre.Properties.Appearance.Options.UseFont = True
        Me.txtSifre.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        '
        'txtKullanici
        '
        Me.txtKullanici.EnterMoveNextControl = True
        resources.ApplyResources(Me.txtKullanici, "txtKullanici")
        Me.txtKullanici.Name = "txtKullanici"
        Me.txtKullanici.Properties.Appearance.Font = CType(resources.GetObject("txtKullanici.Properties.Appearance.Font"), System.Drawing.Font)
        Me.txtKullanici.Properties.Appearance.Options.UseFont = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources._5223
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'Versiyon
        '
        Me.Versiyon.Appearance.ForeColor = CType(resources.GetObject("Versiyon.Appearance.ForeColor"), System.Drawing.Color)
        resources.ApplyResources(Me.Versiyon, "Versiyon")
        Me.Versiyon.Name = "Versiyon"
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Office 2010 Blue"
        '
        'FrmGirisKart
        '
        Me.Appearance.BackColor = CType(resources.GetObject("FrmGirisKart.Appearance.BackColor"), System.Drawing.Color)
        Me.Appearance.Options.UseBackColor = True
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayoutStore = System.Windows.Forms.ImageLayout.Tile
        Me.BackgroundImageStore = My.Resources.Resources.SifreGiris
        Me.Controls.Add(Me.Versiyon)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.btnCikis)
        Me.Controls.Add(Me.btnBaglanti)
        Me.Controls.Add(Me.btnGiris)
        Me.Controls.Add(Me.txtKullanici)
        Me.Controls.Add(Me.txtSifre)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmGirisKart"
        Me.TransparencyKey = System.Drawing.Color.Maroon
        CType(Me.txtSifre.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKullanici.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents btnCikis As DevExpress.XtraEditors.SimpleButton
    Private WithEvents btnBaglanti As DevExpress.XtraEditors.SimpleButton
    Private WithEvents btnGiris As DevExpress.XtraEditors.SimpleButton
    Private WithEvents txtSifre As DevExpress.XtraEditors.TextEdit
    Private WithEvents txtKullanici As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Versiyon As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
End Class
