''' <summary>
''' Small launcher menu that sits near the top-right of the primary screen and opens other forms
''' from its buttons. Some forms are shown through their shared default instance, others as a new
''' instance on each click, and one is modal.
''' </summary>
Public Class FrmAnaMenu
    Private Sub cmdCikis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCikis.Click
        ' Errors are ignored so that a failure while closing the login form still lets
        ' Application.Exit run.
        On Error Resume Next
        FrmGirisKart.Close()
        Application.Exit()
    End Sub
    Private Sub cmdTopluMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTopluMail.Click
        ' The default instance is reused, so repeated clicks show the same window.
        FrmMailGonder.Show()

    End Sub

    Private Sub cmdTopluSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTopluSMS.Click
        ' A new instance is created on every click, so several windows can be open at once.
        Dim FrmSMSGonder As New FrmSMSGonder
        FrmSMSGonder.Show()

    End Sub

    Private Sub cmdAyarlar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAyarlar.Click
        Dim FrmAyarlar As New FrmAyarlar
        FrmAyarlar.Show()
    End Sub

    Private Sub cmdGelenSms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGelenSms.Click
        Dim FrmGelenSMS As New FrmGelenSMS
        FrmGelenSMS.Show()
    End Sub

    Private Sub FrmAnaMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The left edge is placed 80 pixels from the right edge of the working area, so a width of
        ' 1920 gives x = 1840, and the top is 40 pixels down.
        Me.Location = New Point(Screen.PrimaryScreen.WorkingArea.Width - 80, 40)
    End Sub

    Private Sub cmdMinimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMinimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub cmdMailDogrulama_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMailDogrulama.Click
        ' Shown modally, so the menu is blocked until this form closes.
        FrmMailDogrulama.ShowDialog()

    End Sub
End Class
