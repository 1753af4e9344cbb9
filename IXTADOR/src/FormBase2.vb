' Base form that supplies a row of function-key buttons and turns either a button click or an
' F-key release into one of the F1Process to F12Process events, which derived forms subscribe to.
' Key releases go through FormBase2_KeyUp, which checks IgnoreKey and then the matching button's
' Visible and Enabled state, so a key can only fire what its button could. Clicks raise the event
' directly. Designer-facing properties pass text and font straight through to the buttons and
' toggle the whole button panel. Load blanks the key labels and hides the F10 and F11 buttons, so
' those keys stay inert until a derived form shows them again.
Imports System.ComponentModel 'プロパティカテゴリーを作るため。
Public Class FormBase2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each function key has its own delegate type and event, all with the same sender and
    ''' EventArgs shape; the sender is the button whether the event comes from a click or a key.
    ''' </summary>
    Public Delegate Sub F1ProcessEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event F1Process As F1ProcessEventHandler
    Public Delegate Sub F2ProcessEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event F2Process As F2ProcessEventHandler
    Public Delegate Sub F3ProcessEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event F3Process As F3ProcessEventHandler
    Public Delegate Sub F4ProcessEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event F4Process As F4ProcessEventHandler
    Public Delegate Sub F5ProcessEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event F5Process As F5ProcessEventHandler
    Public Delegate Sub F6ProcessEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event F6Process As F6ProcessEventHandler
    Public Delegate Sub F7ProcessEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event F7Process As F7ProcessEventHandler
    Public Delegate Sub F8ProcessEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event F8Process As F8ProcessEventHandler
    Public Delegate Sub F9ProcessEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event F9Process As F9ProcessEventHandler
    Public Delegate Sub F10ProcessEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event F10Process As F10ProcessEventHandler
    Public Delegate Sub F11ProcessEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event F11Process As F11ProcessEventHandler
    Public Delegate Sub F12ProcessEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event F12Process As F12ProcessEventHandler

    Private _Text As String

    Private Sub FormBase2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '========================================
        ' F1〜F12の名称付け
        '========================================
        lblF01.Text = ""
        lblF10.Text = ""
        lblF11.Text = ""
        lblF12.Text = ""

        ' F10 and F11 start hidden on both label and button, and because KeyUp checks
        ' btn10.Visible and btn11.Visible, this also silences those keys until a derived form sets
        ' Visible back to True.
        lblF10.Visible = False
        lblF11.Visible = False
        btn10.Visible = False
        btn11.Visible = False

    End Sub

    Private Sub FormBase2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        'ファンクションキーのボタンが表示・使用可のときだけ、そのボタンのイベントを発生させる
        If IgnoreKey Then Exit Sub
        ' Only F1, F10, F11 and F12 are routed; any other key falls through with no event. For
        ' example, right after Load, pressing F10 finds btn10.Visible False and raises nothing,
        ' while F12 raises F12Process with btn12 as sender and the KeyEventArgs as e.
        Select Case e.KeyCode
            Case Keys.F1 : If btn1.Visible AndAlso btn1.Enabled Then RaiseEvent F1Process(btn1, e)
            Case Keys.F10 : If btn10.Visible AndAlso btn10.Enabled Then RaiseEvent F10Process(btn10, e)
            Case Keys.F11 : If btn11.Visible AndAlso btn11.Enabled Then RaiseEvent F11Process(btn11, e)
            Case Keys.F12 : If btn12.Visible AndAlso btn12.Enabled Then RaiseEvent F12Process(btn12, e)
        End Select
    End Sub

    ''' <summary>
    ''' プログラム側に、キーコードを送らないためのフラグ
    ''' </summary>
    Public Property IgnoreKey() As Boolean
        Get
            Return _IgnoreKey
        End Get
        Set(ByVal Value As Boolean)
            _IgnoreKey = Value
        End Set
    End Property
    ''' <summary>
    ''' While True, KeyUp exits before looking at the key, so neither the form's own KeyUp nor
    ''' ProcessKey raises any F event; button clicks are not affected by this flag.
    ''' </summary>
    Private _IgnoreKey As Boolean

    ''' <summary>
    ''' どの入力モードかを表すプロパティ.
    ''' </summary>
    Public Property Mode() As OperationMode
        Get
            Return _Mode
        End Get
        Set(ByVal value As OperationMode)
            _Mode = value
        End Set
    End Property
    Private _Mode As OperationMode



    ''' <summary>
    ''' The DefaultValue of True matches the field initializer, so the designer only serializes
    ''' False. The setter only stores the flag, and nothing in this class shows or hides a panel
    ''' from it.
    ''' </summary>
    <Category("モードのパネルの表示")> _
    <DefaultValue(True)> _
    Public Property ModeVisibled() As Boolean
        Get
            Return Me._ModeVisibled
        End Get
        Set(ByVal value As Boolean)
            Me._ModeVisibled = value
        End Set
    End Property
    Private _ModeVisibled As Boolean = True

    Private _DoctorVisibled As Boolean = True

    Public Property Program_ID() As String
        Get
            Return Me._Program_ID
        End Get
        Set(ByVal value As String)
            Me._Program_ID = value
        End Set
    End Property
    <Category("プログラムIDの表示")> _
    Private _Program_ID As String

    ''' <summary>
    ''' Lets a derived form push key events it receives itself through the same IgnoreKey,
    ''' visibility and Enabled checks as the form's own KeyUp.
    ''' </summary>
    Protected Sub ProcessKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        FormBase2_KeyUp(sender, e)
    End Sub

    ''' <summary>
    ''' Browsable(False) keeps the button objects out of the property grid while still handing them
    ''' to derived code, which can change Visible or Enabled and thereby gate the key routing.
    ''' </summary>
    <Category("Functionキー")> _
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property F1Button() As System.Windows.Forms.Button
        Get
            Return btn1
        End Get
    End Property
    <Category("Functionキー")> _
    <System.ComponentModel.Browsable(False)> _
     Public ReadOnly Property F10Button() As System.Windows.Forms.Button
        Get
            Return btn10
        End Get
    End Property
    <Category("Functionキー")> _
    <System.ComponentModel.Browsable(False)> _
      Public ReadOnly Property F12Button() As System.Windows.Forms.Button
        Get
            Return btn12
        End Get
    End Property
    <Category("Functionキー")> _
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property F11Button() As System.Windows.Forms.Button
        Get
            Return btn11
        End Get
    End Property
    ''' <summary>
    ''' The text and font properties hold no state of their own; they read and write the button
    ''' directly, so designer edits land on the button itself.
    ''' </summary>
    <Category("Functionキー")> _
    Public Property F11Text() As String
        Get
            Return btn11.Text
        End Get
        Set(ByVal Value As String)
            btn11.Text = Value
        End Set
    End Property
    <Category("Functionキー")> _
    Public Property F1Font() As Font
        Get
            Return btn1.Font
        End Get
        Set(ByVal Value As Font)
            btn1.Font = Value
        End Set
    End Property
    <Category("Functionキー")> _
    Public Property F10Font() As Font
        Get
            Return btn10.Font
        End Get
        Set(ByVal Value As Font)
            btn10.Font = Value
        End Set
    End Property
    <Category("Functionキー")> _
    Public Property F12Font() As Font
        Get
            Return btn12.Font
        End Get
        Set(ByVal Value As Font)
            btn12.Font = Value
        End Set
    End Property

    ''' <summary>
    ''' Click handlers raise the matching event with the clicking button as sender. Unlike KeyUp
    ''' they do not consult IgnoreKey, because WinForms raises no user Click for a hidden or
    ''' disabled button.
    ''' </summary>
    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        RaiseEvent F1Process(sender, e)
    End Sub
    ''' <summary>
    ''' The btn2 to btn9 handlers carry no Handles clause, so they run only if attached with
    ''' AddHandler.
    ''' </summary>
    Private Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent F2Process(sender, e)
    End Sub
    Private Sub btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent F3Process(sender, e)
    End Sub
    Private Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent F4Process(sender, e)
    End Sub
    Private Sub btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent F5Process(sender, e)
    End Sub
    Private Sub btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent F6Process(sender, e)
    End Sub
    Private Sub btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent F7Process(sender, e)
    End Sub
    Private Sub btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent F8Process(sender, e)
    End Sub
    Private Sub btn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent F9Process(sender, e)
    End Sub
    Private Sub btn10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn10.Click
        RaiseEvent F10Process(sender, e)
    End Sub
    Private Sub btn11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn11.Click
        RaiseEvent F11Process(sender, e)
    End Sub
    Private Sub btn12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn12.Click
        RaiseEvent F12Process(sender, e)
    End Sub

    <Category("Functionキー")> _
    Public Property F1Text() As String
        Get
            Return btn1.Text
        End Get
        Set(ByVal Value As String)
            btn1.Text = Value
        End Set
    End Property
    <Category("Functionキー")> _
    Public Property F10Text() As String
        Get
            Return btn10.Text
        End Get
        Set(ByVal Value As String)
            btn10.Text = Value
        End Set
    End Property
    <Category("Functionキー")> _
    Public Property F12Text() As String
        Get
            Return btn12.Text
        End Get
        Set(ByVal Value As String)
            btn12.Text = Value
        End Set
    End Property

    <Category("Functionキー")> _
    <System.ComponentModel.Browsable(False)> _
    Public Property btnPanel1() As Panel
        Get
            ' The getter returns the current btnPanel reference and the setter changes which panel
            ' the field points to. FxBtnAllVisible acts on whichever panel is assigned when it is
            ' set.
            Dim pnl As Panel
            pnl = btnPanel
            Return pnl
        End Get
        Set(ByVal Value As Panel)
            btnPanel = Value
        End Set
    End Property

    <Category("Functionキー")> _
    <DefaultValue(True)> _
    Public Property FxBtnAllVisible() As Boolean
        Get
            Return _FxBtnAllVisible
        End Get
        Set(ByVal Value As Boolean)
            ' The field and the panel are set together, but the getter returns only the field. If
            ' btnPanel.Visible is changed directly or the panel is replaced, the property can
            ' report a value the panel no longer has.
            _FxBtnAllVisible = Value
            btnPanel.Visible = Value
        End Set
    End Property
    Private _FxBtnAllVisible As Boolean = True

    ''' <summary>
    ''' Holds Now.Ticks from the last activation, in 100-nanosecond units. Subtracting it from a
    ''' later Now.Ticks gives the time since the form was activated; for example, a difference of
    ''' 10,000,000 is one second.
    ''' </summary>
    Private ActivatedTime As Long

    Private Sub FormBase2_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        'ActivatedをTimer代わりに利用する。
        ActivatedTime = Now.Ticks
    End Sub
End Class
