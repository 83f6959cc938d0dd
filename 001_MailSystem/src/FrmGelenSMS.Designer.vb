<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGelenSMS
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGelenSMS))
        Me.grdGelenMesaj = New DevExpress.XtraGrid.GridControl()
        Me.grdGelenMesajList = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdYazdir = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdYenile = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSmsDefaultBaslik = New DevExpress.XtraEditors.ComboBoxEdit()
        CType(Me.grdGelenMesaj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdGelenMesajList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSmsDefaultBaslik.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdGelenMesaj
        '
        Me.grdGelenMesaj.Location = New System.Drawing.Point(12, 54)
        Me.grdGelenMesaj.MainView = Me.grdGelenMesajList
        Me.grdGelenMesaj.Name = "grdGelenMesaj"
        Me.grdGelenMesaj.Size = New System.Drawing.Size(991, 622)
        Me.grdGelenMesaj.TabIndex = 0
        Me.grdGelenMesaj.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdGelenMesajList})
        '
        'grdGelenMesajList
        '
        Me.grdGelenMesajList.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5})
        Me.grdGelenMesajList.GridControl = Me.grdGelenMesaj
        Me.grdGelenMesajList.Name = "grdGelenMesajList"
        Me.grdGelenMesajList.OptionsFind.AlwaysVisible = True
        Me.grdGelenMesajList.OptionsPrint.PrintPreview = True
        Me.grdGelenMesajList.OptionsView.ShowFooter = True
        Me.grdGelenMesajList.OptionsView.ShowPreview = True
        Me.grdGelenMesajList.PreviewFieldName = "Mesaj"
        Me.grdGelenMesajList.PreviewLineCount = 2
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "TARİH"
        Me.GridColumn1.FieldName = "Tarih"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "CEP TELEFON"
        Me.GridColumn2.FieldName = "CepTelefon"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count)})
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "MESAJ"
        Me.GridColumn3.FieldName = "Mesaj"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "ADI SOYADI"
        Me.GridColumn4.FieldName = "AdSoyad"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 2
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "FİRMA"
        Me.GridColumn5.FieldName = "Firma"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 3
        '
        'cmdYazdir
        '
        Me.cmdYazdir.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmdYazdir.Appearance.Options.UseFont = True
        Me.cmdYazdir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdYazdir.Image = My.Resources.Resources.search_32
        Me.cmdYazdir.Location = New System.Drawing.Point(187, 3)
        Me.cmdYazdir.Name = "cmdYazdir"
        Me.cmdYazdir.Size = New System.Drawing.Size(112, 45)
        Me.cmdYazdir.TabIndex = 5
        Me.cmdYazdir.Text = "Yazdır/Excel"
        '
        'cmdYenile
        '
        Me.cmdYenile.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmdYenile.Appearance.Options.UseFont = True
        Me.cmdYenile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdYenile.Image = My.Resources.Resources.retweet_32
        Me.cmdYenile.Location = New System.Drawing.Point(12, 3)
        Me.cmdYenile.Name = "cmdYenile"
        Me.cmdYenile.Size = New System.Drawing.Size(137, 45)
        Me.cmdYenile.TabIndex = 4
        Me.cmdYenile.Text = "Yenile"
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(667, 18)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(85, 13)
        Me.LabelControl20.TabIndex = 7
        Me.LabelControl20.Text = "Varsayılan Başlık :"
        '
        'txtSmsDefaultBaslik
        '
        Me.txtSmsDefaultBaslik.Location = New System.Drawing.Point(795, 12)
        Me.txtSmsDefaultBaslik.Name = "txtSmsDefaultBaslik"
        Me.txtSmsDefaultBaslik.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtSmsDefaultBaslik.Properties.DropDownRows = 14
        Me.txtSmsDefaultBaslik.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtSmsDefaultBaslik.Size = New System.Drawing.Size(199, 20)
        Me.txtSmsDefaultBaslik.TabIndex = 6
        '
        'FrmGelenSMS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1015, 688)
        Me.Controls.Add(Me.LabelControl20)
        Me.Controls.Add(Me.txtSmsDefaultBaslik)
        Me.Controls.Add(Me.cmdYazdir)
        Me.Controls.Add(Me.cmdYenile)
        Me.Controls.Add(Me.grdGelenMesaj)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmGelenSMS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gelen Sms Listesi :"
        CType(Me.grdGelenMesaj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdGelenMesajList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSmsDefaultBaslik.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdGelenMesaj As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdGelenMesajList As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdYazdir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdYenile As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSmsDefaultBaslik As DevExpress.XtraEditors.ComboBoxEdit
End Class
