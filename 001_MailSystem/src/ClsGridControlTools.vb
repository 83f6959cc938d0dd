' Shared helpers for DevExpress grids that work on a row-selection column named "Secim", where a
' cell counts as selected only when its text is "1". Other helpers print, preview and export a
' grid's first view to PDF or Excel through short-lived DevExpress printing objects. The colored
' print path passes its title to a header event handler through the shared RaporBasligi field,
' which must be set before the document is built. Panel and column-chooser helpers only switch
' view options.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Public Class ClsGridControlTools
    ''' <summary>
    ''' Read by RaporBasligiEkle while a colored print is built. Because it is shared, each
    ''' GridRenkliYazdir call overwrites the title left by the previous one.
    ''' </summary>
    Public Shared RaporBasligi As String = String.Empty
    ''' <summary>
    ''' Moves focus one row away and back so the grid leaves and re-enters the same row. On the last
    ''' row, stepping down has no target, so it steps up first. For example, with RowCount 5 and
    ''' focus on 4, focus goes to 3 and then back to 4.
    ''' </summary>
    Public Shared Sub GridiGuncelle(ByVal GelenGrid As GridView)
        If GelenGrid.FocusedRowHandle = GelenGrid.RowCount - 1 Then
            GelenGrid.FocusedRowHandle -= 1
            GelenGrid.FocusedRowHandle += 1
        Else
            GelenGrid.FocusedRowHandle += 1
            GelenGrid.FocusedRowHandle -= 1
        End If
    End Sub
    Public Shared Sub TumunuSec(ByVal GelenGrid As GridView)

        ' Row handles 0 to RowCount - 1 are the rows the view currently shows, so rows hidden by a
        ' filter are left unchanged.
        For i As Integer = 0 To GelenGrid.RowCount - 1
            GelenGrid.SetRowCellValue(i, "Secim", 1)
        Next
    End Sub
    Public Shared Sub TumunuKaldir(ByVal GelenGrid As GridView)
        For i As Integer = 0 To GelenGrid.RowCount - 1
            GelenGrid.SetRowCellValue(i, "Secim", 0)
        Next
    End Sub
    ''' <summary>
    ''' Inverts the selection. Only a cell whose text is exactly "1" becomes 0, and an empty cell or
    ''' any other value becomes 1. For example, the values 1, Nothing and 0 become 0, 1 and 1.
    ''' </summary>
    Public Shared Sub DigerleriniSec(ByVal GelenGrid As GridView)
        For i As Integer = 0 To GelenGrid.RowCount - 1
            If GelenGrid.GetRowCellValue(i, "Secim") IsNot Nothing AndAlso GelenGrid.GetRowCellValue(i, "Secim").ToString() = "1" Then
                GelenGrid.SetRowCellValue(i, "Secim", 0)
            Else
                GelenGrid.SetRowCellValue(i, "Secim", 1)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Counts rows whose "Secim" text is "1" by the same test that DigerleriniSec uses. An empty
    ''' grid returns 0.
    ''' </summary>
    Public Shared Function SeciliAdediGetir(ByVal GelenGrid As GridView) As Integer
        Dim SeciliAdedi As Integer = 0
        For i As Integer = 0 To GelenGrid.RowCount - 1
            If GelenGrid.GetRowCellValue(i, "Secim") IsNot Nothing AndAlso GelenGrid.GetRowCellValue(i, "Secim").ToString() = "1" Then
                SeciliAdedi += 1
            End If
        Next
        Return SeciliAdedi
    End Function
    ''' <summary>
    ''' Builds a print document for the grid and shows it in a modal preview. Setting UsePrintStyles
    ''' to True makes the grid print with its print appearance instead of its on-screen colors.
    ''' </summary>
    Public Shared Sub GridSiyahBeyazYazdir(ByVal GelenGrid As GridControl)
        Dim printingSystem1 = New DevExpress.XtraPrinting.PrintingSystem()

        Dim link1 = New DevExpress.XtraPrinting.PrintableComponentLink()
        Try
            link1.Component = GelenGrid
            Dim vw As GridView = TryCast(GelenGrid.ViewCollection(0), GridView)
            vw.OptionsPrint.UsePrintStyles = True
            link1.CreateDocument(printingSystem1)
            link1.PaperKind = System.Drawing.Printing.PaperKind.A4
            printingSystem1.PageSettings.Landscape = True
            ' Scales the output so the whole report fits one page wide.
            printingSystem1.PreviewFormEx.PrintingSystem.Document.AutoFitToPagesWidth = 1
            printingSystem1.PreviewFormEx.ShowDialog()

        Catch ex As Exception
            ' Any failure in building or previewing is reported as text and is not rethrown.
            MessageBox.Show(ex.ToString())
        Finally
            ' ShowDialog is modal, so disposal runs only after the user closes the preview.
            printingSystem1.Dispose()
            link1.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Works like GridSiyahBeyazYazdir, but keeps the view's on-screen appearance and adds a title
    ''' header.
    ''' </summary>
    Public Shared Sub GridRenkliYazdir(ByVal GelenGrid As GridControl, ByVal _RaporBasligi As String)
        ' The title has to be stored before CreateDocument, because the header handler reads it
        ' while the document is being built.
        RaporBasligi = _RaporBasligi
        Dim printingSystem1 = New DevExpress.XtraPrinting.PrintingSystem()
        Dim link1 = New DevExpress.XtraPrinting.PrintableComponentLink()
        Try
            link1.Component = GelenGrid
            ' The handler is attached before CreateDocument so that the header-area event raised
            ' during creation reaches it.
            AddHandler link1.CreateMarginalHeaderArea, AddressOf RaporBasligiEkle
            Dim vw As GridView = TryCast(GelenGrid.ViewCollection(0), GridView)
            vw.OptionsPrint.UsePrintStyles = False
            link1.CreateDocument(printingSystem1)
            link1.PaperKind = System.Drawing.Printing.PaperKind.A4
            printingSystem1.PageSettings.Landscape = True
            printingSystem1.PreviewFormEx.PrintingSystem.Document.AutoFitToPagesWidth = 1
            printingSystem1.PreviewFormEx.ShowDialog()

        Catch ex As Exception
            MessageBox.Show(ex.ToString())
        Finally
            printingSystem1.Dispose()
            link1.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Draws the stored title in dark blue as a centered header text brick. With AutoWidth set, the
    ''' brick can grow wider than its initial 100-unit rectangle.
    ''' </summary>
    Private Shared Sub RaporBasligiEkle(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.CreateAreaEventArgs)
        Dim gr As DevExpress.XtraPrinting.BrickGraphics = e.Graph

        Dim HeaderInfo As DevExpress.XtraPrinting.PageInfoBrick = gr.DrawPageInfo(DevExpress.XtraPrinting.PageInfo.None, RaporBasligi, Color.DarkBlue, New RectangleF(0, 0, 100, 20), DevExpress.XtraPrinting.BorderSide.None)

        HeaderInfo.LineAlignment = DevExpress.XtraPrinting.BrickAlignment.Center

        HeaderInfo.Alignment = DevExpress.XtraPrinting.BrickAlignment.Center
        HeaderInfo.AutoWidth = True
    End Sub
    Public Shared Sub AlanEkleCikar(ByVal GelenGrid As GridView)
        ' ColumnsCustomization opens the column chooser and creates CustomizationForm, so the
        ' lines that follow depend on this call coming first.
        GelenGrid.ColumnsCustomization()
        GelenGrid.CustomizationForm.Text = "Alan Ekle/Çıkarma Formu"
        GelenGrid.CustomizationForm.Height = 700
        GelenGrid.CustomizationForm.Top = 40
    End Sub
    Public Shared Sub GruplandirmaPaneli(ByVal GelenGrid As GridView, ByVal Acikmi As Boolean)
        GelenGrid.OptionsView.ShowGroupPanel = Acikmi
    End Sub
    Public Shared Sub FiltrelemePaneli(ByVal GelenGrid As GridView, ByVal Acikmi As Boolean)
        GelenGrid.OptionsView.ShowAutoFilterRow = Acikmi
    End Sub
    ''' <summary>
    ''' Switches off detail printing before exporting, so the file holds only the rows of this view.
    ''' Nothing is written if the user cancels the dialog.
    ''' </summary>
    Public Shared Sub ExcelEAktar(ByVal GelenGrid As GridView)
        GelenGrid.OptionsPrint.ExpandAllDetails = False
        GelenGrid.OptionsPrint.PrintDetails = False

        Dim kaydetDialog As New SaveFileDialog()
        kaydetDialog.DefaultExt = ".xls"
        kaydetDialog.OverwritePrompt = True
        kaydetDialog.Title = "Dosya Kaydet"
        If kaydetDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim fileName As String = kaydetDialog.FileName

            GelenGrid.ExportToXls(fileName)
        End If
    End Sub
    ''' <summary>
    ''' Same as ExcelEAktar, but expands and includes detail rows in the exported file.
    ''' </summary>
    Public Shared Sub ExcelEAktarTree(ByVal GelenGrid As GridView)
        GelenGrid.OptionsPrint.ExpandAllDetails = True
        GelenGrid.OptionsPrint.PrintDetails = True

        Dim kaydetDialog As New SaveFileDialog()
        kaydetDialog.DefaultExt = ".xls"
        kaydetDialog.OverwritePrompt = True
        kaydetDialog.Title = "Dosya Kaydet"
        If kaydetDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim fileName As String = kaydetDialog.FileName

            GelenGrid.ExportToXls(fileName)
        End If
    End Sub
    ''' <summary>
    ''' Builds the document before asking for a file name. If the user cancels, the built document
    ''' is thrown away, and the Finally block disposes it in either case.
    ''' </summary>
    Public Shared Sub PDFAktar(ByVal GelenGrid As GridControl)

        Dim ps = New DevExpress.XtraPrinting.PrintingSystem()

        Dim link1 = New DevExpress.XtraPrinting.PrintableComponentLink()
        link1.Component = GelenGrid
        Dim vw As GridView = TryCast(GelenGrid.ViewCollection(0), GridView)
        vw.OptionsPrint.UsePrintStyles = False
        vw.OptionsPrint.ExpandAllDetails = False
        vw.OptionsPrint.PrintDetails = False


        link1.CreateDocument(ps)
        link1.PaperKind = System.Drawing.Printing.PaperKind.A4
        ps.PageSettings.Landscape = True
        ps.PreviewFormEx.PrintingSystem.Document.AutoFitToPagesWidth = 1

        Dim kaydetDialog As New SaveFileDialog()
        kaydetDialog.DefaultExt = ".pdf"
        kaydetDialog.OverwritePrompt = True
        kaydetDialog.Title = "Dosya Kaydet"
        Try
            If kaydetDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                Dim fileName As String = kaydetDialog.FileName

                ps.ExportToPdf(fileName)
            End If
        Finally
            ps.Dispose()
            link1.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' PDF export that includes expanded detail rows, otherwise the same as PDFAktar.
    ''' </summary>
    Public Shared Sub PDFAktarTree(ByVal GelenGrid As GridControl)


        Dim ps = New DevExpress.XtraPrinting.PrintingSystem()


        Dim link1 = New DevExpress.XtraPrinting.PrintableComponentLink()
        link1.Component = GelenGrid
        Dim vw As GridView = TryCast(GelenGrid.ViewCollection(0), GridView)
        vw.OptionsPrint.UsePrintStyles = False
        vw.OptionsPrint.ExpandAllDetails = True
        vw.OptionsPrint.PrintDetails = True


        link1.CreateDocument(ps)
        link1.PaperKind = System.Drawing.Printing.PaperKind.A4
        ps.PageSettings.Landscape = True
        ps.PreviewFormEx.PrintingSystem.Document.AutoFitToPagesWidth = 1

        Dim kaydetDialog As New SaveFileDialog()
        kaydetDialog.DefaultExt = ".pdf"
        kaydetDialog.OverwritePrompt = True
        kaydetDialog.Title = "Dosya Kaydet"
        Try
            If kaydetDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                Dim fileName As String = kaydetDialog.FileName

                ps.ExportToPdf(fileName)
            End If
        Finally
            ps.Dispose()
            link1.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Gives the same count as SeciliAdediGetir for the given view.
    ''' </summary>
    Public Shared Function griddeSeciliOlanlariSay(ByVal KaynakView As DevExpress.XtraGrid.Views.Grid.GridView) As Integer
        Dim kayitSayisi As Integer = 0
        For i As Integer = 0 To KaynakView.RowCount - 1
            If KaynakView.GetRowCellValue(i, "Secim") IsNot Nothing AndAlso KaynakView.GetRowCellValue(i, "Secim").ToString = "1" Then
                kayitSayisi += 1
            End If
        Next
        Return kayitSayisi
    End Function
End Class
