' Maintains patient rows in TK01_KANJYA through a three-phase screen: the user picks insert,
' update or delete with F1–F3, enters a patient code, then edits or reviews the body fields and
' commits with F11. The UIPhase property clears, enables and disables the key and body panels and
' the function buttons, so handlers move the screen by assigning it together with Mode. A
' ShadowServants collection holds per-field validation, and the code field's check loads any
' existing row and advances to the body phase. Writes run inside an OleDb transaction on
' ThisSystem.Connect, and delete also removes the patient's TEIKYO_T and SINDAN_T rows.
Option Explicit On

Imports DorvaVex
Imports IXTADOR
Imports System.Data.OleDb
Partial Public Class frmMASTER007
    Inherits IXTADOR.FormBase

    ''' <summary>
    ''' Validation rules for every input field, filled by InputControl_SetUp; F11 asks it for
    ''' IsValid before writing, and its GotError event drives the error display below.
    ''' </summary>
    Private WithEvents Servants As New ShadowServants
    ''' <summary>
    ''' Furigana helper attached to txtName in Load; its Converted event appends the reading to
    ''' txtKana.
    ''' </summary>
    Private WithEvents clsTextBox1Furi As IMEComp.Furigana
    Private WithEvents clsComboBox1Furi As IMEComp.Furigana
#Region "定数"
    '帳票名
    Private Const ProgramID As String = "IRYO104"
#End Region
#Region "メンバー変数"
    ''' <summary>
    ''' Backing field for UIPhase; it is set before the setter rearranges controls, so code run
    ''' during that work reads the new phase.
    ''' </summary>
    Private _UIPhase As UIPhaseEnum
#End Region
#Region "列挙体"
    '画面の状態を表す列挙体
    Private Enum UIPhaseEnum
        ModeSelect '0モード選択
        Key        '1キー入力
        Body       '2ボディ入力
    End Enum
#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' Fields are registered before the first phase is set, because the ModeSelect setter clears
    ''' and disables the panels that the registered rules watch.
    ''' </summary>
    Private Sub frmMASTER007_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            '事業所入力制限設定
            InputControl_SetUp()
            'プログラムＩＤの設定
            Program_ID = ProgramID
            '初期モードの導入
            UIPhase = UIPhaseEnum.ModeSelect
            'カーソルを初期ボタンをセット
            F1Button.Focus()
            '漢字変換サーバに接続
            clsTextBox1Furi = New IMEComp.Furigana(txtName)

        Catch ex As Exception
            ' Any setup failure is shown to the user and also passed to the shared error handler;
            ' the form stays open.
            Message.Show("000004", Err.Description)
            Call ThisSystem.ErrorCenter(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Insert mode: the key phase opens with an empty code field, and the code check then rejects
    ''' codes that already exist.
    ''' </summary>
    Private Sub frmMASTER007_F1Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F1Process
        Mode = OperationMode.INSERT
        UIPhase = UIPhaseEnum.Key
        txtCode.Focus()

    End Sub

    ''' <summary>
    ''' Update mode: the code check must find an existing row, which DataSet loads into the body
    ''' fields.
    ''' </summary>
    Private Sub frmMASTER007_F2Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F2Process
        Mode = OperationMode.UPDATE
        UIPhase = UIPhaseEnum.Key
    End Sub

    ''' <summary>
    ''' Delete mode: the body is shown read-only and F11 is enabled as soon as the key phase starts.
    ''' </summary>
    Private Sub frmMASTER007_F3Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F3Process
        Mode = OperationMode.DELETE
        UIPhase = UIPhaseEnum.Key
    End Sub

    ''' <summary>
    ''' Cancel steps back one phase. From the key phase it returns to mode selection; from the body
    ''' it returns to mode selection after an insert, or to the key phase otherwise, so another code
    ''' can be entered.
    ''' </summary>
    Private Sub frmMASTER007_F10Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F10Process
        Try
            ' Nothing changes if the user answers No to the cancel prompt.
            If Message.Confirm("000006", "取消") = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

            Select Case UIPhase
                ' Already at mode selection, so there is nothing to undo.
                Case UIPhaseEnum.ModeSelect
                Case UIPhaseEnum.Key
                    Mode = OperationMode.NORMAL
                    UIPhase = UIPhaseEnum.ModeSelect
                Case UIPhaseEnum.Body
                    If Mode = OperationMode.INSERT Then
                        Mode = OperationMode.NORMAL
                        UIPhase = UIPhaseEnum.ModeSelect
                    Else
                        UIPhase = UIPhaseEnum.Key
                    End If
            End Select
        Catch ex As Exception
            Message.Show("000004", Err.Description)
            Call ThisSystem.ErrorCenter(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Search lookup. A chosen code is written to txtCode and run through the same check as typing
    ''' it, so a found patient moves straight into the body phase.
    ''' </summary>
    Private Sub frmMASTER007_F6Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F6Process
        Dim args As New HyperCheckEventArgs(False, False)

        SeachControl.Start(frmKANJA_Search.Name)

        If SeachRresult.SeachNotCancel Then
            txtCode.Text = SeachRresult.Code()
            txtAiteiryo_Code_Check(sender, args)
            ' The check reports failure only through args.Cancel, so the pending message is shown
            ' here.
            If args.Cancel Then Message.Show() : Message.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Save or delete. The field rules must pass first, then the user confirms, then the row is
    ''' written and the screen returns to an empty key phase.
    ''' </summary>
    Private Sub frmMASTER007_F11Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F11Process
        Try
            Dim MessageNo As String
            ' IsValid leaves its message pending; showing it here stops the save before any
            ' prompt.
            If Servants.IsValid = False Then
                Message.Show()
                Message.Focus()
                Exit Sub
            End If

            MessageNo = "保存"
            ' In print mode the result of the print dialog replaces the Yes/No confirmation, and a
            ' cancel there aborts.
            If Mode = OperationMode.PRINT Then

                Dim frmPrintMessage As New frmPrintMessage()
                frmPrintMessage.ShowDialog()

                If cPrintResalt.PrintResalt = ENUM_PRINT_RESALT.RESALT_Cancel Then
                    Exit Sub
                End If
            Else
                ' The prompt names the action: 保存 by default, or 削除 when deleting.
                If Mode = OperationMode.DELETE Then MessageNo = "削除"

                If Message.Confirm("000006", MessageNo) = Windows.Forms.DialogResult.No Then Exit Sub
            End If

            Dim ret As Boolean
            If Mode = OperationMode.DELETE Then
                ret = DataDelete()
                If ret Then
                    Message.Show("000016", "患者コード:" & txtCode.Text)
                End If
            Else
                ' DataInsert handles both insert and update and picks the statement from Mode.
                ret = DataInsert()
                If ret Then
                    Message.Show("000014", "患者コード:" & txtCode.Text)
                End If
            End If
            ' Returns to the key phase whether or not the write succeeded, which clears both
            ' panels.
            UIPhase = UIPhaseEnum.Key
        Catch ex As Exception
            Message.Show("000004", Err.Description)
            Call ThisSystem.ErrorCenter(ex)
        End Try
    End Sub

    Private Sub frmMASTER007_F12Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F12Process
        Try
            ' Any answer other than No closes and disposes the form.
            If Not Message.Confirm("000006", "終了") = Windows.Forms.DialogResult.No Then
                Me.Close()
                Me.Dispose()
            End If

        Catch ex As Exception
            Message.Show("000004", Err.Description)
            Call ThisSystem.ErrorCenter(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Field errors are shown except in delete mode during the body phase, where the body fields
    ''' are disabled and cannot be corrected.
    ''' </summary>
    Private Sub Servants_GotError(ByVal sender As Object, ByVal e As DorvaVex.ShadowServantsGotErrorArgs) Handles Servants.GotError
        If Mode <> OperationMode.DELETE Or UIPhase = UIPhaseEnum.Key Then
            Message.Show()
            Message.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter acts like Tab: focus moves forward, or backward with Shift, and Ctrl+Enter does not
    ''' move it. On the postal code field it first fills the address and puts the caret at the end
    ''' of it.
    ''' </summary>
    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim objControl As Control = Me.ActiveControl
            If Not objControl Is Nothing Then
                If objControl.Name = "txtPost" Then
                    ' A fresh args object is passed, so a cancel from the postal lookup does not
                    ' stop the focus move.
                    Call txtYubin_Check(sender, New HyperCheckEventArgs(False, False))
                    txtAdr.Select(txtAdr.Text.Length, 0)
                End If
            End If

            If Not e.Control = True Then
                MyBase.SelectNextControl(MyBase.ActiveControl, Not e.Shift, True, True, True)
            End If

        End If
    End Sub
    Private Sub Form1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' Marks the Enter character as handled so the focused control does not receive it after
        ' KeyDown has already moved focus.
        If e.KeyChar = ControlChars.Cr Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Emptying the name also empties the kana, so the reading built up from later conversions
    ''' starts fresh.
    ''' </summary>
    Private Sub TextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        If sender.Equals(txtName) Then
            If Len(txtName.Text) = 0 Then
                txtKana.Text = ""
            End If
        End If
    End Sub
    ''' <summary>
    ''' Appends each converted reading to txtKana, but only when sender equals txtName and the
    ''' reading passes IsNarrow, so rejected text leaves the kana unchanged.
    ''' </summary>
    Private Sub clsFurigana_Converted(ByVal sender As Object, ByVal e As IRYO.IMEComp.ConvertedEventArgs) Handles clsTextBox1Furi.Converted, clsComboBox1Furi.Converted
        If sender.Equals(txtName) Then
            If IsNarrow(e.FuriganaString) Then
                txtKana.Text &= e.FuriganaString
            End If

        End If
    End Sub
    ''' <summary>
    ''' True when every character has an Asc code from 0 to 255; the first character outside that
    ''' range returns False at once. An empty string returns True.
    ''' </summary>
    Private Function IsNarrow(ByVal s As String) As Boolean
        IsNarrow = True
        Dim i, c As Integer
        For i = 1 To Len(s)
            c = Asc(Mid(s, i, 1))
            If c < 0 Or c > 255 Then
                IsNarrow = False
                Exit Function
            End If
        Next
    End Function
#End Region
#Region "プロパティー"
    '画面の状態を表すフェーズ
    Private Property UIPhase() As UIPhaseEnum
        Get
            Return _UIPhase
        End Get

        Set(ByVal Value As UIPhaseEnum)
            ' Each phase sets the enabled state of both panels and of F1–F11 explicitly, so
            ' entering a phase gives the same layout whatever the previous phase was.
            Try
                _UIPhase = Value
                Select Case Value
                    Case UIPhaseEnum.ModeSelect
                        ' Lets pending window messages finish before the panels are cleared and
                        ' disabled.
                        Call Application.DoEvents()
                        DorvaVex.CorundumWindows.ClearControls(pnlKey.Controls)
                        DorvaVex.CorundumWindows.ClearControls(pnlBody.Controls)
                        DorvaVex.CorundumWindows.EnabledControls(False, pnlKey.Controls)
                        DorvaVex.CorundumWindows.EnabledControls(False, pnlBody.Controls)

                        Me.F1Button.Enabled = True
                        Me.F2Button.Enabled = True
                        Me.F3Button.Enabled = True
                        Me.F4Button.Enabled = False
                        Me.F5Button.Enabled = False
                        Me.F6Button.Enabled = False
                        Me.F7Button.Enabled = False
                        Me.F8Button.Enabled = False
                        Me.F9Button.Enabled = False
                        Me.F10Button.Enabled = False
                        Me.F11Button.Enabled = False
                        '入力欄が使用不可になるので、キー入力をF1へ移す
                        Me.F1Button.Focus()

                    Case UIPhaseEnum.Key
                        ' Both panels are cleared on entering the key phase, so values from the
                        ' previous patient never carry into the next one.
                        DorvaVex.CorundumWindows.ClearControls(pnlKey.Controls)
                        DorvaVex.CorundumWindows.ClearControls(pnlBody.Controls)
                        DorvaVex.CorundumWindows.EnabledControls(True, pnlKey.Controls)
                        DorvaVex.CorundumWindows.EnabledControls(False, pnlBody.Controls)

                        If Mode <> OperationMode.DELETE Then
                            CheckedEnabledControl()
                        End If

                        Me.F1Button.Enabled = False
                        Me.F2Button.Enabled = False
                        Me.F3Button.Enabled = False
                        Me.F4Button.Enabled = False
                        Me.F5Button.Enabled = False
                        ' Only search (F6) and cancel (F10) are available in the key phase. Save
                        ' (F11) is enabled only in delete mode.
                        Me.F6Button.Enabled = True
                        Me.F7Button.Enabled = False
                        Me.F8Button.Enabled = False
                        Me.F9Button.Enabled = False
                        Me.F10Button.Enabled = True
                        Me.F11Button.Enabled = Mode = OperationMode.DELETE
                        ' Male is the default gender for a new entry; DataSet overrides it when a
                        ' row is loaded.
                        rbtM.Checked = True

                        Select Case Mode
                            Case OperationMode.INSERT
                                F11Button.Text = "保存"
                            Case OperationMode.UPDATE

                                txtCode.Focus()
                                F11Button.Text = "保存"
                            Case OperationMode.DELETE
                                txtCode.Focus()
                                F11Button.Text = "削除"
                        End Select

                    Case UIPhaseEnum.Body
                        ' The panels are not cleared here, so values loaded by DataSet stay
                        ' visible. In delete mode the body stays disabled as a read-only view.
                        DorvaVex.CorundumWindows.EnabledControls(False, pnlKey.Controls)
                        DorvaVex.CorundumWindows.EnabledControls(Mode <> OperationMode.DELETE, pnlBody.Controls)

                        If Mode <> OperationMode.DELETE Then
                            CheckedEnabledControl()
                            F11Button.Text = "保存"
                        End If

                        Me.F1Button.Enabled = False
                        Me.F2Button.Enabled = False
                        Me.F3Button.Enabled = False
                        Me.F4Button.Enabled = False
                        Me.F5Button.Enabled = False
                        Me.F6Button.Enabled = False
                        Me.F7Button.Enabled = False
                        Me.F8Button.Enabled = False
                        Me.F9Button.Enabled = False
                        Me.F10Button.Enabled = True
                        Me.F11Button.Enabled = True


                End Select

            Catch ex As Exception
                Message.Show("000004", Err.Description)
                Call ThisSystem.ErrorCenter(ex)
            End Try

        End Set

    End Property
#End Region

#Region " Method...等 "
#Region " 入力制限設定 "
    ''' <summary>
    ''' Registers each input with its maximum length, input type, check routine and whether it may
    ''' be empty. Code, name, kana and birth date are required; postal code, address, phone and job
    ''' may be empty.
    ''' </summary>
    Private Sub InputControl_SetUp()
        Try
            '入力制限の設定
            Dim New_made As ShadowServant
            Dim Shadow As ShadowServant
            Servants.Clear()

            'コードの設定
            New_made = New ShadowServant(txtCode, 10, InputType.None, AddressOf Me.txtAiteiryo_Code_Check)
            ' Each MaxLength matches the length given to its rule, so the textbox cannot accept
            ' more than the rule allows.
            txtCode.MaxLength = 10
            New_made.AllowEmpty = False
            ' The code is checked when Enter is pressed, which runs txtAiteiryo_Code_Check and
            ' moves the screen into the body phase.
            New_made.EnterCheck = True
            Servants.Add(New_made)
            New_made = New ShadowServant(txtName, 40, InputType.None, AddressOf Me.txtAiteiryo_Name_Check)
            txtName.MaxLength = 40
            New_made.AllowEmpty = False
            Servants.Add(New_made)
            New_made = New ShadowServant(txtKana, 40, InputType.None, AddressOf Me.txtAiteiryo_Kana_Check)
            txtKana.MaxLength = 40
            New_made.AllowEmpty = False
            Servants.Add(New_made)
            '生年月日
            New_made = New ShadowServant(txtBirth, 10, InputType.P_Date, AddressOf txtBirth_Check)
            txtBirth.MaxLength = 10
            New_made.AllowEmpty = False
            Servants.Add(New_made)
            ' The postal lookup is not this field's check; it is started from Form1_KeyDown when
            ' Enter is pressed on txtPost.
            New_made = New ShadowServant(txtPost, 8, InputType.None, AddressOf Me.txtAiteiryo_Kana_Check)
            txtPost.MaxLength = 8
            New_made.AllowEmpty = True
            Servants.Add(New_made)
            '住所（１）の設定
            Shadow = New ShadowServant(txtAdr, 200, InputType.None, AddressOf Me.txtAiteiryo_Kana_Check)
            txtAdr.MaxLength = 200
            Shadow.AllowEmpty = True
            Servants.Add(Shadow)

            New_made = New ShadowServant(txtTel, 40, InputType.None, AddressOf Me.txtAiteiryo_Kana_Check)
            txtTel.MaxLength = 40
            New_made.AllowEmpty = True
            Servants.Add(New_made)

            'バイト・学校
            Shadow = New ShadowServant(txtJOB, 40, InputType.None, AddressOf Me.txtAiteiryo_Kana_Check)
            txtJOB.MaxLength = 40
            Shadow.AllowEmpty = True
            Servants.Add(Shadow)

        Catch ex As Exception
            Message.Show("000004", Err.Description)
            Call ThisSystem.ErrorCenter(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Code check. In insert mode it rejects a code that already exists. In update and delete modes
    ''' it loads the row and rejects a code that is not found. On success it switches to the body
    ''' phase and sets the focus. Failure is signalled with e.Cancel plus a pending message and
    ''' control.
    ''' </summary>
    Private Sub txtAiteiryo_Code_Check(ByVal sender As Object, ByVal e As DorvaVex.HyperCheckEventArgs)
        Try
            Dim args As New DorvaVex.HyperCheckEventArgs(False, False)
            Dim icount As Integer

            ' The code has its single quotes doubled before it is placed in the SQL literal; the
            ' same escaping is used on every query in this form.
            If Mode = OperationMode.INSERT Then
                '同じコードがあった場合はメッセージを出し遷移しないようにする
                icount = DorvaVex.DataBase.ExecuteScalar("COUNT(*)", "TK01_KANJYA", "TK01_KANJYA_NO = '" & Replace(txtCode.Text, "'", "''") & "'", ThisSystem.Connect)
                If icount <> 0 Then
                    DorvaVex.MessageBase.Control = CType(sender, Control)
                    Message.Code = "000011"
                    e.Cancel = True
                    Exit Sub
                End If
            End If

            ' The key panel is locked before loading so the code cannot change while the body is
            ' being filled.
            DorvaVex.CorundumWindows.EnabledControls(False, pnlKey.Controls)
            txtCode.Focus()
            ' Loading runs only from the key phase, or always in delete mode, and never for
            ' inserts, which have no row to load yet.
            If (UIPhase = UIPhaseEnum.Key) Or (Mode = OperationMode.DELETE) Then


                If Mode <> OperationMode.INSERT Then
                    If DataSet(txtCode.Text) = False Then
                        DorvaVex.MessageBase.Control = CType(sender, Control)
                        Message.Code = "000001"
                        ' Unlocking the key panel lets the user type a different code after a
                        ' miss.
                        DorvaVex.CorundumWindows.EnabledControls(True, pnlKey.Controls)   'コードを入れ直せるように
                        e.Cancel = True
                        Exit Sub
                    End If

                End If

            End If


            UIPhase = UIPhaseEnum.Body


            ' Delete goes straight to the F11 button; other modes place the cursor on the first
            ' body field.
            If Mode = OperationMode.DELETE Then
                Call F11Button.Focus()
            Else
                txtCode.Focus()
                txtName.Focus()
            End If

        Catch ex As Exception
            Message.Show("000004", Err.Description)
            Call ThisSystem.ErrorCenter(ex)
        End Try
    End Sub

    Private Sub txtAiteiryo_Name_Check(ByVal sender As Object, ByVal e As DorvaVex.HyperCheckEventArgs)
    End Sub

    Private Sub txtAiteiryo_Kana_Check(ByVal sender As Object, ByVal e As DorvaVex.HyperCheckEventArgs)
    End Sub

    ''' <summary>
    ''' Birth-date check. Any error from MWCDate is caught and reported as a request for a
    ''' Western-calendar date, and the field is flagged with e.Cancel.
    ''' </summary>
    Private Sub txtBirth_Check(ByVal sender As Object, ByVal e As DorvaVex.HyperCheckEventArgs)
        On Error GoTo ErrorHandler

        Dim BirthDay As Date
        BirthDay = MWCDate(txtBirth.Text)

        Exit Sub

ErrorHandler:
        DorvaVex.MessageBase.Message = "西暦で入力してください"
        DorvaVex.MessageBase.Control = txtBirth
        e.Cancel = True
    End Sub

    '郵便番号からの住所自動設定
    Private Sub txtYubin_Check(ByVal sender As Object, ByVal e As DorvaVex.HyperCheckEventArgs)
        On Error GoTo ErrorHandler

        Dim CFromAccess As OleDbDataReader
        Dim strSQL As String
        Dim Yubin As String

        If txtPost.Text = "" Then Exit Sub
        Yubin = Replace(txtPost.Text, "-", "")

        strSQL = " SELECT * From M_ADR"
        strSQL = strSQL & " WHERE フィールド3='" & Replace(Yubin, "'", "''") & "'"

        CFromAccess = DataBase.ExecuteReader(strSQL, ThisSystem.Connect)

        If CFromAccess.Read = True Then
            '郵便番号から住所取得できた場合はセットする確認する
            If txtAdr.Text <> "" Then
                If MsgBox("住所を上書きしてもよろしいですか？", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                    CFromAccess.Close()
                    Exit Sub
                End If
            End If
            txtAdr.Text = CFromAccess.Item("フィールド7") & CFromAccess.Item("フィールド8") & CFromAccess.Item("フィールド9")


        End If
        CFromAccess.Close()
        Exit Sub

ErrorHandler:
        ' Any database error only sets e.Cancel; this handler shows no message.
        e.Cancel = True
    End Sub
#End Region

    ''' <summary>
    ''' Reads the row whose code equals txtCode.Text into the body fields. It returns False when no
    ''' row exists and True once the fields are filled. On an exception it shows a message and
    ''' returns False.
    ''' </summary>
    Private Function DataSet(ByVal OpCode As String) As Boolean
        Dim OleDbr_My As OleDbDataReader
        Dim strSQL As String
        Try

            strSQL = " SELECT * FROM TK01_KANJYA WHERE "
            strSQL = strSQL & " TK01_KANJYA_NO = '" & Replace(txtCode.Text, "'", "''") & "'"

            OleDbr_My = DataBase.ExecuteReader(strSQL, ThisSystem.Connect)
            If OleDbr_My.Read() = False Then
                OleDbr_My.Close()
                Return False
            Else

                txtName.Text = Corundum.Nz(OleDbr_My("TK01_NAME"), "")
                txtKana.Text = Corundum.Nz(OleDbr_My("TK01_KANA_NAME"), "")

                ' A stored gender of "2" selects female; any other value, including null, selects
                ' male.
                If Corundum.Nz(OleDbr_My("TK01_SEIBETSU"), "") = "2" Then
                    rbtF.Checked = True
                Else
                    rbtM.Checked = True
                End If

                ' An eight-character birth value is split into a slashed date, for example
                ' 19850412 becomes 1985/04/12. Any other value is shown as stored.
                If Len(OleDbr_My("TK01_BIRTH") & "") = 8 Then
                    txtBirth.Text = Corundum.MidB(OleDbr_My("TK01_BIRTH"), 1, 4) & "/" & Corundum.MidB(OleDbr_My("TK01_BIRTH"), 5, 2) & "/" & Corundum.MidB(OleDbr_My("TK01_BIRTH"), 7, 2)
                Else
                    txtBirth.Text = OleDbr_My("TK01_BIRTH") & ""
                End If
                txtPost.Text = Corundum.Nz(OleDbr_My("TK01_POST_NO"), "")
                txtAdr.Text = Corundum.Nz(OleDbr_My("TK01_ADDRESS"), "")

                txtTel.Text = Corundum.Nz(OleDbr_My("TK01_TEL"), "")

                txtJOB.Text = Corundum.Nz(OleDbr_My("TK01_JOB"), "")

                OleDbr_My.Close()

                DataSet = True

            End If

        Catch ex As Exception
            Message.Show("000004", Err.Description)
            Exit Try
        End Try

        Return DataSet

    End Function


    ''' <summary>
    ''' Writes the body fields to TK01_KANJYA in one transaction: an INSERT in insert mode,
    ''' otherwise an UPDATE for the row with the current code. It returns True only after the
    ''' commit.
    ''' </summary>
    Public Function DataInsert() As Boolean
        Dim sClass As OleDbConnection
        sClass = ThisSystem.Connect
        sClass.Open()

        Dim trans As OleDbTransaction
        trans = sClass.BeginTransaction

        Try
            Dim cmd As New OleDbCommand
            cmd.Connection = trans.Connection
            cmd.Transaction = trans
            Dim sSQL As New SQLGenerater("TK01_KANJYA")
            Dim Master As New Master

            Message.Clear()
            sSQL.Clear()

            '新規
            Dim NowTime As Date = DataBase.GetServerDateTime(ThisSystem.Connect)

            sSQL("TK01_KANJYA_NO", VariantType.String) = txtCode.Text
            sSQL("TK01_NAME", VariantType.String) = txtName.Text
            sSQL("TK01_KANA_NAME", VariantType.String) = txtKana.Text

            If rbtM.Checked = True Then
                ' Gender is stored as 1 when male is selected, otherwise 2, which matches how
                ' DataSet reads it back.
                sSQL("TK01_SEIBETSU", VariantType.Integer) = CStr(1)
            Else
                sSQL("TK01_SEIBETSU", VariantType.Integer) = CStr(2)
            End If

            ' The birth date is stored as eight digits, for example 1985/04/12 becomes 19850412,
            ' which is the form DataSet splits apart again.
            sSQL("TK01_BIRTH", VariantType.Long) = Format(MWCDate(txtBirth.Text), "yyyyMMdd")

            sSQL("TK01_POST_NO", VariantType.String) = txtPost.Text
            sSQL("TK01_ADDRESS", VariantType.String) = txtAdr.Text

            sSQL("TK01_TEL", VariantType.String) = txtTel.Text

            sSQL("TK01_JOB", VariantType.String) = txtJOB.Text

            Dim stSQL As String

            If Mode = OperationMode.INSERT Then
                stSQL = sSQL.GetInsertCommand
            Else
                stSQL = sSQL.GetUpdateCommand("TK01_KANJYA_NO= '" & Replace(txtCode.Text, "'", "''") & "'")
            End If

            cmd.CommandText = stSQL
            cmd.ExecuteNonQuery()

            trans.Commit()
            trans.Dispose()

            sClass.Close()

            sClass.Dispose()

            DataInsert = True

        Catch ex As Exception
            'エラーメッセージ表示

            Message.Show("000004", Err.Description)
            ' The transaction was begun before Try, so it exists here and any failed statement is
            ' rolled back before the error is passed on.
            If Not trans Is Nothing Then

                '変更があった場合はロールバック
                trans.Rollback()
                trans.Dispose()

            End If
            Call ThisSystem.ErrorCenter(ex)
        End Try

        Return DataInsert
    End Function


    ''' <summary>
    ''' Deletes the patient row and its TEIKYO_T and SINDAN_T rows in one transaction, so either all
    ''' three deletes take effect or none does. It returns True only after the commit.
    ''' </summary>
    Public Function DataDelete() As Boolean
        Dim sClass As OleDbConnection = ThisSystem.Connect
        Dim stSQL As String
        Dim trans As OleDbTransaction = Nothing
        Try
            stSQL = "DELETE FROM TK01_KANJYA"
            stSQL = stSQL & " WHERE "
            stSQL = stSQL & " TK01_KANJYA_NO= '" & Replace(txtCode.Text, "'", "''") & "'"

            sClass.Open()

            trans = sClass.BeginTransaction
            Dim cmd As New OleDbCommand
            cmd.Connection = trans.Connection
            cmd.Transaction = trans
            cmd.CommandText = stSQL
            cmd.ExecuteNonQuery()

            stSQL = "DELETE FROM TEIKYO_T"
            stSQL = stSQL & " WHERE "
            stSQL = stSQL & " KANJYA_NO= '" & Replace(txtCode.Text, "'", "''") & "'"
            cmd.CommandText = stSQL
            cmd.ExecuteNonQuery()

            stSQL = "DELETE FROM SINDAN_T"
            stSQL = stSQL & " WHERE "
            stSQL = stSQL & " KANJYA_NO= '" & Replace(txtCode.Text, "'", "''") & "'"
            cmd.CommandText = stSQL
            cmd.ExecuteNonQuery()

            trans.Commit()
            trans.Dispose()

            sClass.Close()
            sClass.Dispose()

            DataDelete = True
        Catch ex As Exception
            ' On failure the deletes are rolled back and an open connection is closed. No message
            ' is shown, and the function returns False.
            If Not trans Is Nothing Then
                trans.Rollback()
                trans.Dispose()
            End If
            If sClass.State = ConnectionState.Open Then
                sClass.Close()
                sClass.Dispose()
            End If
        End Try

    End Function


    ''' <summary>
    ''' Called when entering the key and body phases in all modes except delete.
    ''' </summary>
    Private Sub CheckedEnabledControl()
        Call TextBox_TextChanged(New Object, New EventArgs)
    End Sub
#End Region


End Class
