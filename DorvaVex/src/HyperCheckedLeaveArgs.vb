''' <summary>
''' Event data with one flag, AllowNext, that a handler may set.
''' </summary>
Public Class HyperCheckedLeaveArgs
    Inherits System.EventArgs

    Public AllowNext As Boolean

End Class
