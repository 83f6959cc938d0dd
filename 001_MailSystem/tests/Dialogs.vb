Imports System.Reflection

' Answers the message and input boxes the program opens while a test runs (under Mono each is a
' form in Application.OpenForms): records each text and presses the queued button (OK when none is
' queued); for an InputBox a queued answer other than "Cancel" is typed in and OK pressed. Each
' Step acts, as a user would, on the next modal form of its type that opens (posted, so that the
' boxes it opens get answered too).
Public Class Dialogs
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Private ReadOnly Answers As New Queue(Of String)
    Private ReadOnly Steps As New Queue(Of KeyValuePair(Of Type, Action(Of Form)))
    Private WithEvents Tmr As New Timer With {.Interval = 30}

    Public Sub New(ParamArray answers As String())
        For Each answer In answers
            Me.Answers.Enqueue(answer)
        Next
        Tmr.Start()
    End Sub

    Public Sub [Step](Of T As Form)(act As Action(Of T))
        Steps.Enqueue(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) act(CType(f, T))))
    End Sub

    Private Sub Tmr_Tick(sender As Object, e As EventArgs) Handles Tmr.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If Steps.Count > 0 AndAlso f.Modal AndAlso Steps.Peek().Key.IsInstanceOfType(f) Then
                Dim act = Steps.Dequeue().Value, form = f
                f.BeginInvoke(New MethodInvoker(Sub() act(form)))
                Continue For
            End If
            Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Dim input = f.Controls.OfType(Of TextBox)().FirstOrDefault()
            If text Is Nothing AndAlso (f.GetType() IsNot GetType(Form) OrElse input Is Nothing) Then Continue For
            Dim answer = If(Answers.Count > 0, Answers.Dequeue(), "OK")
            If text IsNot Nothing Then
                Texts.Add(CStr(text.GetValue(f)))
            Else
                Texts.Add(f.Controls.OfType(Of Label)().First().Text)
                If answer <> "Cancel" Then input.Text = answer : answer = "OK"
            End If
            f.Controls.OfType(Of Button)().First(Function(b) b.Text = answer).PerformClick()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Tmr.Dispose()
    End Sub
End Class
