''' <summary>
''' Answers the modal dialogs (message boxes, the licence screen) that a job opens while a test
''' runs it on this thread: each one is closed with the given answer, and a message box's text kept.
''' </summary>
Public NotInheritable Class Dialogs
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Private ReadOnly Answer As DialogResult
    Private ReadOnly Handle As Func(Of Form, Boolean)
    Private WithEvents Tick As New Timer With {.Interval = 30}

    ''' <param name="Handle">answers a dialog of the test's own; True when it did</param>
    Public Sub New(Optional ByVal Answer As DialogResult = DialogResult.OK, Optional ByVal Handle As Func(Of Form, Boolean) = Nothing)
        Me.Answer = Answer
        Me.Handle = Handle
        Tick.Start()
    End Sub

    Private Sub Tick_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Tick.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal OrElse (Handle IsNot Nothing AndAlso Handle(f)) Then Continue For
            Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If text IsNot Nothing Then Texts.Add(CStr(text.GetValue(f)))
            f.DialogResult = If(text IsNot Nothing, Answer, DialogResult.Cancel)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Tick.Dispose()
    End Sub
End Class
