''' <summary>
''' Mail verification (main menu "DOĞRULA"): pasted addresses are checked with GLCODE.FcMailDogrula
''' and listed as valid or invalid.
''' </summary>
Public Class FrmMailDogrulama
    Inherits Form

    Friend WithEvents txtMailList As New TextBox With {.Multiline = True, .ScrollBars = ScrollBars.Vertical, .Dock = DockStyle.Fill}
    Friend WithEvents cmdDogrula As New Button With {.Text = "DOĞRULA", .Dock = DockStyle.Bottom, .Height = 30}
    Friend lstGecerli As New ListBox With {.Dock = DockStyle.Fill}
    Friend lstGecersiz As New ListBox With {.Dock = DockStyle.Fill}
    Friend lblGecerli As New Label With {.Dock = DockStyle.Top, .Text = "Geçerli"}
    Friend lblGecersiz As New Label With {.Dock = DockStyle.Top, .Text = "Geçersiz"}

    Public Sub New()
        Text = "Mail Doğrulama"
        Size = New Size(720, 480)
        StartPosition = FormStartPosition.CenterScreen
        ' Three equal percentage columns hold, from left to right, the input panel, the valid list
        ' and the invalid list.
        Dim Tablo As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 3, .RowCount = 1}
        For i As Integer = 0 To 2
            Tablo.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 33.3F))
        Next
        Dim Giris As New Panel With {.Dock = DockStyle.Fill}
        ' The Fill control is added before the edge-docked control, so the edge control is laid
        ' out first and the Fill control takes the remaining space; both list panels use the same
        ' order.
        Giris.Controls.AddRange(New Control() {txtMailList, cmdDogrula})
        Dim Gecerli As New Panel With {.Dock = DockStyle.Fill}
        Gecerli.Controls.AddRange(New Control() {lstGecerli, lblGecerli})
        Dim Gecersiz As New Panel With {.Dock = DockStyle.Fill}
        Gecersiz.Controls.AddRange(New Control() {lstGecersiz, lblGecersiz})
        Tablo.Controls.Add(Giris, 0, 0)
        Tablo.Controls.Add(Gecerli, 1, 0)
        Tablo.Controls.Add(Gecersiz, 2, 0)
        Controls.Add(Tablo)
    End Sub

    Private Sub cmdDogrula_Click(sender As Object, e As EventArgs) Handles cmdDogrula.Click
        ' Both lists are cleared so that repeated clicks replace the earlier results instead of
        ' adding to them.
        lstGecerli.Items.Clear()
        lstGecersiz.Items.Clear()
        For Each Mail As String In txtMailList.Text.Split(New Char() {" "c, ","c, ";"c, ControlChars.Tab, ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
            If GLCODE.FcMailDogrula(Mail) Then lstGecerli.Items.Add(Mail) Else lstGecersiz.Items.Add(Mail)
        Next
        ' The counts include repeated addresses, because each entry is added separately.
        lblGecerli.Text = "Geçerli : " & lstGecerli.Items.Count
        lblGecersiz.Text = "Geçersiz : " & lstGecersiz.Items.Count
    End Sub
End Class
