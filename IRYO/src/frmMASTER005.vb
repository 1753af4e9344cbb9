' Maintains the ISHI_T table, in which each row holds a medical institution name, doctor,
' department and two further text fields under a numeric CODE. The form moves through three phases
' (mode select, key entry, body entry) and the UIPhase setter is the one place that clears panels
' and enables function keys for each phase. F1, F2 and F3 pick add, modify or delete and move to
' key entry. The Servants validator then calls txtAiteishi_Code_Check, which either loads the
' record or checks that the new code is free before opening the body. F11 writes or deletes the
' row in a transaction and returns to key entry; F10 steps back one phase.
Option Explicit On 
Imports DorvaVex
Imports System.Data.OleDb

Partial Public Class frmMASTER005
    Inherits IXTADOR.FormBase

#Region "Variable declarations"

    ''' <summary>
    ''' Validator collection that InputControl_SetUp fills; F11 asks it to validate everything, and
    ''' its GotError event shows the pending message.
    ''' </summary>
    Private WithEvents Servants As New DorvaVex.ShadowServants

#End Region

#Region "startup"

    ''' <summary>
    ''' The validators must be registered before UIPhase is set, because the ModeSelect setter
    ''' clears and disables the same panels they watch.
    ''' </summary>
    Private Sub frmMASTER005_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'コントロールの書式設定
            InputControl_SetUp()

            'プログラムIDをセット
            Program_ID = ProgramID

            'UI phase を変更
            UIPhase = UIPhaseEnum.ModeSelect

            F1Button.Focus()

        Catch oExcept As System.Exception
            IXTADOR.Message.Show("000004", Err.Description)
            'エラーセンターへ
            IXTADOR.ThisSystem.ErrorCenter(oExcept)
        End Try
    End Sub

    Private Sub frmMASTER005_F1Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F1Process
        Me.Mode = IXTADOR.OperationMode.Add
        Me.UIPhase = UIPhaseEnum.Key
        Me.txtCode.Focus()
        ' The two default texts are read from the system ini file after UIPhase is set to Key,
        ' because that setter clears the body panel; setting them earlier would lose them.
        cmbKEI1.Text = CIni.Read("SYSTEM", "SAKI_KEI1", IXTADOR.ThisSystem.Ini.FileName, False)
        cmbKEI2.Text = CIni.Read("SYSTEM", "SAKI_KEI2", IXTADOR.ThisSystem.Ini.FileName, False)
    End Sub

    Private Sub frmMASTER005_F2Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F2Process
        Me.Mode = IXTADOR.OperationMode.Modefy
        Me.UIPhase = UIPhaseEnum.Key
    End Sub

    Private Sub frmMASTER005_F3Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F3Process
        Me.Mode = IXTADOR.OperationMode.Delete
        Me.UIPhase = UIPhaseEnum.Key
    End Sub

    Private Sub frmMASTER005_F10Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F10Process
        Try
            ' Cancelling is confirmed first; answering No leaves the phase unchanged.
            If IXTADOR.Message.Confirm("000006", "取消") = Windows.Forms.DialogResult.No Then
                Return
            End If

            ' Steps back one phase: ModeSelect does nothing, Key drops the mode and returns to
            ' mode select, and Body returns to Key, where both panels are cleared so unsaved
            ' entries are discarded.
            Select Case Me.UIPhase
                Case UIPhaseEnum.ModeSelect
                Case UIPhaseEnum.Key
                    Me.Mode = IXTADOR.OperationMode.NON_SELECT
                    Me.UIPhase = UIPhaseEnum.ModeSelect
                Case UIPhaseEnum.Body
                    Me.UIPhase = UIPhaseEnum.Key
            End Select

        Catch oExcept As System.Exception
            IXTADOR.Message.Show("000004", Err.Description)
            'エラーセンターへ
            IXTADOR.ThisSystem.ErrorCenter(oExcept)

        End Try
    End Sub

    Private Sub frmMASTER005_F6Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F6Process

        ' This argument object is passed to the code check by hand, so the check's e.Cancel can be
        ' read afterwards.
        Dim Parameter As DorvaVex.HyperCheckEventArgs = New DorvaVex.HyperCheckEventArgs(False, False)

        ''■検索所呼び出し
        IXTADOR.SeachControl.Start(frmISHI_Search.Name, Me.Name)
        ' Only when the search was not cancelled are the found values copied in; the code check
        ' then runs as if the code had been typed, loading the record and opening the body.
        If IXTADOR.SeachRresult.SeachNotCancel = True Then
            txtCode.Text = Trim(IXTADOR.SeachRresult.Code())
            txtIryoName.Text = Trim(IXTADOR.SeachRresult.Name())
            txtIshi.Text = Trim(IXTADOR.SeachRresult.ISHI())
            cmbSAKI_KA.Text = Trim(IXTADOR.SeachRresult.KA())
            txtAiteishi_Code_Check(sender, Parameter)
            ' A cancelled check has already set the message code ("000001" not found, "000011"
            ' duplicate), so only showing it is left.
            If Parameter.Cancel Then IXTADOR.Message.Show() : IXTADOR.Message.Focus()
        End If

    End Sub

    Private Sub frmMASTER005_F11Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F11Process
        Try
            ' Every registered validator must pass before anything is written; the first failure
            ' is shown and focused.
            If Servants.IsValid() = False Then
                IXTADOR.Message.Show()
                IXTADOR.Message.Focus()
                Exit Sub
            End If

            '処理区分
            Dim strCommand As String = "保存"
            ' LookUp mode asks for print options instead of a save confirmation and stops if that
            ' dialog was cancelled.
            If Mode = IXTADOR.OperationMode.LookUp Then
                Dim frmP As New frmPrintMessage
                frmP.ShowDialog()
                If cPrintResalt.PrintResalt = ENUM_PRINT_RESALT.RESALT_Cancel Then Exit Sub
            Else
                If Mode = IXTADOR.OperationMode.Delete Then strCommand = "削除"
                If IXTADOR.Message.Confirm("000006", strCommand) = Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If
            End If


            Dim isExecute As Boolean

            ' Delete mode removes the row; every other mode goes through DataInsert, which itself
            ' chooses between INSERT and UPDATE.
            If Mode = IXTADOR.OperationMode.Delete Then
                isExecute = Me.DataDelete()
                If isExecute = True Then
                    IXTADOR.Message.Show("000016", "医療機関:" & txtIryoName.Text & " 医師:" & txtIshi.Text)
                End If
            Else
                isExecute = Me.DataInsert()
                If isExecute = True Then
                    IXTADOR.Message.Show("000014", "医療機関:" & txtIryoName.Text & " 医師:" & txtIshi.Text)
                End If
            End If
            ' Returns to key entry whether or not the write succeeded, which clears both panels.
            Me.UIPhase = UIPhaseEnum.Key
        Catch oExcept As System.Exception
            IXTADOR.Message.Show("000004", Err.Description)
            'エラーセンターへ
            IXTADOR.ThisSystem.ErrorCenter(oExcept)
        End Try
    End Sub

    Private Sub frmMASTER005_F12Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F12Process
        Try
            ' Answering No exits in every phase; only Yes closes and disposes the form.
            If IXTADOR.Message.Confirm("000006", "終了") = Windows.Forms.DialogResult.No Then
                Select Case Me.UIPhase
                    Case UIPhaseEnum.ModeSelect
                    Case Else
                        Exit Sub
                End Select
                Exit Sub
            End If

            Me.Close()
            Me.Dispose()

        Catch oExcept As System.Exception
            IXTADOR.Message.Show("000004", Err.Description)
            'エラーセンターへ
            IXTADOR.ThisSystem.ErrorCenter(oExcept)

        End Try


    End Sub

#End Region

    ''' <summary>
    ''' Validators raise this when a field fails; the message they prepared is shown and focused.
    ''' </summary>
    Private Sub Servants_GotError(ByVal sender As Object, ByVal e As DorvaVex.ShadowServantsGotErrorArgs) Handles Servants.GotError
        IXTADOR.Message.Show()
        IXTADOR.Message.Focus()
    End Sub


#Region "Property Definitions"

    ''' <summary>
    ''' Backing field for UIPhase; read it through the property, because assigning the property also
    ''' rebuilds the screen.
    ''' </summary>
    Private _UIPhase As UIPhaseEnum
    ''' <summary>
    ''' ユーザインタフェースの状態を表します。
    ''' </summary>
    ''' <value>UIPhaseをセットします。</value>
    ''' <returns>UIPhaseを返します。</returns>
    Private Property UIPhase() As UIPhaseEnum
        Get
            Return Me._UIPhase
        End Get
        Set(ByVal Value As UIPhaseEnum)

            Try
                ' The new phase is stored before the screen is rebuilt, so it stays recorded even
                ' if a later step throws.
                Me._UIPhase = Value

                Select Case Value
                    Case UIPhaseEnum.ModeSelect
                        ' Pending window messages are handled before the panels are cleared and
                        ' disabled.
                        Application.DoEvents()
                        'clear control
                        CorundumWindows.ClearControls(Me.pnlKey.Controls)    'キー入力項目クリア
                        CorundumWindows.ClearControls(Me.pnlBody.Controls)   'ボディ項目クリア
                        CorundumWindows.EnabledControls(False, Me.pnlKey.Controls)   'キー入力項目非アクティブ
                        CorundumWindows.EnabledControls(False, Me.pnlBody.Controls)  'ボディ項目非アクティブ

                        'FunctionButtonの状態を設定
                        F1Button.Enabled = True
                        F2Button.Enabled = True
                        F3Button.Enabled = True
                        F4Button.Enabled = False
                        F5Button.Enabled = False
                        F6Button.Enabled = False
                        F7Button.Enabled = False
                        F8Button.Enabled = False
                        F9Button.Enabled = False
                        F10Button.Enabled = False
                        F11Button.Enabled = False
                        '入力欄が使用不可になるので、キー入力をF1へ移す
                        F1Button.Focus()

                    Case UIPhaseEnum.Key
                        ' Both panels are cleared on every entry to Key, including the return from
                        ' Body after a save or a cancel.
                        CorundumWindows.ClearControls(Me.pnlKey.Controls)
                        CorundumWindows.ClearControls(Me.pnlBody.Controls)
                        CorundumWindows.EnabledControls(True, Me.pnlKey.Controls)
                        CorundumWindows.EnabledControls(False, Me.pnlBody.Controls)
                        Me.txtCode.Focus()

                        'FunctionButtonの状態を設定
                        F1Button.Enabled = False
                        F2Button.Enabled = False
                        F3Button.Enabled = False
                        F4Button.Enabled = False
                        F5Button.Enabled = False
                        F6Button.Enabled = True
                        F7Button.Enabled = False
                        F8Button.Enabled = False
                        F9Button.Enabled = False
                        F10Button.Enabled = True
                        ' In key entry F11 can only be used in Delete mode; Add and Modify enable
                        ' it once the body opens.
                        F11Button.Enabled = (Mode = IXTADOR.OperationMode.Delete)


                        Select Case Mode
                            Case IXTADOR.OperationMode.Add
                                F11Button.Text = "保存"
                                ''コードのmax値を取得
                                Dim strsql As String = " SELECT Max(CODE) AS CODEの最大 FROM ISHI_T"

                                Dim dr As OleDbDataReader
                                dr = DataBase.ExecuteReader(strsql, IXTADOR.ThisSystem.Connect)

                                Dim strCODEMAX As Long

                                ' An empty table still returns one row whose maximum is NULL, so
                                ' both the no-row case and the NULL case start numbering at 1.
                                If dr.Read = False Then
                                    strCODEMAX = 1
                                    dr.Close()
                                Else
                                    If IsDBNull(dr("CODEの最大")) Then
                                        strCODEMAX = 1
                                    Else
                                        strCODEMAX = dr("CODEの最大") + 1
                                    End If
                                End If

                                dr.Close()

                                ' Set after the panel was cleared above, so the proposed code
                                ' stays visible.
                                txtCode.Text = strCODEMAX
                                txtCode.Focus()

                            Case IXTADOR.OperationMode.Delete
                                Me.txtCode.Focus()
                                F11Button.Text = "削除"
                            Case IXTADOR.OperationMode.Modefy
                                Me.txtCode.Focus()
                                F11Button.Text = "保存"
                        End Select

                    Case UIPhaseEnum.Body
                        CorundumWindows.EnabledControls(False, Me.pnlKey.Controls)
                        ' The body stays read-only in Delete mode, so the loaded record is shown
                        ' for confirmation only.
                        CorundumWindows.EnabledControls(Mode <> IXTADOR.OperationMode.Delete, Me.pnlBody.Controls)
                        'FunctionButtonの状態を設定
                        F1Button.Enabled = False
                        F2Button.Enabled = False
                        F3Button.Enabled = False
                        F4Button.Enabled = False
                        F5Button.Enabled = False
                        F6Button.Enabled = False
                        F7Button.Enabled = False
                        F8Button.Enabled = False
                        F9Button.Enabled = False
                        F10Button.Enabled = True
                        F11Button.Enabled = True

                End Select


            Catch oExcept As System.Exception
                IXTADOR.Message.Show("000004", Err.Description)
                'エラーセンターへ
                IXTADOR.ThisSystem.ErrorCenter(oExcept)

            End Try
        End Set
    End Property

#End Region


#Region "Private Methods"
    ''' <summary>
    ''' コントロール群の表示/設定を行います。
    ''' </summary>
    Private Sub InputControl_SetUp()
        ' Registers one validator per input field; the limits passed here match each control's
        ' MaxLength.
        Try
            '■Servants成分
            '  a.Servantsをクリアする
            Me.Servants.Clear()

            '  b. 各サーバントを作成する。
            Dim txtServant As DorvaVex.ShadowServant
            Dim txtServant_IRYONAME As DorvaVex.ShadowServant
            Dim txtServantSAKIKA As DorvaVex.ShadowServant
            Dim txtServantISHI As DorvaVex.ShadowServant
            Dim txtServantKEI1 As DorvaVex.ShadowServant
            Dim txtServantKEI2 As DorvaVex.ShadowServant

            '  c.作成したサーバントをServantsへ登録する
            txtServant = New DorvaVex.ShadowServant _
                            (Me.txtCode, 6, DorvaVex.InputType.HalfNumeric, AddressOf Me.txtAiteishi_Code_Check)
            txtCode.MaxLength = 6
            txtServant.AllowEmpty = False
            txtServant.EnterCheck = True
            Me.Servants.Add(txtServant)


            ' The institution name is the only other required field; up to 40 characters.
            txtServant_IRYONAME = New DorvaVex.ShadowServant _
                            (Me.txtIryoName, 40, DorvaVex.InputType.Var, AddressOf Me.txtAiteishi_Name_Check)
            txtIryoName.MaxLength = 40
            txtServant_IRYONAME.AllowEmpty = False
            Me.Servants.Add(txtServant_IRYONAME)


            ' Department, doctor and the two further fields are optional, up to 40 characters
            ' each, and share the empty Ka callback, so only the validator's own length and type
            ' rules apply to them.
            txtServantSAKIKA = New DorvaVex.ShadowServant _
                           (Me.cmbSAKI_KA, 40, DorvaVex.InputType.Var, AddressOf Me.txtAiteishi_Ka_Check)
            cmbSAKI_KA.MaxLength = 40
            txtServantSAKIKA.AllowEmpty = True
            Me.Servants.Add(txtServantSAKIKA)

            txtServantISHI = New DorvaVex.ShadowServant _
                           (Me.txtIshi, 40, DorvaVex.InputType.Var, AddressOf Me.txtAiteishi_Ka_Check)
            txtIshi.MaxLength = 40
            txtServantISHI.AllowEmpty = True
            Me.Servants.Add(txtServantISHI)

            txtServantKEI1 = New DorvaVex.ShadowServant _
                          (Me.cmbKEI1, 40, DorvaVex.InputType.Var, AddressOf Me.txtAiteishi_Ka_Check)
            cmbKEI1.MaxLength = 40
            txtServantKEI1.AllowEmpty = True
            Me.Servants.Add(txtServantKEI1)


            txtServantKEI2 = New DorvaVex.ShadowServant _
                          (Me.cmbKEI2, 40, DorvaVex.InputType.Var, AddressOf Me.txtAiteishi_Ka_Check)
            cmbKEI2.MaxLength = 40
            txtServantKEI2.AllowEmpty = True
            Me.Servants.Add(txtServantKEI2)

        Catch oExcept As System.Exception
            IXTADOR.Message.Show("000004", Err.Description)
            'エラーセンターへ
            IXTADOR.ThisSystem.ErrorCenter(oExcept)
        End Try
    End Sub

    ''' <summary>
    ''' Runs as the code field's check, or is called directly by F6; setting e.Cancel tells the
    ''' caller the code was rejected.
    ''' </summary>
    Private Sub txtAiteishi_Code_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)
        Try
            ' In Delete mode the check also runs outside key entry, which reloads the record from
            ' the code box.
            If UIPhase = UIPhaseEnum.Key Or Mode = IXTADOR.OperationMode.Delete Then

                '読込
                If Mode <> IXTADOR.OperationMode.Add Then
                    If DataSet(txtCode.Text) = False Then
                        MessageBase.Control = sender
                        IXTADOR.Message.Code() = "000001"
                        e.Cancel = True
                        Return
                    End If
                End If

                If Mode = IXTADOR.OperationMode.Add Then
                    ' Add needs an unused code; any row already holding it is rejected with
                    ' "000011".
                    Dim cntcode As Integer = DataBase.ExecuteScalar("COUNT(*)", "ISHI_T", "CODE = " & CLng(txtCode.Text), IXTADOR.ThisSystem.Connect)
                    If cntcode <> 0 Then
                        MessageBase.Control = sender
                        IXTADOR.Message.Code() = "000011"
                        e.Cancel = True
                        Return
                    Else
                        CorundumWindows.EnabledControls(False, Me.pnlKey.Controls)   'キー入力項目非アクティブ
                    End If
                End If

                ' Only a code that passed reaches the body phase.
                Me.UIPhase = UIPhaseEnum.Body
                If Mode = IXTADOR.OperationMode.Delete Then
                    F11Button.Focus()
                Else
                    Me.txtCode.Focus()
                End If

                Me.txtIryoName.Focus()
            End If

        Catch oExcept As System.Exception
            IXTADOR.Message.Show("000004", Err.Description)
            'エラーセンターへ
            IXTADOR.ThisSystem.ErrorCenter(oExcept)
        End Try
    End Sub

    Private Sub txtAiteishi_Name_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)
    End Sub

    Private Sub txtAiteishi_Ka_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)

    End Sub

    ''' <summary>
    ''' 医師検索を実行し、レコードセットの情報をコントロールへセットします。
    ''' </summary>
    ''' <param name="OpCode">検索条件となるISHI_Tテーブルのキー項目</param>
    ''' <returns>True=検索成功 False=検索失敗</returns>
    ''' <remarks></remarks>
    Private Function DataSet(ByVal OpCode As String) As Boolean
        Try
            Dim dr As OleDbDataReader


            ' The WHERE clause uses the code box converted with CLng, so non-numeric text throws
            ' and ends in the catch below.
            Dim strsql As String = " SELECT * FROM ISHI_T WHERE "
            strsql = strsql & " CODE = " & CLng(txtCode.Text)

            dr = DataBase.ExecuteReader(strsql, IXTADOR.ThisSystem.Connect)

            ' No matching row returns False and leaves the form fields as they were.
            If dr.Read = False Then
                dr.Close()
                Return False
            End If

            ' Database NULLs are turned into empty strings before being shown.
            txtCode.Text = Corundum.Nz(dr("CODE"), "")
            txtIryoName.Text = Corundum.Nz(dr("IRYONAME"), "")
            cmbSAKI_KA.Text = Corundum.Nz(dr("KA"), "")
            txtIshi.Text = Corundum.Nz(dr("ISHI"), "")
            cmbKEI1.Text = Corundum.Nz(dr("KEI1"), "")
            cmbKEI2.Text = Corundum.Nz(dr("KEI2"), "")

            dr.Close()

            Return True
        Catch oExcept As System.Exception
            ' After an exception the function falls through and returns the default False.
            IXTADOR.Message.Show("000004", Err.Description)

            'エラーセンターへ
            IXTADOR.ThisSystem.ErrorCenter(oExcept)
        End Try

    End Function

    ''' <summary>
    ''' 画面から内容を読み取ってISHI_Tへ書き込みます。
    ''' </summary>
    ''' <returns>True=成功 False=失敗</returns>
    ''' <remarks></remarks>
    Function DataInsert() As Boolean
        Dim oConnect As OleDbConnection
        oConnect = IXTADOR.ThisSystem.Connect
        ' Opens the shared connection and starts one transaction that covers the single write.
        oConnect.Open()
        Dim tran As System.Data.OleDb.OleDbTransaction
        tran = oConnect.BeginTransaction

        Try
            Dim Command As OleDbCommand
            Command = New OleDbCommand
            Command.Connection = tran.Connection
            Command.Transaction = tran

            Dim servant As DorvaVex.SQLGenerater = _
                      New DorvaVex.SQLGenerater("ISHI_T")
            Dim oMaster As IXTADOR.Master = New IXTADOR.Master

            IXTADOR.Message.Clear()
            servant.Clear()

            Dim dtNow As Date = DataBase.GetServerDateTime(IXTADOR.ThisSystem.Connect())

            ' Creation date and time are written only when adding; the modification stamp is
            ' written every time. Dates are eight digits of year, month and day, times six digits,
            ' so 14:05:09 becomes 140509.
            If Mode = IXTADOR.OperationMode.Add Or Mode = IXTADOR.OperationMode.AddCancel Then
                servant("TOUROKU_H", VariantType.Long) = dtNow.ToString("yyyyMMdd")
                servant("TOUROKU_J", VariantType.Long) = dtNow.ToString("HHmmss")
            End If
            ' Both stamps come from the server's clock, not the local PC.
            servant("SHUUSEI_H", VariantType.Long) = dtNow.ToString("yyyyMMdd")
            servant("SHUUSEI_J", VariantType.Long) = dtNow.ToString("HHmmss")


            '■.サーバントに内容をセットする

            servant("CODE", VariantType.Long) = Me.txtCode.Text
            servant("IRYONAME", VariantType.String) = Me.txtIryoName.Text
            servant("KA", VariantType.String) = Me.cmbSAKI_KA.Text
            servant("ISHI", VariantType.String) = Me.txtIshi.Text
            servant("KEI1", VariantType.String) = Me.cmbKEI1.Text
            servant("KEI2", VariantType.String) = Me.cmbKEI2.Text


            '■DB更新実行
            Dim ExecSQL As String
            ' Add inserts a new row; every other mode updates the row whose CODE matches the code
            ' box.
            If Mode = IXTADOR.OperationMode.Add Then
                ExecSQL = servant.GetInsertCommand
            Else
                ExecSQL = servant.GetUpdateCommand("CODE= " & CLng(txtCode.Text))
            End If

            Command.CommandText = ExecSQL
            Command.ExecuteNonQuery()

            ' The connection is closed and disposed only after commit, on the success path.
            tran.Commit()
            tran.Dispose()

            oConnect.Close()
            oConnect.Dispose()

            Return True

        Catch oExcept As System.Exception
            ' A failure shows the error, rolls back the write and returns the default False, so
            ' the caller shows no success message.
            IXTADOR.Message.Show("000004", Err.Description)
            If Not tran Is Nothing Then
                tran.Rollback()
                tran.Dispose()
            End If

            'エラーセンターへ
            IXTADOR.ThisSystem.ErrorCenter(oExcept)

        End Try

    End Function

    ''' <summary>
    ''' 表示中のレコードセットの削除を行います。
    ''' </summary>
    ''' <returns>True=成功 False=失敗</returns>
    ''' <remarks></remarks>
    Function DataDelete() As Boolean
        ' Uses the same shared connection as DataInsert, opened here only for this delete.
        Dim oConnect As OleDbConnection = IXTADOR.ThisSystem.Connect
        Dim SQL As String
        Dim tran As System.Data.OleDb.OleDbTransaction = Nothing

        Try
            ' Removes the single row whose CODE equals the code box value.
            SQL = "DELETE FROM ISHI_T"
            SQL += " WHERE "
            SQL = SQL & " CODE= " & CLng(txtCode.Text)
            oConnect.Open()
            tran = oConnect.BeginTransaction()

            Dim command As System.Data.OleDb.OleDbCommand = New System.Data.OleDb.OleDbCommand
            command.Connection = tran.Connection
            command.Transaction = tran

            '■DB更新実行
            command.CommandText = SQL
            command.ExecuteNonQuery()
            tran.Commit()
            tran.Dispose()

            oConnect.Close()
            oConnect.Dispose()

            Return True

        Catch ex As System.Exception
            ' The connection is closed here only if it was opened, after the transaction is
            ' rolled back.
            If Not tran Is Nothing Then
                tran.Rollback()
                tran.Dispose()
            End If

            ' The connection is closed only if Open succeeded; failures show no message and return
            ' the default False.
            If oConnect.State = ConnectionState.Open Then
                oConnect.Close()
                oConnect.Dispose()
            End If
        End Try
    End Function


#End Region

#Region "CheckedChanged Method"

    Private Sub CheckedEnabledControl()
        '■変数宣言
        Dim sender As System.Object = New System.Object
        Dim e As System.EventArgs = New System.EventArgs

    End Sub

#End Region

End Class

Partial Public Class frmMASTER005

    ''' <summary>
    ''' Assigned to Program_ID when the form loads.
    ''' </summary>
    Private Const ProgramID As String = "IRYO105"

#Region "enum Definitions"
    ''' <summary>
    ''' The three screen phases in forward order; F10 steps back through them and the UIPhase setter
    ''' configures each one.
    ''' </summary>
    Private Enum UIPhaseEnum
        ''' <summary>モードセレクト</summary>
        ModeSelect = 0
        ''' <summary>キー入力</summary>
        Key = 1
        ''' <summary>ボディ入力</summary>
        Body = 2
    End Enum
#End Region


End Class
