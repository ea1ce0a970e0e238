Imports System.Reflection

''' <summary>
''' Answers the modal dialogs (message boxes and the program's own dialogs) that the code under
''' test opens, in order, and records their texts. Create it on the test's thread before the code
''' that shows the dialogs: its timer ticks inside their modal loops.
''' </summary>
Public Class Dialogs
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Private ReadOnly _answers As Queue(Of Action(Of Form))
    Private ReadOnly _seen As New HashSet(Of Form)
    Private WithEvents _timer As New Timer With {.Interval = 50}

    ''' <summary>Each answer is a DialogResult to close with, or an Action(Of Form) that works the dialog.</summary>
    Public Sub New(ParamArray answers() As Object)
        _answers = New Queue(Of Action(Of Form))(answers.Select(Function(a) If(TypeOf a Is DialogResult,
            Sub(f As Form) f.DialogResult = CType(a, DialogResult), CType(a, Action(Of Form)))))
        _timer.Start()
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs) Handles _timer.Tick
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal OrElse Not f.Visible OrElse _seen.Contains(f) Then Continue For
            _seen.Add(f)
            Texts.Add(f.Text & ": " & TextOf(f))
            If _answers.Count > 0 Then _answers.Dequeue()(f) Else f.DialogResult = DialogResult.Cancel
        Next
    End Sub

    ''' <summary>The message of a Mono message box (drawn, not a control), or the labels of a form.</summary>
    Private Shared Function TextOf(ByVal f As Form) As String
        Dim field = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If field IsNot Nothing Then Return CStr(field.GetValue(f))
        Return String.Join(" ", AllControls(f).OfType(Of Label)().Select(Function(l) l.Text))
    End Function

    Public Shared Iterator Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        For Each c As Control In parent.Controls
            Yield c
            For Each child In AllControls(c)
                Yield child
            Next
        Next
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Dispose()
    End Sub
End Class
