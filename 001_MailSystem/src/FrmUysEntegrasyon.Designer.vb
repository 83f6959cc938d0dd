<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmUysEntegrasyon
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmUysEntegrasyon))
        Me.cmdUyeKategorileri = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdMailGruplariOlustur = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.prgDurum = New DevExpress.XtraEditors.ProgressBarControl()
        Me.prgdurumdetay = New DevExpress.XtraEditors.ProgressBarControl()
        Me.TabUYS = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.cmdHataliMailList = New DevExpress.XtraEditors.SimpleButton()
        Me.grdHataliMailList = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.prgDurum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.prgdurumdetay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabUYS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabUYS.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.grdHataliMailList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdUyeKategorileri
        '
        Me.cmdUyeKategorileri.Location = New System.Drawing.Point(26, 24)
        Me.cmdUyeKategorileri.Name = "cmdUyeKategorileri"
        Me.cmdUyeKategorileri.Size = New System.Drawing.Size(155, 23)
        Me.cmdUyeKategorileri.TabIndex = 0
        Me.cmdUyeKategorileri.Text = "Üye Kategorileri"
        '
        'GridControl1
        '
        Me.GridControl1.Location = New System.Drawing.Point(26, 53)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(382, 510)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Grup Kodu"
        Me.GridColumn1.FieldName = "GrupKod"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 138
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Grup Adı"
        Me.GridColumn2.FieldName = "GrupAd"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 369
        '
        'cmdMailGruplariOlustur
        '
        Me.cmdMailGruplariOlustur.Location = New System.Drawing.Point(414, 53)
        Me.cmdMailGruplariOlustur.Name = "cmdMailGruplariOlustur"
        Me.cmdMailGruplariOlustur.Size = New System.Drawing.Size(140, 38)
        Me.cmdMailGruplariOlustur.TabIndex = 2
        Me.cmdMailGruplariOlustur.Text = "Mail Grupları Oluştur"
        '
        'GridControl2
        '
        Me.GridControl2.Location = New System.Drawing.Point(560, 53)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(473, 434)
        Me.GridControl2.TabIndex = 3
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'prgDurum
        '
        Me.prgDurum.Location = New System.Drawing.Point(560, 493)
        Me.prgDurum.Name = "prgDurum"
        Me.prgDurum.Properties.ShowTitle = True
        Me.prgDurum.Size = New System.Drawing.Size(473, 32)
        Me.prgDurum.TabIndex = 7
        '
        'prgdurumdetay
        '
        Me.prgdurumdetay.Location = New System.Drawing.Point(560, 531)
        Me.prgdurumdetay.Name = "prgdurumdetay"
        Me.prgdurumdetay.Properties.ShowTitle = True
        Me.prgdurumdetay.Size = New System.Drawing.Size(473, 32)
        Me.prgdurumdetay.TabIndex = 8
        '
        'TabUYS
        '
        Me.TabUYS.Location = New System.Drawing.Point(12, 12)
        Me.TabUYS.Name = "TabUYS"
        Me.TabUYS.SelectedTabPage = Me.XtraTabPage1
        Me.TabUYS.Size = New System.Drawing.Size(1066, 609)
        Me.TabUYS.TabIndex = 9
        Me.TabUYS.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage2, Me.XtraTabPage1})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.cmdUyeKategorileri)
        Me.XtraTabPage1.Controls.Add(Me.prgdurumdetay)
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.Controls.Add(Me.prgDurum)
        Me.XtraTabPage1.Controls.Add(Me.cmdMailGruplariOlustur)
        Me.XtraTabPage1.Controls.Add(Me.GridControl2)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1060, 570)
        Me.XtraTabPage1.Text = "Üye Kategorisi Entegrasyonu :"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.cmdHataliMailList)
        Me.XtraTabPage2.Controls.Add(Me.grdHataliMailList)
        Me.XtraTabPage2.Image = My.Resources.Resources.gnome_preferences_system_network
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1060, 570)
        Me.XtraTabPage2.Text = "Üye Kart Hata Listesi Düzenle"
        '
        'cmdHataliMailList
        '
        Me.cmdHataliMailList.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmdHataliMailList.Appearance.Options.UseFont = True
        Me.cmdHataliMailList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdHataliMailList.Image = My.Resources.Resources.retweet_32
        Me.cmdHataliMailList.Location = New System.Drawing.Point(344, 13)
        Me.cmdHataliMailList.Name = "cmdHataliMailList"
        Me.cmdHataliMailList.Size = New System.Drawing.Size(439, 45)
        Me.cmdHataliMailList.TabIndex = 3
        Me.cmdHataliMailList.Text = "Hatalı Mailleri Üye Kartları Üzerinde Düzenle"
        '
        'grdHataliMailList
        '
        Me.grdHataliMailList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grdHataliMailList.Location = New System.Drawing.Point(259, 64)
        Me.grdHataliMailList.MainView = Me.GridView3
        Me.grdHataliMailList.Name = "grdHataliMailList"
        Me.grdHataliMailList.Size = New System.Drawing.Size(636, 499)
        Me.grdHataliMailList.TabIndex = 1
        Me.grdHataliMailList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn24, Me.GridColumn25})
        Me.GridView3.GridControl = Me.grdHataliMailList
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsFilter.DefaultFilterEditorView = DevExpress.XtraEditors.FilterEditorViewMode.VisualAndText
        Me.GridView3.OptionsFind.AlwaysVisible = True
        Me.GridView3.OptionsView.ShowAutoFilterRow = True
        Me.GridView3.OptionsView.ShowFooter = True
        Me.GridView3.OptionsView.ShowIndicator = False
        Me.GridView3.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn24, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Hatalı Mailler"
        Me.GridColumn24.FieldName = "HataliMailler"
        Me.GridColumn24.Image = My.Resources.Resources.Iptal_16
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.OptionsColumn.ReadOnly = True
        Me.GridColumn24.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "HataliMailler", "Hatalı Mail Sayısı : {0}")})
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 0
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "HataSebebi"
        Me.GridColumn25.FieldName = "HataSebebi"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.OptionsColumn.ReadOnly = True
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 1
        '
        'FrmUysEntegrasyon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1080, 621)
        Me.Controls.Add(Me.TabUYS)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmUysEntegrasyon"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "UYS ÜYE YÖNETİM SİSTEMİ ENTEGRASYON"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.prgDurum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.prgdurumdetay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabUYS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabUYS.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.grdHataliMailList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdUyeKategorileri As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdMailGruplariOlustur As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents prgDurum As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents prgdurumdetay As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents TabUYS As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents grdHataliMailList As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdHataliMailList As DevExpress.XtraEditors.SimpleButton
End Class
