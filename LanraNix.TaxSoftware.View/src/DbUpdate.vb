' Runs a database update on a background thread through DbUpdateVm, shows its progress, and keeps
' the dialog open until the update ends. Progress events and the completion callback arrive off
' the UI thread and are marshalled back with Invoke, and only the callback's _finished flag lets
' the form close.
Imports LanraNix.TaxSoftware.ViewModel

Public Class DbUpdate
    Public Update As DbUpdateVm
    Private Sub DbUpdate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Update = New DbUpdateVm
        AddHandler Update.ValueChanged, AddressOf ProgressBar_ValueChanged
        Dim asyncUpdate As System.Action = AddressOf Update.Update
        ' The delegate is passed as the async state so the callback can call EndInvoke on it.
        asyncUpdate.BeginInvoke(AddressOf AsyncCallback, asyncUpdate)
    End Sub
    Private Function AsyncCallback(ByVal ar As IAsyncResult) As AsyncCallback
        Dim failure As Exception = Nothing
        Try
            ' EndInvoke rethrows any exception raised inside Update.
            CType(ar.AsyncState, System.Action).EndInvoke(ar)
        Catch ex As Exception
            ' A failed update is reported, and still ends the dialog below.
            failure = ex
        End Try
        
        Dim invoker As New MethodInvoker(Sub()
                                             If failure IsNot Nothing Then MsgBox(failure.Message, MsgBoxStyle.Exclamation, Text)
                                             ' The flag must be set before Close, or FormClosing
                                             ' cancels the close.
                                             _finished = True
                                             Me.Close()
                                         End Sub)
        
        If Me.InvokeRequired Then
            Me.Invoke(invoker)
        Else
            invoker()
        End If
    End Function
    
    Private Sub ProgressBar_ValueChanged(sender As Object, e As DbUpdateVm.ValueEventArgs)
       ' e.Value must lie within the bar's Minimum to Maximum range.
       Dim invoker As New MethodInvoker(Sub() ProgressBar1.Value = e.Value)
        If Me.InvokeRequired Then
            ProgressBar1.Invoke(invoker)
        Else
            invoker()
        End If
    End Sub
    
    Private _finished As Boolean = False
    Private Sub DbUpdate_FormClosing(sender As Object, e As FormClosingEventArgs) _
    Handles MyBase.FormClosing
        ' Any close request, including the user's, is refused until the update has ended.
        If _finished Then
            e.Cancel = False
        Else
            e.Cancel = True
        End If
    End Sub

End Class
