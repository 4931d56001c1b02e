''' <summary>
''' Answers the modal dialogs (MessageBox, ShowDialog) that the code under test opens. Create it on the
''' test's thread before the call: its WinForms timer ticks inside the dialog's modal loop, takes the
''' topmost modal form, records "caption: text" in Seen and answers it with the next answer given:
''' a DialogResult closes it, an Action(Of Form) does with it what a user would (set controls, click).
''' With no answers left, the dialog is closed with Cancel.
''' </summary>
Public Class DialogAnswerer
    Implements IDisposable

    Public ReadOnly Seen As New List(Of String)
    Private ReadOnly answers As New Queue(Of Object)
    Private ReadOnly handled As New HashSet(Of Form)
    Private WithEvents tmr As New Timer With {.Interval = 50}

    Public Sub New(ParamArray answers() As Object)
        For Each a In answers
            Me.answers.Enqueue(a)
        Next
        tmr.Start()
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs) Handles tmr.Tick
        Dim f = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal AndAlso x.Visible AndAlso Not handled.Contains(x))
        If f Is Nothing Then Return
        handled.Add(f)
        ' Under Mono a MessageBox is a Form that keeps its message in msgbox_text.
        Dim fld = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        Seen.Add(f.Text & ": " & If(fld Is Nothing, "", CStr(fld.GetValue(f))))
        Dim a = If(answers.Count > 0, answers.Dequeue(), DialogResult.Cancel)
        If TypeOf a Is DialogResult Then
            f.DialogResult = CType(a, DialogResult)
        Else
            CType(a, Action(Of Form))(f)
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        tmr.Dispose()
    End Sub
End Class
