' Provides a base form with a bar of twelve function-key buttons and header labels for the mode,
' doctor, operator, program ID and server date and time. Derived forms subscribe to F1Process
' through F12Process, and each event fires either from a click on its button or from releasing the
' matching key while that button is visible and enabled and IgnoreKey is False. The load handler
' starts the common system and fills the header from the database and login state, except in the
' domain named "DefaultDomain". The properties forward text, font and visibility to the
' designer-created controls, so they only work once InitializeComponent has run.
Imports System.ComponentModel
Imports DorvaVex

Public Class FormBase

    ''' <summary>
    ''' Starts as False, so function keys are dispatched until a derived form sets IgnoreKey; it
    ''' only gates the key path, not button clicks.
    ''' </summary>
    Private _IgnoreKey As Boolean
    ''' <summary>
    ''' One event per function key, each raised from two places: the key-up dispatcher with the
    ''' button as sender and a KeyEventArgs, or the button's Click with the click's own EventArgs,
    ''' so handlers should not assume either argument type.
    ''' </summary>
    Public Event F1Process(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event F2Process(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event F3Process(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event F4Process(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event F5Process(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event F6Process(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event F7Process(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event F8Process(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event F9Process(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event F10Process(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event F11Process(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event F12Process(ByVal sender As Object, ByVal e As System.EventArgs)

    Private _Text As String

    '****************************************************************
    '　関数名：   FormBase
    '　機能　：   コンストラクタ
    '　備考　：
    '****************************************************************
    Public Sub New()
        ' InitializeComponent creates btn1 to btn12, the labels and the panels that every property
        ' below reads or writes, so those properties fail if used before this call completes.
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    '****************************************************************
    '　関数名：   FormBase_Load
    '　機能　：   フォームのロード処理
    '　備考　：
    '****************************************************************
    Private Sub FormBase_Load(ByVal sender As System.Object, ByVal e As EventArgs) Handles MyBase.Load

        ' Everything inside this block needs the database connection and login state; when the
        ' current AppDomain's friendly name is "DefaultDomain" it is skipped entirely and only the
        ' mode panel is brought forward.
        If AppDomain.CurrentDomain.FriendlyName <> "DefaultDomain" Then

            '共通システムのスタート
            ThisSystem.start()

            'F1～F12の名称をクリア
            Me.lblF1.Text = ""
            Me.lblF2.Text = ""
            Me.lblF3.Text = ""
            Me.lblF4.Text = ""
            Me.lblF5.Text = ""
            Me.lblF6.Text = ""
            Me.lblF7.Text = ""
            Me.lblF8.Text = ""
            Me.lblF9.Text = ""
            Me.lblF10.Text = ""
            Me.lblF11.Text = ""
            Me.lblF12.Text = ""

            ' The date and time come from the database server through ThisSystem.Connect, not the
            ' local clock, so the header reflects server time and the load fails if the connection
            ' cannot be made; ThisSystem.start must run first.
            Dim sysDate As DateTime = DataBase.GetServerDateTime(ThisSystem.Connect())
            ' "yyyy/MM/dd" gives a four-digit year with two-digit month and day, and "HH:mm" on
            ' the next line is a 24-hour clock, so 2 PM shows as 14 rather than 02.
            Me.lblSysDate.Text = sysDate.ToString("yyyy/MM/dd")
            Me.lblSysTime.Text = sysDate.ToString("HH:mm")

            Me.lblDoctor.Text = HOPE_Doctor.DOCTOR_CODE
            Me.lblDoctorName.Text = HOPE_Doctor.DOCTOR_NAME

            Me.lblOperator.Text = LoginInfo.OperatorCD
            Me.lblOperatorName.Text = LoginInfo.OperatorName

            ' Program_ID's setter already writes lblPGID, so this re-applies the value in case the
            ' label was changed after the property was set.
            Me.lblPGID.Text = Program_ID
        End If

        ' BringToFront moves the mode panel to the top of the z-order so other controls laid over
        ' it do not hide it; its Visible state is decided separately by ModeVisibled and the mode
        ' label's text.
        Me.pnlMode.BringToFront()

    End Sub

    ''' <summary>
    ''' Dispatches on key release rather than key press, so a held key fires once when it comes up;
    ''' each key maps to its matching button, and the button is passed as sender so shared handlers
    ''' can tell which key fired.
    ''' </summary>
    Private Sub FormBase_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        'ファンクションキーのボタンが表示・使用可のときだけ、そのボタンのイベントを発生させる
        If IgnoreKey Then Exit Sub
        Select Case e.KeyCode
            ' KeyEnabled is checked per key, so hiding or disabling one button silences only that
            ' key while the others keep working.
            Case Keys.F1 : If KeyEnabled(btn1) Then RaiseEvent F1Process(btn1, e)
            Case Keys.F2 : If KeyEnabled(btn2) Then RaiseEvent F2Process(btn2, e)
            Case Keys.F3 : If KeyEnabled(btn3) Then RaiseEvent F3Process(btn3, e)
            Case Keys.F4 : If KeyEnabled(btn4) Then RaiseEvent F4Process(btn4, e)
            Case Keys.F5 : If KeyEnabled(btn5) Then RaiseEvent F5Process(btn5, e)
            Case Keys.F6 : If KeyEnabled(btn6) Then RaiseEvent F6Process(btn6, e)
            Case Keys.F7 : If KeyEnabled(btn7) Then RaiseEvent F7Process(btn7, e)
            Case Keys.F8 : If KeyEnabled(btn8) Then RaiseEvent F8Process(btn8, e)
            Case Keys.F9 : If KeyEnabled(btn9) Then RaiseEvent F9Process(btn9, e)
            Case Keys.F10 : If KeyEnabled(btn10) Then RaiseEvent F10Process(btn10, e)
            Case Keys.F11 : If KeyEnabled(btn11) Then RaiseEvent F11Process(btn11, e)
            Case Keys.F12 : If KeyEnabled(btn12) Then RaiseEvent F12Process(btn12, e)
        End Select
    End Sub

    ''' <summary>
    ''' Control.Visible also reports False when a parent container is hidden, so a button inside a
    ''' hidden panel counts as unusable here even if its own Visible flag was never cleared.
    ''' </summary>
    Private Function KeyEnabled(ByVal btn As Windows.Forms.Button) As Boolean
        Return btn.Visible AndAlso btn.Enabled
    End Function

    ''' <summary>
    ''' Derived forms can set this to suppress all function-key dispatch, for example while a dialog
    ''' or lengthy process is running; button clicks still raise their events.
    ''' </summary>
    Public Property IgnoreKey() As Boolean
        Get
            Return _IgnoreKey
        End Get
        Set(ByVal Value As Boolean)
            _IgnoreKey = Value
        End Set
    End Property

    Private _Mode As IXTADOR.OperationMode
    Public Property Mode() As OperationMode
        Get
            Return _Mode
        End Get
        Set(ByVal Value As OperationMode)
            ' The field is stored before the label text is chosen, so Mode always reads back what
            ' was set even for values that have no caption.
            _Mode = Value

            Select Case Value
                Case OperationMode.Add      '作成
                    Me.lblMode.Text = "新規作成"
                Case OperationMode.Modify       '修正
                    Me.lblMode.Text = " 修　正 "
                Case OperationMode.Delete       '削除
                    Me.lblMode.Text = " 削　除 "
                Case OperationMode.Browse       '参照
                    Me.lblMode.Text = "参照作成"
                Case OperationMode.Print        '印刷
                    Me.lblMode.Text = " 印　刷 "
                ' Any unlisted mode blanks the label, and the TextChanged handler below then hides
                ' the mode panel.
                Case Else
                    Me.lblMode.Text = ""
            End Select
        End Set
    End Property

    Private Sub lblMode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMode.TextChanged
        ' Shows the panel only when the mode text is non-blank after trimming and ModeVisibled is
        ' True; for example Mode = Delete with ModeVisibled True makes it visible, while an
        ' unlisted mode gives "" and hides it. This runs only when the text actually changes, so
        ' setting the same mode twice does not re-evaluate it.
        Me.pnlMode.Visible = Trim(lblMode.Text).Length <> 0 And ModeVisibled
    End Sub

    ''' <summary>
    ''' DefaultValue(True) matches the initializer, so the designer only serializes the property
    ''' when a form turns it off.
    ''' </summary>
    Private _ModeVisibled As Boolean = True
    <ComponentModel.DefaultValue(True)> _
    <ComponentModel.Category("モードのパネルの表示")> _
    Public Property ModeVisibled() As Boolean
        Get
            Return _ModeVisibled
        End Get
        Set(ByVal Value As Boolean)
            _ModeVisibled = Value
            ' Sets the panel's visibility directly without checking the mode text, so setting True
            ' shows the panel even when the label is blank until the next mode text change
            ' re-evaluates it.
            pnlMode.Visible = Value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to True with a matching DefaultValue; the setter hides or shows the doctor code and
    ''' name labels together.
    ''' </summary>
    Private _DoctorVisibled As Boolean = True
    <ComponentModel.DefaultValue(True)> _
    <ComponentModel.Category("ドクター名の表示")> _
    Public Property DoctorVisibled() As Boolean
        Get
            Return _DoctorVisibled
        End Get
        Set(ByVal Value As Boolean)
            _DoctorVisibled = Value
            lblDoctor.Visible = Value
            lblDoctorName.Visible = Value
        End Set
    End Property


    <ComponentModel.Category("プログラムIDの表示")> _
    Private _Program_ID As String
    Public Property Program_ID() As String
        Get
            Return _Program_ID
        End Get
        Set(ByVal Value As String)
            _Program_ID = Value
            ' The label is updated immediately, so assigning the property in a derived form's
            ' designer code shows the ID even before the load handler writes it again.
            lblPGID.Text = Value

        End Set
    End Property

    ''' <summary>
    ''' Lets derived forms pass key events from their own controls into the same dispatcher, so the
    ''' IgnoreKey and visible-and-enabled checks apply however the key reached the form.
    ''' </summary>
    Protected Sub ProcessKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        FormBase_KeyUp(sender, e)
    End Sub

    ''' <summary>
    ''' These read-only accessors are hidden from the Properties window but let derived code set
    ''' Visible and Enabled on each button, which is exactly what KeyEnabled checks before raising a
    ''' key event.
    ''' </summary>
    <CategoryAttribute("Functionキー"), _
    BrowsableAttribute(False)> _
    Public ReadOnly Property F1Button() As Windows.Forms.Button
        Get
            Return btn1
        End Get
    End Property

    <CategoryAttribute("Functionキー"), _
    BrowsableAttribute(False)> _
    Public ReadOnly Property F2Button() As Windows.Forms.Button
        Get
            Return btn2
        End Get
    End Property

    <CategoryAttribute("Functionキー"), _
    BrowsableAttribute(False)> _
    Public ReadOnly Property F3Button() As Windows.Forms.Button
        Get
            Return btn3
        End Get
    End Property

    <CategoryAttribute("Functionキー"), _
    BrowsableAttribute(False)> _
    Public ReadOnly Property F4Button() As Windows.Forms.Button
        Get
            Return btn4
        End Get
    End Property

    <CategoryAttribute("Functionキー"), _
    BrowsableAttribute(False)> _
    Public ReadOnly Property F5Button() As Windows.Forms.Button
        Get
            Return btn5
        End Get
    End Property

    <CategoryAttribute("Functionキー"), _
    BrowsableAttribute(False)> _
    Public ReadOnly Property F6Button() As Windows.Forms.Button
        Get
            Return btn6
        End Get
    End Property

    <CategoryAttribute("Functionキー"), _
    BrowsableAttribute(False)> _
    Public ReadOnly Property F7Button() As Windows.Forms.Button
        Get
            Return btn7
        End Get
    End Property

    <CategoryAttribute("Functionキー"), _
    BrowsableAttribute(False)> _
    Public ReadOnly Property F8Button() As Windows.Forms.Button
        Get
            Return btn8
        End Get
    End Property

    <CategoryAttribute("Functionキー"), _
    BrowsableAttribute(False)> _
    Public ReadOnly Property F9Button() As Windows.Forms.Button
        Get
            Return btn9
        End Get
    End Property

    <CategoryAttribute("Functionキー"), _
    BrowsableAttribute(False)> _
    Public ReadOnly Property F10Button() As Windows.Forms.Button
        Get
            Return btn10
        End Get
    End Property

    <CategoryAttribute("Functionキー"), _
    BrowsableAttribute(False)> _
    Public ReadOnly Property F11Button() As Windows.Forms.Button
        Get
            Return btn11
        End Get
    End Property

    <CategoryAttribute("Functionキー"), _
    BrowsableAttribute(False)> _
    Public ReadOnly Property F12Button() As Windows.Forms.Button
        Get
            Return btn12
        End Get
    End Property

    '******** Function key's Font

    <CategoryAttribute("Functionキー")> _
    Public Property F1Font() As Font
        Get
            ' The font properties keep no field of their own; they read and write the button's
            ' Font directly, so a value set here is the same one seen through F1Button.Font.
            Return btn1.Font
        End Get
        Set(ByVal Value As Font)
            btn1.Font = Value
        End Set
    End Property

    <CategoryAttribute("Functionキー")> _
    Public Property F2Font() As Font
        Get
            Return btn2.Font
        End Get
        Set(ByVal Value As Font)
            btn2.Font = Value
        End Set
    End Property

    <CategoryAttribute("Functionキー")> _
    Public Property F3Font() As Font
        Get
            Return btn3.Font
        End Get
        Set(ByVal Value As Font)
            btn3.Font = Value
        End Set
    End Property

    <CategoryAttribute("Functionキー")> _
    Public Property F4Font() As Font
        Get
            Return btn4.Font
        End Get
        Set(ByVal Value As Font)
            btn4.Font = Value
        End Set
    End Property

    <CategoryAttribute("Functionキー")> _
    Public Property F5Font() As Font
        Get
            Return btn5.Font
        End Get
        Set(ByVal Value As Font)
            btn5.Font = Value
        End Set
    End Property

    <CategoryAttribute("Functionキー")> _
    Public Property F6Font() As Font
        Get
            Return btn6.Font
        End Get
        Set(ByVal Value As Font)
            btn6.Font = Value
        End Set
    End Property

    <CategoryAttribute("Functionキー")> _
    Public Property F7Font() As Font
        Get
            Return btn7.Font
        End Get
        Set(ByVal Value As Font)
            btn7.Font = Value
        End Set
    End Property

    <CategoryAttribute("Functionキー")> _
    Public Property F8Font() As Font
        Get
            Return btn8.Font
        End Get
        Set(ByVal Value As Font)
            btn8.Font = Value
        End Set
    End Property

    <CategoryAttribute("Functionキー")> _
    Public Property F9Font() As Font
        Get
            Return btn9.Font
        End Get
        Set(ByVal Value As Font)
            btn9.Font = Value
        End Set
    End Property

    <CategoryAttribute("Functionキー")> _
    Public Property F10Font() As Font
        Get
            Return btn10.Font
        End Get
        Set(ByVal Value As Font)
            btn10.Font = Value
        End Set
    End Property

    <CategoryAttribute("Functionキー")> _
    Public Property F11Font() As Font
        Get
            Return btn11.Font
        End Get
        Set(ByVal Value As Font)
            btn11.Font = Value
        End Set
    End Property

    <CategoryAttribute("Functionキー")> _
    Public Property F12Font() As Font
        Get
            Return btn12.Font
        End Get
        Set(ByVal Value As Font)
            btn12.Font = Value
        End Set
    End Property

    ''' <summary>
    ''' Clicks raise the event with no IgnoreKey or KeyEnabled check, and the button's own sender
    ''' and EventArgs are passed through unchanged.
    ''' </summary>
    Private Sub btn1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn1.Click
        RaiseEvent F1Process(sender, e)
    End Sub

    Private Sub btn2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn2.Click
        RaiseEvent F2Process(sender, e)
    End Sub

    Private Sub btn3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn3.Click
        RaiseEvent F3Process(sender, e)
    End Sub

    Private Sub btn4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn4.Click
        RaiseEvent F4Process(sender, e)
    End Sub

    Private Sub btn5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn5.Click
        RaiseEvent F5Process(sender, e)
    End Sub

    Private Sub btn6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn6.Click
        RaiseEvent F6Process(sender, e)
    End Sub

    Private Sub btn7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn7.Click
        RaiseEvent F7Process(sender, e)
    End Sub

    Private Sub btn8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn8.Click
        RaiseEvent F8Process(sender, e)
    End Sub

    Private Sub btn9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn9.Click
        RaiseEvent F9Process(sender, e)
    End Sub

    Private Sub btn10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn10.Click
        RaiseEvent F10Process(sender, e)
    End Sub

    Private Sub btn11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn11.Click
        RaiseEvent F11Process(sender, e)
    End Sub

    Private Sub btn12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn12.Click
        RaiseEvent F12Process(sender, e)
    End Sub

    '******** Function key's Text

    <CategoryAttribute("Functionキー")> _
    Public Property F1Text() As String
        Get
            ' As with the fonts, the caption lives only on the button, so F1Text and F1Button.Text
            ' are always the same value.
            Return btn1.Text
        End Get
        Set(ByVal value As String)
            btn1.Text = value
        End Set
    End Property

    <CategoryAttribute("Functionキー")> _
    Public Property F2Text() As String
        Get
            Return btn2.Text
        End Get
        Set(ByVal value As String)
            btn2.Text = value
        End Set
    End Property

    <CategoryAttribute("Functionキー")> _
    Public Property F3Text() As String
        Get
            Return btn3.Text
        End Get
        Set(ByVal value As String)
            btn3.Text = value
        End Set
    End Property

    <CategoryAttribute("Functionキー")> _
    Public Property F4Text() As String
        Get
            Return btn4.Text
        End Get
        Set(ByVal value As String)
            btn4.Text = value
        End Set
    End Property

    <CategoryAttribute("Functionキー")> _
    Public Property F5Text() As String
        Get
            Return btn5.Text
        End Get
        Set(ByVal value As String)
            btn5.Text = value

        End Set
    End Property

    <CategoryAttribute("Functionキー")> _
    Public Property F6Text() As String
        Get
            Return btn6.Text
        End Get
        Set(ByVal value As String)
            btn6.Text = value
        End Set
    End Property

    <CategoryAttribute("Functionキー")> _
    Public Property F7Text() As String
        Get
            Return btn7.Text
        End Get
        Set(ByVal value As String)
            btn7.Text = value
        End Set
    End Property

    <CategoryAttribute("Functionキー")> _
    Public Property F8Text() As String
        Get
            Return btn8.Text
        End Get
        Set(ByVal value As String)
            btn8.Text = value

        End Set
    End Property

    <CategoryAttribute("Functionキー")> _
    Public Property F9Text() As String
        Get
            Return btn9.Text
        End Get
        Set(ByVal value As String)
            btn9.Text = value

        End Set
    End Property

    <CategoryAttribute("Functionキー")> _
    Public Property F10Text() As String
        Get
            Return btn10.Text
        End Get
        Set(ByVal value As String)
            btn10.Text = value

        End Set
    End Property

    <CategoryAttribute("Functionキー")> _
    Public Property F11Text() As String
        Get
            Return btn11.Text
        End Get
        Set(ByVal value As String)
            btn11.Text = value

        End Set
    End Property

    <CategoryAttribute("Functionキー")> _
    Public Property F12Text() As String
        Get
            Return btn12.Text
        End Get
        Set(ByVal value As String)
            btn12.Text = value

        End Set
    End Property

    ''' <summary>
    ''' Exposes the function-key panel to derived code while keeping it out of the Properties
    ''' window; the setter replaces the form's reference to the panel without moving any controls.
    ''' </summary>
    <CategoryAttribute("Functionキー"), _
    BrowsableAttribute(False)> _
    Public Property btnPanel1() As Windows.Forms.Panel
        Get
            Return btnPanel
        End Get
        Set(ByVal Value As Windows.Forms.Panel)
            btnPanel = Value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to True with a matching DefaultValue so the designer only records a form that hides
    ''' the bar.
    ''' </summary>
    Private _FxBtnAllVisible As Boolean = True

    <ComponentModel.DefaultValue(True)> _
    <ComponentModel.Category("Functionキー")> _
    Public Property FxBtnAllVisible() As Boolean
        Get
            Return _FxBtnAllVisible
        End Get
        Set(ByVal Value As Boolean)
            _FxBtnAllVisible = Value
            ' Hiding the panel also makes every button inside it report Visible as False, which
            ' stops KeyEnabled from passing and so disables their function keys as well.
            btnPanel.Visible = Value
        End Set
    End Property

    'アクティベートされた時間
    Private ActivatedTime As Long
    ''' <summary>
    ''' Stores DateTime.Now.Ticks, counted in 100-nanosecond units of local time, and overwrites it
    ''' each time the form is activated.
    ''' </summary>
    Private Sub FormBase_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ActivatedTime = Now.Ticks
    End Sub
End Class
