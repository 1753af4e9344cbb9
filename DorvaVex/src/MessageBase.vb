''' <summary>
''' Holds one message and related state in shared members for the whole program. Setting Message
''' also sets Exists to True. Only an assignment to Exists sets it back to False. Control is a
''' shared slot for a control reference.
''' </summary>
Public Class MessageBase

    Public Shared Control As System.Windows.Forms.Control
    Public Shared Sub Clear()
    End Sub
    Public Shared Sub Focus()
    End Sub


    Private Shared _Message As String
    Public Shared Property Message() As String
        Get
            Return _Message
        End Get
        Set(ByVal Value As String)
            _Message = Value
            Exists = True
        End Set
    End Property

    Private Shared _Exists As Boolean
    Public Shared Property Exists() As Boolean
        Get
            Return _Exists
        End Get
        Set(ByVal Value As Boolean)
            _Exists = Value

        End Set
    End Property

    Public Shared Sub Show(ByVal Style As MsgBoxStyle)
    End Sub
    Public Shared Sub Show()
    End Sub

End Class
