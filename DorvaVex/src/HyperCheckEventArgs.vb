''' <summary>
''' Event data carrying a settable Cancel flag and a read-only flag marking key-press origin.
''' </summary>
Public Class HyperCheckEventArgs
    Inherits System.EventArgs

    Public Cancel As Boolean
    Public ReadOnly CalledByKeyPress As Boolean

    Public Sub New(ByVal Cancel As Boolean, ByVal CalledByKeyPress As Boolean)
        Me.Cancel = Cancel
        Me.CalledByKeyPress = CalledByKeyPress
    End Sub

End Class
