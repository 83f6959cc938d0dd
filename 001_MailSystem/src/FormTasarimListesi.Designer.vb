<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTasarimListesi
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
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.grdApiImza = New DevExpress.XtraGrid.GridControl()
        Me.grdApiImzaList = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdApiImza = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdApiImzaSil = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.grdApiTasarimlar = New DevExpress.XtraGrid.GridControl()
        Me.grdApiTasarimlarList = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdApiTasarim = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdApiTasarimSil = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.grdApiImza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdApiImzaList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdApiImza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdApiImzaSil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.grdApiTasarimlar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdApiTasarimlarList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdApiTasarim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdApiTasarimSil, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl11
        '
        Me.GroupControl11.AppearanceCaption.Font = New System.Drawing.Font("Trebuchet MS", 11.0!)
        Me.GroupControl11.AppearanceCaption.Options.UseFont = True
        Me.GroupControl11.CaptionImage = My.Resources.Resources.text_signature_icon
        Me.GroupControl11.Controls.Add(Me.grdApiImza)
        Me.GroupControl11.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(354, 235)
        Me.GroupControl11.TabIndex = 2
        Me.GroupControl11.Text = "İMZALARINIZ :"
        '
        'grdApiImza
        '
        Me.grdApiImza.Cursor = System.Windows.Forms.Cursors.Hand
        Me.grdApiImza.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdApiImza.Location = New System.Drawing.Point(2, 32)
        Me.grdApiImza.MainView = Me.grdApiImzaList
        Me.grdApiImza.Name = "grdApiImza"
        Me.grdApiImza.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cmdApiImza, Me.cmdApiImzaSil})
        Me.grdApiImza.Size = New System.Drawing.Size(350, 201)
        Me.grdApiImza.TabIndex = 0
        Me.grdApiImza.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdApiImzaList})
        '
        'grdApiImzaList
        '
        Me.grdApiImzaList.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn44, Me.GridColumn33, Me.GridColumn34, Me.GridColumn35, Me.GridColumn36, Me.GridColumn37, Me.GridColumn45})
        Me.grdApiImzaList.GridControl = Me.grdApiImza
        Me.grdApiImzaList.Name = "grdApiImzaList"
        Me.grdApiImzaList.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.grdApiImzaList.OptionsView.ShowGroupPanel = False
        Me.grdApiImzaList.OptionsView.ShowIndicator = False
        '
        'GridColumn44
        '
        Me.GridColumn44.Caption = "!"
        Me.GridColumn44.ColumnEdit = Me.cmdApiImza
        Me.GridColumn44.Name = "GridColumn44"
        Me.GridColumn44.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn44.OptionsFilter.AllowFilter = False
        Me.GridColumn44.Visible = True
        Me.GridColumn44.VisibleIndex = 0
        Me.GridColumn44.Width = 32
        '
        'cmdApiImza
        '
        Me.cmdApiImza.AutoHeight = False
        Me.cmdApiImza.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.profile_check_icon, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.cmdApiImza.Name = "cmdApiImza"
        Me.cmdApiImza.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "GridColumn33"
        Me.GridColumn33.FieldName = "ApiKey"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.OptionsColumn.AllowEdit = False
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "GridColumn34"
        Me.GridColumn34.FieldName = "ApiSira"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.OptionsColumn.AllowEdit = False
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "GridColumn35"
        Me.GridColumn35.FieldName = "ApiTip"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.OptionsColumn.AllowEdit = False
        '
        'GridColumn36
        '
        Me.GridColumn36.Caption = "Konu"
        Me.GridColumn36.FieldName = "ApiKonu"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.OptionsColumn.AllowEdit = False
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 1
        Me.GridColumn36.Width = 286
        '
        'GridColumn37
        '
        Me.GridColumn37.Caption = "GridColumn37"
        Me.GridColumn37.FieldName = "ApiIcerik"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.OptionsColumn.AllowEdit = False
        '
        'GridColumn45
        '
        Me.GridColumn45.Caption = "!"
        Me.GridColumn45.ColumnEdit = Me.cmdApiImzaSil
        Me.GridColumn45.Name = "GridColumn45"
        Me.GridColumn45.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn45.OptionsFilter.AllowFilter = False
        Me.GridColumn45.Visible = True
        Me.GridColumn45.VisibleIndex = 2
        Me.GridColumn45.Width = 30
        '
        'cmdApiImzaSil
        '
        Me.cmdApiImzaSil.AutoHeight = False
        Me.cmdApiImzaSil.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.DeleteRed24, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.cmdApiImzaSil.Name = "cmdApiImzaSil"
        Me.cmdApiImzaSil.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'GroupControl12
        '
        Me.GroupControl12.AppearanceCaption.Font = New System.Drawing.Font("Trebuchet MS", 11.0!)
        Me.GroupControl12.AppearanceCaption.Options.UseFont = True
        Me.GroupControl12.CaptionImage = My.Resources.Resources.openofficeorg_draw
        Me.GroupControl12.Controls.Add(Me.grdApiTasarimlar)
        Me.GroupControl12.Location = New System.Drawing.Point(10, 251)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(354, 382)
        Me.GroupControl12.TabIndex = 3
        Me.GroupControl12.Text = "TASARIMLARINIZ :"
        '
        'grdApiTasarimlar
        '
        Me.grdApiTasarimlar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.grdApiTasarimlar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdApiTasarimlar.Location = New System.Drawing.Point(2, 32)
        Me.grdApiTasarimlar.MainView = Me.grdApiTasarimlarList
        Me.grdApiTasarimlar.Name = "grdApiTasarimlar"
        Me.grdApiTasarimlar.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cmdApiTasarim, Me.cmdApiTasarimSil})
        Me.grdApiTasarimlar.Size = New System.Drawing.Size(350, 348)
        Me.grdApiTasarimlar.TabIndex = 1
        Me.grdApiTasarimlar.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdApiTasarimlarList})
        '
        'grdApiTasarimlarList
        '
        Me.grdApiTasarimlarList.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn38, Me.GridColumn39, Me.GridColumn40, Me.GridColumn41, Me.GridColumn42, Me.GridColumn43, Me.GridColumn46})
        Me.grdApiTasarimlarList.GridControl = Me.grdApiTasarimlar
        Me.grdApiTasarimlarList.Name = "grdApiTasarimlarList"
        Me.grdApiTasarimlarList.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.grdApiTasarimlarList.OptionsView.ShowGroupPanel = False
        Me.grdApiTasarimlarList.OptionsView.ShowIndicator = False
        '
        'GridColumn38
        '
        Me.GridColumn38.Caption = "GridColumn33"
        Me.GridColumn38.FieldName = "ApiKey"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.OptionsColumn.AllowEdit = False
        '
        'GridColumn39
        '
        Me.GridColumn39.Caption = "GridColumn34"
        Me.GridColumn39.FieldName = "ApiSira"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.OptionsColumn.AllowEdit = False
        '
        'GridColumn40
        '
        Me.GridColumn40.Caption = "GridColumn35"
        Me.GridColumn40.FieldName = "ApiTip"
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.OptionsColumn.AllowEdit = False
        '
        'GridColumn41
        '
        Me.GridColumn41.Caption = "Konu"
        Me.GridColumn41.FieldName = "ApiKonu"
        Me.GridColumn41.Name = "GridColumn41"
        Me.GridColumn41.OptionsColumn.AllowEdit = False
        Me.GridColumn41.Visible = True
        Me.GridColumn41.VisibleIndex = 1
        Me.GridColumn41.Width = 286
        '
        'GridColumn42
        '
        Me.GridColumn42.Caption = "GridColumn37"
        Me.GridColumn42.FieldName = "ApiIcerik"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.OptionsColumn.AllowEdit = False
        '
        'GridColumn43
        '
        Me.GridColumn43.Caption = "!"
        Me.GridColumn43.ColumnEdit = Me.cmdApiTasarim
        Me.GridColumn43.Name = "GridColumn43"
        Me.GridColumn43.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn43.OptionsFilter.AllowFilter = False
        Me.GridColumn43.Visible = True
        Me.GridColumn43.VisibleIndex = 0
        Me.GridColumn43.Width = 30
        '
        'cmdApiTasarim
        '
        Me.cmdApiTasarim.AutoHeight = False
        Me.cmdApiTasarim.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.layouts_design_icon, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "", Nothing, Nothing, True)})
        Me.cmdApiTasarim.Name = "cmdApiTasarim"
        Me.cmdApiTasarim.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'GridColumn46
        '
        Me.GridColumn46.Caption = "!"
        Me.GridColumn46.ColumnEdit = Me.cmdApiTasarimSil
        Me.GridColumn46.Name = "GridColumn46"
        Me.GridColumn46.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn46.OptionsFilter.AllowFilter = False
        Me.GridColumn46.Visible = True
        Me.GridColumn46.VisibleIndex = 2
        Me.GridColumn46.Width = 32
        '
        'cmdApiTasarimSil
        '
        Me.cmdApiTasarimSil.AutoHeight = False
        Me.cmdApiTasarimSil.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.DeleteRed24, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject4, "", Nothing, Nothing, True)})
        Me.cmdApiTasarimSil.Name = "cmdApiTasarimSil"
        Me.cmdApiTasarimSil.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'FormTasarimListesi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(391, 645)
        Me.Controls.Add(Me.GroupControl12)
        Me.Controls.Add(Me.GroupControl11)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormTasarimListesi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "İmza ve Tasarım Listeniz :"
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.grdApiImza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdApiImzaList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdApiImza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdApiImzaSil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        CType(Me.grdApiTasarimlar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdApiTasarimlarList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdApiTasarim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdApiTasarimSil, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grdApiImza As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdApiImzaList As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdApiImza As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn45 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdApiImzaSil As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grdApiTasarimlar As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdApiTasarimlarList As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn39 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn40 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn43 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdApiTasarim As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents GridColumn46 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdApiTasarimSil As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
End Class
