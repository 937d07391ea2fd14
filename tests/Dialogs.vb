Imports System.Reflection

''' <summary>
''' Answers, in turn, the modal windows that open on this thread while it lives: types the file
''' name, if one is given, into the focused box and clicks the button with the given text, or
''' closes the window where it has no such button or the answers have run out. Shown keeps each
''' window's message, or its Name where it has none.
''' </summary>
Friend Class Dialogs
    Implements IDisposable

    Public ReadOnly Shown As New List(Of String)
    Private ReadOnly answers As New Queue(Of String())
    Private ReadOnly known As New List(Of Form)
    Private WithEvents timer As New Timer
    Private ReadOnly first As Integer = Application.OpenForms.Count
    Private ReadOnly deadline As Date = Date.Now.AddSeconds(10)

    Public Sub New()
        For Each f As Form In Application.OpenForms
            known.Add(f)
        Next
        timer.Interval = 50
        timer.Start()
    End Sub

    Public Sub Answer(ByVal button As String, Optional ByVal fileName As String = Nothing)
        answers.Enqueue(New String() {button, fileName})
    End Sub

    Private Sub timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer.Tick
        If Application.OpenForms.Count = 0 Then Return
        Dim dialog As Form = Application.OpenForms(Application.OpenForms.Count - 1)
        If known.Contains(dialog) OrElse Not dialog.Visible Then
            ' A window still open past the deadline is closed, so that a test fails, not hangs.
            If Date.Now > deadline AndAlso Application.OpenForms.Count > first Then dialog.Close()
            Return
        End If
        known.Add(dialog)
        Dim message As FieldInfo = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Shown.Add(If(message Is Nothing, dialog.Name, CStr(message.GetValue(dialog))))
        Dim answer() As String = If(answers.Count = 0, New String(1) {}, answers.Dequeue())
        If answer(1) IsNot Nothing Then dialog.ActiveControl.Text = answer(1)
        Dim button As Button = FindButton(dialog, answer(0))
        If button Is Nothing Then
            dialog.Close()
        Else
            ' Clicked from the message loop, so that a window which the click opens gets answered.
            dialog.BeginInvoke(New MethodInvoker(AddressOf button.PerformClick))
        End If
    End Sub

    Private Function FindButton(ByVal parent As Control, ByVal text As String) As Button
        For Each c As Control In parent.Controls
            If TypeOf c Is Button AndAlso c.Text.Replace("&", "") = text Then Return c
            Dim inner As Button = FindButton(c, text)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class
