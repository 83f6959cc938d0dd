<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormUYSHataliMailKontrol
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
        Me.cmdHataliMailList = New DevExpress.XtraEditors.SimpleButton()
        Me.grdHataliMailList = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdDuzeltmeIslemi = New DevExpress.XtraEditors.SimpleButton()
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.LbBulunan = New DevExpress.XtraEditors.LabelControl()
        CType(Me.grdHataliMailList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdHataliMailList
        '
        Me.cmdHataliMailList.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmdHataliMailList.Appearance.Options.UseFont = True
        Me.cmdHataliMailList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdHataliMailList.Image = My.Resources.Resources.retweet_32
        Me.cmdHataliMailList.Location = New System.Drawing.Point(13, 12)
        Me.cmdHataliMailList.Name = "cmdHataliMailList"
        Me.cmdHataliMailList.Size = New System.Drawing.Size(175, 45)
        Me.cmdHataliMailList.TabIndex = 5
        Me.cmdHataliMailList.Text = "Hatalı Mailleri Listele"
        '
        'grdHataliMailList
        '
        Me.grdHataliMailList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grdHataliMailList.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdHataliMailList.Location = New System.Drawing.Point(13, 74)
        Me.grdHataliMailList.MainView = Me.GridView3
        Me.grdHataliMailList.Name = "grdHataliMailList"
        Me.grdHataliMailList.Size = New System.Drawing.Size(439, 468)
        Me.grdHataliMailList.TabIndex = 4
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
        'cmdDuzeltmeIslemi
        '
        Me.cmdDuzeltmeIslemi.Image = My.Resources.Resources.check_user_man_24
        Me.cmdDuzeltmeIslemi.Location = New System.Drawing.Point(194, 12)
        Me.cmdDuzeltmeIslemi.Name = "cmdDuzeltmeIslemi"
        Me.cmdDuzeltmeIslemi.Size = New System.Drawing.Size(258, 45)
        Me.cmdDuzeltmeIslemi.TabIndex = 6
        Me.cmdDuzeltmeIslemi.Text = "Hatalı Mailleri Üye Kartları Üzerinde Düzenle"
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Location = New System.Drawing.Point(13, 572)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Size = New System.Drawing.Size(439, 18)
        Me.ProgressBarControl1.TabIndex = 7
        Me.ProgressBarControl1.Visible = False
        '
        'LbBulunan
        '
        Me.LbBulunan.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LbBulunan.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LbBulunan.Location = New System.Drawing.Point(13, 548)
        Me.LbBulunan.Name = "LbBulunan"
        Me.LbBulunan.Size = New System.Drawing.Size(134, 16)
        Me.LbBulunan.TabIndex = 8
        Me.LbBulunan.Text = "Bulunan Mail Sayısı : "
        Me.LbBulunan.Visible = False
        '
        'FormUYSHataliMailKontrol
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(464, 595)
        Me.Controls.Add(Me.LbBulunan)
        Me.Controls.Add(Me.ProgressBarControl1)
        Me.Controls.Add(Me.cmdDuzeltmeIslemi)
        Me.Controls.Add(Me.cmdHataliMailList)
        Me.Controls.Add(Me.grdHataliMailList)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormUYSHataliMailKontrol"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "UYS Hatalı Mail Kontrol :"
        CType(Me.grdHataliMailList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdHataliMailList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdHataliMailList As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdDuzeltmeIslemi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents LbBulunan As DevExpress.XtraEditors.LabelControl
End Class
