' Answers the modal dialogs that the code under test opens: a WinForms timer, ticking inside the
' dialog's own message loop, records each message box's text and closes it with a chosen button;
' any other dialog (InputBox, OpenFileDialog) is handed to the given action.
Public Class Dialogs
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly mAnswer As Func(Of String, DialogResult)
    Private ReadOnly mOther As Action(Of Form)
    Private ReadOnly mHandled As New HashSet(Of Form)
    Private WithEvents mTimer As New Timer With {.Interval = 20}

    Public Sub New(Optional ByVal answer As Func(Of String, DialogResult) = Nothing, Optional ByVal other As Action(Of Form) = Nothing)
        mAnswer = If(answer, Function(text) DialogResult.OK)
        mOther = other
        mTimer.Start()
    End Sub

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs) Handles mTimer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            If Not f.Visible OrElse TypeOf f Is SylaVia.Form1 Then Continue For
            If f.GetType.Name = "MessageBoxForm" Then
                ' Answered on every tick until it closes: ShowDialog clears an answer given early.
                Dim text As String = f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
                If mHandled.Add(f) Then Messages.Add(text)
                f.DialogResult = mAnswer(text)
            ElseIf mOther IsNot Nothing Then
                f.BeginInvoke(mOther, f)
            Else
                Messages.Add(f.GetType.Name & ": " & f.Text)
                f.Close()
            End If
        Next
    End Sub

    ' Types the answer into an InputBox and presses OK.
    Public Shared Function Typing(ByVal text As String) As Action(Of Form)
        Return Sub(f)
                   f.Controls.OfType(Of TextBox).Single.Text = text
                   f.AcceptButton.PerformClick()
               End Sub
    End Function

    ' Picks the file in an OpenFileDialog, or cancels it when fileName is Nothing.
    Public Shared Function Choosing(ByVal dialog As FileDialog, ByVal fileName As String) As Action(Of Form)
        Return Sub(f)
                   Dim field = Function(name As String) GetType(FileDialog).GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dialog)
                   If fileName Is Nothing Then
                       CType(field("cancelButton"), Button).PerformClick()
                   Else
                       CType(field("fileNameComboBox"), ComboBox).Text = fileName
                       CType(field("openSaveButton"), Button).PerformClick()
                   End If
               End Sub
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        mTimer.Dispose()
    End Sub
End Class
