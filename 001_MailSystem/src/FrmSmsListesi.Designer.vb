<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSmsListesi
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
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSmsListesi))
        Me.grdSmsListesi = New DevExpress.XtraGrid.GridControl()
        Me.grdSmsListesiList = New DevExpress.XtraGrid.Views.Grid.GridView()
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
        Me.cmdSmsSil = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.cmdMailYazdir = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.grdSmsListesi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdSmsListesiList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdSmsSil, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdSmsListesi
        '
        Me.grdSmsListesi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdSmsListesi.Location = New System.Drawing.Point(0, 0)
        Me.grdSmsListesi.MainView = Me.grdSmsListesiList
        Me.grdSmsListesi.Name = "grdSmsListesi"
        Me.grdSmsListesi.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cmdSmsSil})
        Me.grdSmsListesi.Size = New System.Drawing.Size(1146, 621)
        Me.grdSmsListesi.TabIndex = 1
        Me.grdSmsListesi.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdSmsListesiList})
        '
        'grdSmsListesiList
        '
        Me.grdSmsListesiList.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn10, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9})
        Me.grdSmsListesiList.GridControl = Me.grdSmsListesi
        Me.grdSmsListesiList.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "CepTelefon", Me.GridColumn2, "")})
        Me.grdSmsListesiList.Name = "grdSmsListesiList"
        Me.grdSmsListesiList.NewItemRowText = "Yeni Kayıt"
        Me.grdSmsListesiList.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.grdSmsListesiList.OptionsBehavior.AutoExpandAllGroups = True
        Me.grdSmsListesiList.OptionsFind.AlwaysVisible = True
        Me.grdSmsListesiList.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "GrupAd"
        Me.GridColumn1.FieldName = "GrupAd"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 3
        Me.GridColumn1.Width = 109
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Cep Telefonu"
        Me.GridColumn2.FieldName = "CepTelefon"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count)})
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        Me.GridColumn2.Width = 218
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Ad Soyad"
        Me.GridColumn3.FieldName = "AdSoyad"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        Me.GridColumn3.Width = 142
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Firma Adı"
        Me.GridColumn10.FieldName = "FirmaAd"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 2
        Me.GridColumn10.Width = 168
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "OzelAlan1"
        Me.GridColumn4.FieldName = "OzelAlan1"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 4
        Me.GridColumn4.Width = 114
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "OzelAlan2"
        Me.GridColumn5.FieldName = "OzelAlan2"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 5
        Me.GridColumn5.Width = 90
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "OzelAlan3"
        Me.GridColumn6.FieldName = "OzelAlan3"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 6
        Me.GridColumn6.Width = 85
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "OzelAlan4"
        Me.GridColumn7.FieldName = "OzelAlan4"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 7
        Me.GridColumn7.Width = 77
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "OzelAlan5"
        Me.GridColumn8.FieldName = "OzelAlan5"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 8
        Me.GridColumn8.Width = 127
        '
        'GridColumn9
        '
        Me.GridColumn9.ColumnEdit = Me.cmdSmsSil
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 9
        Me.GridColumn9.Width = 34
        '
        'cmdSmsSil
        '
        Me.cmdSmsSil.AutoHeight = False
        Me.cmdSmsSil.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.Sil_16, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.cmdSmsSil.Name = "cmdSmsSil"
        Me.cmdSmsSil.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'cmdMailYazdir
        '
        Me.cmdMailYazdir.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdMailYazdir.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmdMailYazdir.Appearance.Options.UseFont = True
        Me.cmdMailYazdir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdMailYazdir.Image = My.Resources.Resources.Preview_icon
        Me.cmdMailYazdir.Location = New System.Drawing.Point(1021, 12)
        Me.cmdMailYazdir.Name = "cmdMailYazdir"
        Me.cmdMailYazdir.Size = New System.Drawing.Size(113, 27)
        Me.cmdMailYazdir.TabIndex = 3
        Me.cmdMailYazdir.Text = "Yazdır/Excel"
        '
        'FrmSmsListesi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1146, 621)
        Me.Controls.Add(Me.cmdMailYazdir)
        Me.Controls.Add(Me.grdSmsListesi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmSmsListesi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cep Telefonu Listesi"
        CType(Me.grdSmsListesi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdSmsListesiList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdSmsSil, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents grdSmsListesi As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdSmsListesiList As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdSmsSil As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents cmdMailYazdir As DevExpress.XtraEditors.SimpleButton
End Class
