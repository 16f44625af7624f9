' Answers the modal dialogs that the code under test opens: a WinForms timer, ticking inside the
' dialog's own message loop, records each message box's text and closes it with a chosen button.
Public Class Dialogs
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly mAnswer As Func(Of String, DialogResult)
    Private WithEvents mTimer As New Timer With {.Interval = 20}

    Public Sub New(Optional ByVal answer As Func(Of String, DialogResult) = Nothing)
        mAnswer = If(answer, Function(text) DialogResult.OK)
        mTimer.Start()
    End Sub

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs) Handles mTimer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            If f.GetType.Name = "MessageBoxForm" AndAlso f.Visible Then
                Dim text As String = f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
                Messages.Add(text)
                f.DialogResult = mAnswer(text)
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        mTimer.Dispose()
    End Sub
End Class
