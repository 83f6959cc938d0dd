' Holds the designer-side half of a DevExpress XtraForm: the constructor builds the controls,
' Dispose releases the component container, and the fields hold the grids, grid columns, in-cell
' button editors, buttons, check box and radio group. Two form-wide DataTables are also created
' here. Field initializers run before the constructor body, so both tables exist before
' InitializeComponent fills the control fields.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmSMSGonder
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' InitializeComponent must run first so every WithEvents field holds a live control before any
    ''' other code or handler touches it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call; components stays Nothing when no
        ' container-owned component was added, so the check avoids a null dereference.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths so the form's own window resources are always released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to whichever control instance is assigned, and Friend
    ''' exposes the controls to other code in the assembly.
    ''' </summary>
    Friend WithEvents GONDERIMTARIH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SMSDURUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BASLIK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents KREDI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GONADET As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BASARILI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BASARISIZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ZAMANASIM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BEKLEYEN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DİGER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents IADE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdSmsDurumKontrol As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ChkIleriTarih As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Repository button editors are in-cell grid editors, and their button clicks arrive as events
    ''' on these fields.
    ''' </summary>
    Friend WithEvents cmdIleriTarihMesajIptal As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents cmdGonderimMaster As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdMesajDetay As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdSmsDetayDurum As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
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
    Friend WithEvents cmdGonderimDetay As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LcDil As DevExpress.XtraEditors.RadioGroup

    ''' <summary>
    ''' Both tables start empty and live as long as the form.
    ''' </summary>
    Dim DtSmsGrup As New DataTable
    Dim dtApiImza As New DataTable
End Class
