<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMailList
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
        Dim SerializableAppearanceObject1 As New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMailList))
        Me.grdMailListesi = New DevExpress.XtraGrid.GridControl()
        Me.grdMailListesiList = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdMailSil = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.cmdMailYazdir = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.cmdListKaydet = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtOzel5 = New System.Windows.Forms.TextBox()
        Me.BsMail = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtOzel2 = New System.Windows.Forms.TextBox()
        Me.txtOzel4 = New System.Windows.Forms.TextBox()
        Me.txtOzel1 = New System.Windows.Forms.TextBox()
        Me.txtFirma = New System.Windows.Forms.TextBox()
        Me.txtOzel3 = New System.Windows.Forms.TextBox()
        Me.txtGrupAd = New System.Windows.Forms.TextBox()
        Me.txtAdSoyad = New System.Windows.Forms.TextBox()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.cmdKaydet = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.grdMailListesi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdMailListesiList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdMailSil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.BsMail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdMailListesi
        '
        Me.grdMailListesi.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdMailListesi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdMailListesi.Location = New System.Drawing.Point(2, 32)
        Me.grdMailListesi.MainView = Me.grdMailListesiList
        Me.grdMailListesi.Name = "grdMailListesi"
        Me.grdMailListesi.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cmdMailSil})
        Me.grdMailListesi.Size = New System.Drawing.Size(1110, 482)
        Me.grdMailListesi.TabIndex = 2
        Me.grdMailListesi.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdMailListesiList})
        '
        'grdMailListesiList
        '
        Me.grdMailListesiList.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn10, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9})
        Me.grdMailListesiList.GridControl = Me.grdMailListesi
        Me.grdMailListesiList.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "EMailAdres", Me.GridColumn2, "")})
        Me.grdMailListesiList.Name = "grdMailListesiList"
        Me.grdMailListesiList.NewItemRowText = "Yeni Kayıt"
        Me.grdMailListesiList.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.grdMailListesiList.OptionsBehavior.AutoExpandAllGroups = True
        Me.grdMailListesiList.OptionsFind.AlwaysVisible = True
        Me.grdMailListesiList.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "GrupAd"
        Me.GridColumn1.FieldName = "GrupAd"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 3
        Me.GridColumn1.Width = 74
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "EMail"
        Me.GridColumn2.FieldName = "EMailAdres"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        Me.GridColumn2.Width = 166
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Ad Soyad"
        Me.GridColumn3.FieldName = "AdSoyad"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        Me.GridColumn3.Width = 113
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Firma Adı"
        Me.GridColumn10.FieldName = "FirmaAd"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 2
        Me.GridColumn10.Width = 95
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "OzelAlan1"
        Me.GridColumn4.FieldName = "OzelAlan1"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 4
        Me.GridColumn4.Width = 101
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "OzelAlan2"
        Me.GridColumn5.FieldName = "OzelAlan2"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 5
        Me.GridColumn5.Width = 79
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "OzelAlan3"
        Me.GridColumn6.FieldName = "OzelAlan3"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 6
        Me.GridColumn6.Width = 76
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "OzelAlan4"
        Me.GridColumn7.FieldName = "OzelAlan4"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 7
        Me.GridColumn7.Width = 68
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "OzelAlan5"
        Me.GridColumn8.FieldName = "OzelAlan5"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 8
        Me.GridColumn8.Width = 91
        '
        'GridColumn9
        '
        Me.GridColumn9.ColumnEdit = Me.cmdMailSil
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 9
        Me.GridColumn9.Width = 52
        '
        'cmdMailSil
        '
        Me.cmdMailSil.AutoHeight = False
        Me.cmdMailSil.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleLeft, My.Resources.Resources.Sil_16, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.cmdMailSil.Name = "cmdMailSil"
        Me.cmdMailSil.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'cmdMailYazdir
        '
        Me.cmdMailYazdir.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdMailYazdir.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmdMailYazdir.Appearance.Options.UseFont = True
        Me.cmdMailYazdir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdMailYazdir.Image = My.Resources.Resources.Preview_icon
        Me.cmdMailYazdir.Location = New System.Drawing.Point(799, 43)
        Me.cmdMailYazdir.Name = "cmdMailYazdir"
        Me.cmdMailYazdir.Size = New System.Drawing.Size(113, 27)
        Me.cmdMailYazdir.TabIndex = 1
        Me.cmdMailYazdir.Text = "Yazdır/Excel"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Trebuchet MS", 12.0!)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.CaptionImage = My.Resources.Resources.accounting_mail_icon
        Me.GroupControl1.Controls.Add(Me.cmdListKaydet)
        Me.GroupControl1.Controls.Add(Me.cmdMailYazdir)
        Me.GroupControl1.Controls.Add(Me.grdMailListesi)
        Me.GroupControl1.Location = New System.Drawing.Point(2, 138)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1114, 516)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = " Mail Listesi :"
        '
        'cmdListKaydet
        '
        Me.cmdListKaydet.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdListKaydet.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmdListKaydet.Appearance.Options.UseFont = True
        Me.cmdListKaydet.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdListKaydet.Image = My.Resources.Resources.profile_check_icon
        Me.cmdListKaydet.Location = New System.Drawing.Point(918, 43)
        Me.cmdListKaydet.Name = "cmdListKaydet"
        Me.cmdListKaydet.Size = New System.Drawing.Size(113, 27)
        Me.cmdListKaydet.TabIndex = 0
        Me.cmdListKaydet.Text = " Kaydet"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Appearance.BackColor = System.Drawing.Color.White
        Me.GroupControl2.Appearance.Options.UseBackColor = True
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.CaptionImage = My.Resources.Resources.add_group
        Me.GroupControl2.Controls.Add(Me.LabelControl6)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.LabelControl8)
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Controls.Add(Me.LabelControl9)
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.txtOzel5)
        Me.GroupControl2.Controls.Add(Me.txtOzel2)
        Me.GroupControl2.Controls.Add(Me.txtOzel4)
        Me.GroupControl2.Controls.Add(Me.txtOzel1)
        Me.GroupControl2.Controls.Add(Me.txtFirma)
        Me.GroupControl2.Controls.Add(Me.txtOzel3)
        Me.GroupControl2.Controls.Add(Me.txtGrupAd)
        Me.GroupControl2.Controls.Add(Me.txtAdSoyad)
        Me.GroupControl2.Controls.Add(Me.txtEmail)
        Me.GroupControl2.Controls.Add(Me.cmdKaydet)
        Me.GroupControl2.Location = New System.Drawing.Point(2, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(1114, 128)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = " Yeni Mail Kaydet"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LabelControl6.Location = New System.Drawing.Point(838, 48)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl6.TabIndex = 2
        Me.LabelControl6.Text = "Özel Alan 3 :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LabelControl3.Location = New System.Drawing.Point(5, 102)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Firma Adı :"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LabelControl8.Location = New System.Drawing.Point(838, 102)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl8.TabIndex = 2
        Me.LabelControl8.Text = "Özel Alan 5 :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LabelControl5.Location = New System.Drawing.Point(518, 100)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl5.TabIndex = 2
        Me.LabelControl5.Text = "Özel Alan 2 :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(5, 75)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(69, 16)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "Adı Soyadı :"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LabelControl7.Location = New System.Drawing.Point(838, 75)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl7.TabIndex = 2
        Me.LabelControl7.Text = "Özel Alan 4 :"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LabelControl9.Location = New System.Drawing.Point(518, 48)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl9.TabIndex = 2
        Me.LabelControl9.Text = "Grup Adı :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LabelControl4.Location = New System.Drawing.Point(518, 73)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl4.TabIndex = 2
        Me.LabelControl4.Text = "Özel Alan 1 :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(5, 48)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "EMail Adres :"
        '
        'txtOzel5
        '
        Me.txtOzel5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BsMail, "OzelAlan5", True))
        Me.txtOzel5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtOzel5.Location = New System.Drawing.Point(918, 97)
        Me.txtOzel5.Name = "txtOzel5"
        Me.txtOzel5.Size = New System.Drawing.Size(186, 24)
        Me.txtOzel5.TabIndex = 8
        '
        'txtOzel2
        '
        Me.txtOzel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BsMail, "OzelAlan2", True))
        Me.txtOzel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtOzel2.Location = New System.Drawing.Point(598, 97)
        Me.txtOzel2.Name = "txtOzel2"
        Me.txtOzel2.Size = New System.Drawing.Size(193, 24)
        Me.txtOzel2.TabIndex = 5
        '
        'txtOzel4
        '
        Me.txtOzel4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BsMail, "OzelAlan4", True))
        Me.txtOzel4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtOzel4.Location = New System.Drawing.Point(918, 70)
        Me.txtOzel4.Name = "txtOzel4"
        Me.txtOzel4.Size = New System.Drawing.Size(186, 24)
        Me.txtOzel4.TabIndex = 7
        '
        'txtOzel1
        '
        Me.txtOzel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BsMail, "OzelAlan1", True))
        Me.txtOzel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtOzel1.Location = New System.Drawing.Point(598, 70)
        Me.txtOzel1.Name = "txtOzel1"
        Me.txtOzel1.Size = New System.Drawing.Size(193, 24)
        Me.txtOzel1.TabIndex = 4
        '
        'txtFirma
        '
        Me.txtFirma.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BsMail, "FirmaAd", True))
        Me.txtFirma.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtFirma.Location = New System.Drawing.Point(89, 97)
        Me.txtFirma.Name = "txtFirma"
        Me.txtFirma.Size = New System.Drawing.Size(370, 24)
        Me.txtFirma.TabIndex = 2
        '
        'txtOzel3
        '
        Me.txtOzel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BsMail, "OzelAlan3", True))
        Me.txtOzel3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtOzel3.Location = New System.Drawing.Point(918, 43)
        Me.txtOzel3.Name = "txtOzel3"
        Me.txtOzel3.Size = New System.Drawing.Size(186, 24)
        Me.txtOzel3.TabIndex = 6
        '
        'txtGrupAd
        '
        Me.txtGrupAd.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BsMail, "GrupAd", True))
        Me.txtGrupAd.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtGrupAd.Location = New System.Drawing.Point(598, 43)
        Me.txtGrupAd.Name = "txtGrupAd"
        Me.txtGrupAd.Size = New System.Drawing.Size(193, 24)
        Me.txtGrupAd.TabIndex = 3
        '
        'txtAdSoyad
        '
        Me.txtAdSoyad.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BsMail, "AdSoyad", True))
        Me.txtAdSoyad.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtAdSoyad.Location = New System.Drawing.Point(89, 70)
        Me.txtAdSoyad.Name = "txtAdSoyad"
        Me.txtAdSoyad.Size = New System.Drawing.Size(370, 24)
        Me.txtAdSoyad.TabIndex = 1
        '
        'txtEmail
        '
        Me.txtEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BsMail, "EMailAdres", True))
        Me.txtEmail.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtEmail.Location = New System.Drawing.Point(89, 43)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(370, 24)
        Me.txtEmail.TabIndex = 0
        '
        'cmdKaydet
        '
        Me.cmdKaydet.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdKaydet.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmdKaydet.Appearance.Options.UseFont = True
        Me.cmdKaydet.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdKaydet.Image = My.Resources.Resources.profile_check_icon
        Me.cmdKaydet.Location = New System.Drawing.Point(840, 3)
        Me.cmdKaydet.Name = "cmdKaydet"
        Me.cmdKaydet.Size = New System.Drawing.Size(266, 31)
        Me.cmdKaydet.TabIndex = 9
        Me.cmdKaydet.Text = " Kaydet & Yeni Kayıt"
        '
        'FrmMailList
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1118, 655)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmMailList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EMail Listesi"
        CType(Me.grdMailListesi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdMailListesiList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdMailSil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.BsMail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grdMailListesiList As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Public WithEvents grdMailListesi As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdMailSil As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents cmdMailYazdir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOzel5 As System.Windows.Forms.TextBox
    Friend WithEvents txtOzel2 As System.Windows.Forms.TextBox
    Friend WithEvents txtOzel4 As System.Windows.Forms.TextBox
    Friend WithEvents txtOzel1 As System.Windows.Forms.TextBox
    Friend WithEvents txtFirma As System.Windows.Forms.TextBox
    Friend WithEvents txtOzel3 As System.Windows.Forms.TextBox
    Friend WithEvents txtGrupAd As System.Windows.Forms.TextBox
    Friend WithEvents txtAdSoyad As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents cmdKaydet As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BsMail As System.Windows.Forms.BindingSource
    Friend WithEvents cmdListKaydet As DevExpress.XtraEditors.SimpleButton
End Class
