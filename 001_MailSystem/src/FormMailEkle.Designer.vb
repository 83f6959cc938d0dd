<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMailEkle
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMailEkle))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.ListSecim = New DevExpress.XtraEditors.ListBoxControl()
        Me.ListSecilen = New DevExpress.XtraEditors.ListBoxControl()
        Me.prgDurum = New DevExpress.XtraEditors.MarqueeProgressBarControl()
        Me.cmdAdresBilgiKontrol = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdYeniAdres = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdMailKaydet = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.txtMailList = New DevExpress.XtraEditors.MemoEdit()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.txtEkleMailGrup = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.GridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn54 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtEkleGrupAd = New System.Windows.Forms.TextBox()
        Me.txtEkleGrupCins = New DevExpress.XtraEditors.RadioGroup()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.ListSecim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListSecilen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.prgDurum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.txtMailList.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.txtEkleMailGrup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEkleGrupCins.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl10
        '
        Me.GroupControl10.Controls.Add(Me.LabelControl19)
        Me.GroupControl10.Controls.Add(Me.ListSecim)
        Me.GroupControl10.Controls.Add(Me.ListSecilen)
        Me.GroupControl10.Location = New System.Drawing.Point(12, 105)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(349, 122)
        Me.GroupControl10.TabIndex = 14
        Me.GroupControl10.Text = "Excel veya Not Defterinden Maillerinizi Yapıştırınız ve Sıralayınız :"
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(182, 39)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(163, 78)
        Me.LabelControl19.TabIndex = 2
        Me.LabelControl19.Text = resources.GetString("LabelControl19.Text")
        '
        'ListSecim
        '
        Me.ListSecim.Items.AddRange(New Object() {"Grup", "Firma", "AdSoyad", "Ozelalan5", "Ozelalan4", "Ozelalan3", "Ozelalan2", "Ozelalan1"})
        Me.ListSecim.Location = New System.Drawing.Point(3, 22)
        Me.ListSecim.Name = "ListSecim"
        Me.ListSecim.Size = New System.Drawing.Size(85, 95)
        Me.ListSecim.TabIndex = 1
        '
        'ListSecilen
        '
        Me.ListSecilen.Items.AddRange(New Object() {"Mail"})
        Me.ListSecilen.Location = New System.Drawing.Point(94, 22)
        Me.ListSecilen.Name = "ListSecilen"
        Me.ListSecilen.Size = New System.Drawing.Size(85, 95)
        Me.ListSecilen.TabIndex = 0
        '
        'prgDurum
        '
        Me.prgDurum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.prgDurum.EditValue = "Kontrol Ediliyor..."
        Me.prgDurum.Location = New System.Drawing.Point(14, 586)
        Me.prgDurum.Name = "prgDurum"
        Me.prgDurum.Properties.ShowTitle = True
        Me.prgDurum.Size = New System.Drawing.Size(347, 18)
        Me.prgDurum.TabIndex = 13
        Me.prgDurum.Visible = False
        '
        'cmdAdresBilgiKontrol
        '
        Me.cmdAdresBilgiKontrol.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdAdresBilgiKontrol.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdAdresBilgiKontrol.Image = My.Resources.Resources.ok_32
        Me.cmdAdresBilgiKontrol.Location = New System.Drawing.Point(12, 608)
        Me.cmdAdresBilgiKontrol.Name = "cmdAdresBilgiKontrol"
        Me.cmdAdresBilgiKontrol.Size = New System.Drawing.Size(116, 37)
        ToolTipTitleItem1.Appearance.Image = My.Resources.Resources.Excel_icon
        ToolTipTitleItem1.Appearance.Options.UseImage = True
        ToolTipTitleItem1.Image = My.Resources.Resources.Excel_icon
        ToolTipTitleItem1.Text = "Excel'den Düzenli Veri Aktarımı"
        ToolTipItem1.Appearance.Image = My.Resources.Resources.document_save24
        ToolTipItem1.Appearance.Options.UseImage = True
        ToolTipItem1.Image = My.Resources.Resources.document_save24
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Sütünlardan oluşan excel verilerini düzenli bir şekilde aktarmak için bu seçeneğ" & _
    "i kullanabilirsiniz."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.cmdAdresBilgiKontrol.SuperTip = SuperToolTip1
        Me.cmdAdresBilgiKontrol.TabIndex = 11
        Me.cmdAdresBilgiKontrol.Text = "Listeyi Kaydet"
        '
        'cmdYeniAdres
        '
        Me.cmdYeniAdres.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdYeniAdres.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmdYeniAdres.Appearance.Options.UseFont = True
        Me.cmdYeniAdres.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdYeniAdres.Image = My.Resources.Resources.user_32
        Me.cmdYeniAdres.Location = New System.Drawing.Point(281, 608)
        Me.cmdYeniAdres.Name = "cmdYeniAdres"
        Me.cmdYeniAdres.Size = New System.Drawing.Size(80, 37)
        Me.cmdYeniAdres.TabIndex = 12
        Me.cmdYeniAdres.Text = "Yeni "
        '
        'cmdMailKaydet
        '
        Me.cmdMailKaydet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdMailKaydet.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmdMailKaydet.Appearance.Options.UseFont = True
        Me.cmdMailKaydet.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdMailKaydet.Image = My.Resources.Resources.list_32
        Me.cmdMailKaydet.Location = New System.Drawing.Point(134, 608)
        Me.cmdMailKaydet.Name = "cmdMailKaydet"
        Me.cmdMailKaydet.Size = New System.Drawing.Size(118, 37)
        ToolTipTitleItem2.Appearance.Image = My.Resources.Resources.Email_Inbox_icon16
        ToolTipTitleItem2.Appearance.Options.UseImage = True
        ToolTipTitleItem2.Image = My.Resources.Resources.Email_Inbox_icon16
        ToolTipTitleItem2.Text = "Karışık İçerikli Mail Aktarımı"
        ToolTipItem5.Appearance.Image = My.Resources.Resources.document_save24
        ToolTipItem5.Appearance.Options.UseImage = True
        ToolTipItem5.Image = My.Resources.Resources.document_save24
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Text formatında birbirleri ile noktalı virgül veya virgül ile ayrılmış karışık dü" & _
    "zenli maillerin aktarımı için bu seçeneği kullanabilirsiniz."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem5)
        Me.cmdMailKaydet.SuperTip = SuperToolTip2
        Me.cmdMailKaydet.TabIndex = 10
        Me.cmdMailKaydet.Text = "Karışık Veri"
        '
        'GroupControl7
        '
        Me.GroupControl7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.CaptionImage = CType(resources.GetObject("GroupControl7.CaptionImage"), System.Drawing.Image)
        Me.GroupControl7.Controls.Add(Me.txtMailList)
        Me.GroupControl7.Location = New System.Drawing.Point(12, 233)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(349, 348)
        Me.GroupControl7.TabIndex = 9
        Me.GroupControl7.Text = "Mail adreslerini aşağıdaki alana yapıştırınız."
        '
        'txtMailList
        '
        Me.txtMailList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMailList.Location = New System.Drawing.Point(2, 32)
        Me.txtMailList.Name = "txtMailList"
        Me.txtMailList.Size = New System.Drawing.Size(345, 314)
        Me.txtMailList.TabIndex = 1
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GroupControl6.AppearanceCaption.Image = CType(resources.GetObject("GroupControl6.AppearanceCaption.Image"), System.Drawing.Image)
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseImage = True
        Me.GroupControl6.CaptionImage = CType(resources.GetObject("GroupControl6.CaptionImage"), System.Drawing.Image)
        Me.GroupControl6.Controls.Add(Me.txtEkleMailGrup)
        Me.GroupControl6.Controls.Add(Me.txtEkleGrupAd)
        Me.GroupControl6.Controls.Add(Me.txtEkleGrupCins)
        Me.GroupControl6.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(349, 86)
        Me.GroupControl6.TabIndex = 8
        Me.GroupControl6.Text = "Mail Listeniz İçin Grup Belirleyiniz : "
        '
        'txtEkleMailGrup
        '
        Me.txtEkleMailGrup.Location = New System.Drawing.Point(6, 58)
        Me.txtEkleMailGrup.Name = "txtEkleMailGrup"
        Me.txtEkleMailGrup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtEkleMailGrup.Properties.DisplayMember = "GrupAd"
        Me.txtEkleMailGrup.Properties.NullText = ""
        Me.txtEkleMailGrup.Properties.ValueMember = "GrupAd"
        Me.txtEkleMailGrup.Properties.View = Me.GridLookUpEdit1View
        Me.txtEkleMailGrup.Size = New System.Drawing.Size(338, 20)
        Me.txtEkleMailGrup.TabIndex = 3
        Me.txtEkleMailGrup.Visible = False
        '
        'GridLookUpEdit1View
        '
        Me.GridLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn54})
        Me.GridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridLookUpEdit1View.Name = "GridLookUpEdit1View"
        Me.GridLookUpEdit1View.OptionsFind.AlwaysVisible = True
        Me.GridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        Me.GridLookUpEdit1View.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn54, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn54
        '
        Me.GridColumn54.Caption = "Grup Adı :"
        Me.GridColumn54.FieldName = "GrupAd"
        Me.GridColumn54.Name = "GridColumn54"
        Me.GridColumn54.Visible = True
        Me.GridColumn54.VisibleIndex = 0
        '
        'txtEkleGrupAd
        '
        Me.txtEkleGrupAd.Location = New System.Drawing.Point(5, 58)
        Me.txtEkleGrupAd.Name = "txtEkleGrupAd"
        Me.txtEkleGrupAd.Size = New System.Drawing.Size(339, 21)
        Me.txtEkleGrupAd.TabIndex = 2
        '
        'txtEkleGrupCins
        '
        Me.txtEkleGrupCins.EditValue = 2
        Me.txtEkleGrupCins.Location = New System.Drawing.Point(6, 31)
        Me.txtEkleGrupCins.Name = "txtEkleGrupCins"
        Me.txtEkleGrupCins.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtEkleGrupCins.Properties.Appearance.Options.UseBackColor = True
        Me.txtEkleGrupCins.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Yeni Grup"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Aktif Grup"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Ben Belirleyeceğim")})
        Me.txtEkleGrupCins.Size = New System.Drawing.Size(338, 24)
        Me.txtEkleGrupCins.TabIndex = 0
        '
        'FormMailEkle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(369, 660)
        Me.Controls.Add(Me.GroupControl10)
        Me.Controls.Add(Me.cmdAdresBilgiKontrol)
        Me.Controls.Add(Me.prgDurum)
        Me.Controls.Add(Me.cmdYeniAdres)
        Me.Controls.Add(Me.cmdMailKaydet)
        Me.Controls.Add(Me.GroupControl7)
        Me.Controls.Add(Me.GroupControl6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormMailEkle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Toplu Mail Listesi Ekle"
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        Me.GroupControl10.PerformLayout()
        CType(Me.ListSecim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListSecilen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.prgDurum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.txtMailList.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.txtEkleMailGrup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEkleGrupCins.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ListSecim As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents ListSecilen As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents cmdAdresBilgiKontrol As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents prgDurum As DevExpress.XtraEditors.MarqueeProgressBarControl
    Friend WithEvents cmdYeniAdres As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdMailKaydet As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtMailList As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtEkleMailGrup As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents GridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn54 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtEkleGrupAd As System.Windows.Forms.TextBox
    Friend WithEvents txtEkleGrupCins As DevExpress.XtraEditors.RadioGroup
End Class
