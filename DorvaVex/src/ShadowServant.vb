' Holds the validation settings for one input control, which ShadowServants stores and consults
' both on key presses and in its check over all controls. Each constructor overload fills
' MasterControl and then, in order, Length, InputType, the HyperCheckEvent callback and the
' HyperCheckedLeave callback. Every field an overload is not given stays at its default.
' EnterCheck, AllowEmpty and the other switches are public fields set after construction.
Option Explicit On
Imports Microsoft
Public Class ShadowServant

    '引き継ぎされないプロパティ定義
    Public EnterCheck As Boolean
    Public EnterAuto As Boolean
    ''' <summary>
    ''' The collection finds a servant by this control's Name, attaches its KeyDown and Enter
    ''' handlers to it and validates its Text.
    ''' </summary>
    Public WithEvents MasterControl As Control

    '引き継がれたプロパティ定義
    Public InputType As InputType
    ''' <summary>
    ''' When False, empty Text is rejected both on an Enter press and in ShadowServants.IsValid.
    ''' </summary>
    Public AllowEmpty As Boolean
    ''' <summary>
    ''' Maximum size in code page 932 (Shift-JIS) bytes. A constructor that is not given a length
    ''' leaves 0 here, so any non-empty text fails; ShadowServants.Add(Control) sets
    ''' Integer.MaxValue instead.
    ''' </summary>
    Public Length As Integer
    Public LengthType As LengthType
    Public AllowComma As Boolean
    Public AllowDot As Boolean
    Public AllowSlash As Boolean
    Public AllowSpace As Boolean
    Public CheckPattern As String
    Public MinDate As Date
    Public DateFormat As DateFormatType
    Public DateAllZeroOk As Boolean
    Public IsProcessingKeyPress As Boolean
    Public HyperCheckedLeave As HyperCheckedLeaveEventHandler
    ''' <summary>
    ''' Caller's extra check, invoked with MasterControl as sender; setting Cancel on its args stops
    ''' validation at this control.
    ''' </summary>
    Public HyperCheckEvent As HyperCheckEventHandler

    'コンストラクタ
    Public Sub New(ByVal MasterControl As Control)
        Me.MasterControl = MasterControl
        CheckPattern = CheckPattern
    End Sub
    Public Sub New(ByVal MasterControl As Control, ByVal Length As Integer)
        Me.MasterControl = MasterControl
        Me.Length = Length
        CheckPattern = CheckPattern
    End Sub
    Public Sub New(ByVal MasterControl As Control, ByVal Length As Integer, ByVal InputType As InputType)
        Me.MasterControl = MasterControl
        Me.Length = Length
        CheckPattern = CheckPattern
        Me.InputType = InputType
    End Sub
    Public Sub New(ByVal MasterControl As Control, ByVal Length As Integer, ByVal InputType As InputType, ByVal CheckEvent As HyperCheckEventHandler)
        Me.MasterControl = MasterControl
        Me.Length = Length
        CheckPattern = CheckPattern
        Me.InputType = InputType
        Me.HyperCheckEvent = CheckEvent
    End Sub
    Public Sub New(ByVal MasterControl As Control, ByVal Length As Integer, ByVal InputType As InputType, ByVal CheckEvent As HyperCheckEventHandler, ByVal CheckedLeaveEvent As HyperCheckedLeaveEventHandler)
        Me.MasterControl = MasterControl
        Me.Length = Length
        CheckPattern = CheckPattern
        Me.InputType = InputType
        Me.HyperCheckEvent = CheckEvent
        Me.HyperCheckedLeave = CheckedLeaveEvent
    End Sub
    Public Sub New(ByVal MasterControl As Control, ByVal Length As Integer, ByVal InputType As InputType, ByVal CheckEvent As HyperCheckEventHandler, ByVal CheckedLeaveEvent As HyperCheckedLeaveEventHandler, ByVal MasterControlContainer As Control)
        Me.MasterControl = MasterControl
        Me.Length = Length
        CheckPattern = CheckPattern
        Me.InputType = InputType
        Me.HyperCheckEvent = CheckEvent
        Me.HyperCheckedLeave = CheckedLeaveEvent
    End Sub

    '内容チェック
    Public Overridable Function IsValid() As Boolean

    End Function
    Public Function CheckDay(ByVal Value As String) As Boolean

    End Function
    Public Overridable Function CheckSize(ByVal Value As String) As Boolean

    End Function
    Public Function DateFormatCheck(ByVal Value As String) As Boolean

    End Function
    '共通エラーハンドリング
    Public Overridable Sub FoundError()

    End Sub
    '評価されないプロパティ

    Public Property NeedSlash() As Boolean
        Get

        End Get
        Set(ByVal value As Boolean)

        End Set
    End Property
    Public Property ReadOnlyText() As Boolean
        Get

        End Get
        Set(ByVal value As Boolean)

        End Set
    End Property
End Class
