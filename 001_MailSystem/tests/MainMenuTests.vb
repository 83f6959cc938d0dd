Public Class MainMenuTests
    <Fact>
    Public Sub EachButtonOpensItsWindowMinimizesAndExits()
        Dim dogrulama As FrmMailDogrulama = Nothing
        Using d As New Dialogs()
            ' The verification window is modal: noted and closed as a user would.
            d.Step(Of FrmMailDogrulama)(Sub(f)
                                            dogrulama = f
                                            f.Close()
                                        End Sub)
            ' Windows other tests left open are closed first: each one counted below is this test's.
            For Each f In Application.OpenForms.Cast(Of Form)().ToArray()
                f.Close()
            Next
            Login()
            Dim menu = Application.OpenForms.OfType(Of FrmAnaMenu)().Last()
            For Each button In {"cmdTopluMail", "cmdTopluSMS", "cmdTopluSMS", "cmdAyarlar", "cmdGelenSms", "cmdMailDogrulama", "cmdMinimize"}
                Ctl(Of Button)(menu, button).PerformClick()
            Next
            Dim open = Application.OpenForms.Cast(Of Form)().ToList()
            Assert.Single(open.OfType(Of FrmMailGonder)())
            Assert.Equal(2, open.OfType(Of FrmSMSGonder)().Count())
            Assert.Single(open.OfType(Of FrmAyarlar)())
            Assert.Single(open.OfType(Of FrmGelenSMS)())
            Assert.NotNull(dogrulama)
            ' Xvfb runs no window manager to iconify the window, so the state asked for is read where
            ' Mono's Form keeps it.
            Assert.Equal(FormWindowState.Minimized, GetType(Form).GetField("window_state", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(menu))
            ' Exit ends the program: every window closed (its quit message taken off the queue).
            Ctl(Of Button)(menu, "cmdCikis").PerformClick()
            Application.DoEvents()
            Assert.Empty(Application.OpenForms)
        End Using
    End Sub
End Class
