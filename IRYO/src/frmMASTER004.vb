' Edits rows of TU04_DOCTOR_TABLE, keyed by TU04_DOCTOR_CODE with name and kana columns, through a
' screen that moves between three phases. F1, F2 and F3 set Mode to 新規, 訂正 or 削除 and move UIPhase
' from ModeSelect to Key, where a code is typed or picked with F6. txtAiteiryo_Code_Check then
' checks the code, loads the row through DataSet when the mode is not 新規, and moves to Body. F11
' checks every input through Servants and calls DataInsert (insert or update) or DataDelete, then
' returns to Key. The UIPhase setter is the one place that clears and enables the panels and
' F-keys, and it reads Mode, so Mode must be set before UIPhase; F10 steps back one phase and F12
' closes the form.
Partial Public Class frmMASTER004
	Inherits IXTADOR.FormBase

#Region "定数定義"

	''' <summary>
	''' Screen phases in the order the user passes through them; the UIPhase setter turns each into
	''' panel and function-key states.
	''' </summary>
	Private Enum UIPhaseEnum
		ModeSelect
		Key
		Body
	End Enum

#End Region

#Region "変数定義"

	''' <summary>
	''' Holds one input rule per text box, built in InputControl_SetUp; its IsValid gates F11 and
	''' its GotError event feeds Servants_GotError.
	''' </summary>
	Private WithEvents Servants As New DorvaVex.ShadowServants
	''' <summary>
	''' Backing field, written only by the UIPhase setter.
	''' </summary>
	Private _UIPhase As UIPhaseEnum

#End Region

#Region "定数定義"

	Private Const ProgramID As String = "IRYO104"

#End Region

#Region "画面設定関連処理"

	''' <summary>
	''' Form読み込み時処理
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	''' <remarks></remarks>
	Private Sub frmMASTER004_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Try
			' Rules are registered before the first phase change, so the code box already has its
			' check before any mode is chosen.
			Call InputControl_SetUp()
			Program_ID = ProgramID
			' ModeSelect clears and disables both panels and leaves only F1 to F3 active.
			UIPhase = UIPhaseEnum.ModeSelect
			Call Me.F1Button.Focus()
		Catch ex As Exception
			Call IXTADOR.Message.Show("000004", Err.Description)
			Call IXTADOR.ThisSystem.ErrorCenter(ex)
		End Try
	End Sub

#Region "プロパティ定義"
	Private Property UIPhase() As UIPhaseEnum
		Get
			Return _UIPhase
		End Get
		Set(ByVal Value As UIPhaseEnum)
			Try

				' Stored before the panel work, so the new phase stays recorded even if a later
				' step throws and the Catch below reports it.
				_UIPhase = Value
				Select Case Value
					Case UIPhaseEnum.ModeSelect
						' Lets pending window messages run before both panels are cleared.
						Application.DoEvents()

						Call DorvaVex.CorundumWindows.ClearControls(Me.pnlKey.Controls)
						Call DorvaVex.CorundumWindows.ClearControls(Me.pnlBody.Controls)

						Call DorvaVex.CorundumWindows.EnabledControls(False, Me.pnlKey.Controls)
						Call DorvaVex.CorundumWindows.EnabledControls(False, Me.pnlBody.Controls)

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
						Call Me.F1Button.Focus()

					Case UIPhaseEnum.Key

						Call DorvaVex.CorundumWindows.ClearControls(Me.pnlKey.Controls)
						Call DorvaVex.CorundumWindows.ClearControls(Me.pnlBody.Controls)

						Call DorvaVex.CorundumWindows.EnabledControls(True, Me.pnlKey.Controls)
						Call DorvaVex.CorundumWindows.EnabledControls(False, Me.pnlBody.Controls)
						If Not (Mode = IXTADOR.OperationMode.削除) Then
							CheckedEnabledControl()
						End If

						Me.F1Button.Enabled = False
						Me.F2Button.Enabled = False
						Me.F3Button.Enabled = False
						Me.F4Button.Enabled = False
						Me.F5Button.Enabled = False
						Me.F6Button.Enabled = True
						Me.F7Button.Enabled = False
						Me.F8Button.Enabled = False
						Me.F9Button.Enabled = False
						Me.F10Button.Enabled = True
						' F11 is enabled in Key only in 削除 mode.
						Me.F11Button.Enabled = (Mode = IXTADOR.OperationMode.削除)

						Select Case Mode
							Case IXTADOR.OperationMode.新規
								Me.F11Button.Text = "保存"
								Dim Command As String
								Dim Reader As OleDb.OleDbDataReader
								Dim Code As Long
								' Proposes the next code as the largest existing code plus one. An
								' empty table gives a NULL maximum and so code 1; codes 1, 2 and 7
								' give 8.
								Command = " SELECT Max(TU04_DOCTOR_CODE) AS CODEの最大 FROM TU04_DOCTOR_TABLE"
								Reader = DorvaVex.DataBase.ExecuteReader(Command, IXTADOR.ThisSystem.Connect())
								If Reader.Read() = False Then
									Code = 1
									Reader.Close()
								ElseIf IsDBNull(Reader.Item("CODEの最大")) Then
									Code = 1
								Else
									Code = Reader.Item("CODEの最大") + 1
								End If

								Reader.Close()
								' The proposed code is only placed in the box;
								' txtAiteiryo_Code_Check still checks that it is unused when the
								' user confirms it.
								txtISI_Code.Text = Code
								Call txtISI_Code.Focus()
							Case IXTADOR.OperationMode.訂正
								Call txtISI_Code.Focus()
								Me.F11Button.Text = "保存"
							Case IXTADOR.OperationMode.削除
								Call txtISI_Code.Focus()
								Me.F11Button.Text = "削除"
						End Select
					Case UIPhaseEnum.Body
						Call DorvaVex.CorundumWindows.EnabledControls(False, Me.pnlKey.Controls)
						' Body fields become editable except in 削除 mode, where they only display
						' the loaded row.
						Call DorvaVex.CorundumWindows.EnabledControls(Not (Mode = IXTADOR.OperationMode.削除), Me.pnlBody.Controls)
						If Not (Mode = IXTADOR.OperationMode.削除) Then
							CheckedEnabledControl()
							Me.F11Button.Text = "保存"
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
						' F10 and F11 are the only function keys left active in Body.
						Me.F11Button.Enabled = True

				End Select
			Catch ex As Exception
				Call IXTADOR.Message.Show("000004", Err.Description)
				Call IXTADOR.ThisSystem.ErrorCenter(ex)
			End Try
		End Set
	End Property

#End Region

#Region "Formのコントロールの設定"
	''' <summary>
	''' Formのコントロールの設定
	''' </summary>
	''' <remarks></remarks>
	''' <history>
	''' 2004/01/30 新規作成
	''' </history>
	Private Sub InputControl_SetUp()

		Try
			' Clearing first keeps a repeated call from registering the same rules twice.
			Call ((Servants)).Clear()

			Dim SHServant As DorvaVex.ShadowServant
			' The code box takes at most 6 half-width alphanumerics, must not be empty, and is
			' checked by txtAiteiryo_Code_Check. Later queries convert this text with CLng, so a
			' non-numeric code raises an exception that the surrounding Catch blocks report.
			SHServant = New DorvaVex.ShadowServant(Me.txtISI_Code, 6, DorvaVex.InputType.半角英数字, AddressOf txtAiteiryo_Code_Check)
			Me.txtISI_Code.MaxLength = 6
			SHServant.AllowEmpty = False
			SHServant.EnterCheck = True
			Call ((Servants)).Add(SHServant)

			' Name and kana each accept up to 40 full-width characters and must not be empty.
			SHServant = New DorvaVex.ShadowServant(Me.txtISI_Name, 40, DorvaVex.InputType.全角, AddressOf txtAiteiryo_Name_Check)
			Me.txtISI_Name.MaxLength = 40
			SHServant.AllowEmpty = False
			Call ((Servants)).Add(SHServant)

			SHServant = New DorvaVex.ShadowServant(Me.txtISI_Kana, 40, DorvaVex.InputType.全角, AddressOf txtAiteiryo_Kana_Check)
			Me.txtISI_Kana.MaxLength = 40
			SHServant.AllowEmpty = False
			Call ((Servants)).Add(SHServant)

		Catch ex As Exception
			Call IXTADOR.Message.Show("000004", Err.Description)
			Call IXTADOR.ThisSystem.ErrorCenter(ex)
		End Try

	End Sub
#End Region

#End Region

#Region "検索入力処理"

	''' <summary>
	''' 医師コード入力後
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	''' <remarks></remarks>
	''' <history>
	''' 2004/01/30 新規作成
	''' </history>
	Private Sub txtAiteiryo_Code_Check(ByVal sender As Object, ByVal e As DorvaVex.HyperCheckEventArgs)
		Try

			Dim ne As New DorvaVex.HyperCheckEventArgs(False, False)

			' In 新規 mode the code must not exist yet. A nonzero COUNT(*) prepares message 000011
			' and cancels, leaving the key panel as it is.
			If Mode = IXTADOR.OperationMode.新規 Then
				Dim count As Integer
				count = DorvaVex.DataBase.ExecuteScalar("COUNT(*)", "TU04_DOCTOR_TABLE", "TU04_DOCTOR_CODE = " & CLng(Me.txtISI_Code.Text), IXTADOR.ThisSystem.Connect)

				If count <> 0 Then
					' The message is only prepared here with the sender as its control; showing it
					' is left to the caller, as F6 does when Cancel is set.
					DorvaVex.MessageBase.Control = sender : IXTADOR.Message.Code = "000011"
					e.Cancel = True   'キャンセル
					Exit Sub
				End If
			End If

			' The key panel is locked before the lookup and re-enabled only when the row is
			' missing, so the code can be typed again.
			Call DorvaVex.CorundumWindows.EnabledControls(False, Me.pnlKey.Controls)
			Me.txtISI_Code.Focus()
			' Rows are loaded only for 訂正 and 削除, since a 新規 code has no row yet.
			If UIPhase = UIPhaseEnum.Key Or Mode = IXTADOR.OperationMode.削除 Then
				If Mode <> IXTADOR.OperationMode.新規 Then
					If Not DataSet(Me.txtISI_Code.Text) Then
						DorvaVex.MessageBase.Control = sender : IXTADOR.Message.Code = "000001"
						Call DorvaVex.CorundumWindows.EnabledControls(True, Me.pnlKey.Controls)   'コードを入れ直せるように
						e.Cancel = True   'キャンセル
						Exit Sub
					End If
				End If
			End If

			' Body enables the body fields, except in 削除, and leaves F10 and F11 active.
			UIPhase = UIPhaseEnum.Body

			' 状態が"削除"の場合
			If Mode = IXTADOR.OperationMode.削除 Then
				' In 削除 the body fields are read-only, so focus moves straight to F11.
				Call Me.F11Button.Focus()
				Exit Sub
			End If

			Me.txtISI_Code.Focus()

			Me.txtISI_Name.Focus()

		Catch ex As Exception
			Call IXTADOR.Message.Show("000004", Err.Description)
			Call IXTADOR.ThisSystem.ErrorCenter(ex)
		End Try

	End Sub

	''' <summary>
	''' 医師名入力後
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	''' <remarks></remarks>
	''' <history>
	''' 2007/06/02 新規作成
	''' </history>
	Private Sub txtAiteiryo_Name_Check(ByVal sender As Object, ByVal e As DorvaVex.HyperCheckEventArgs)

	End Sub

	''' <summary>
	''' 医師カナ入力後
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	''' <remarks></remarks>
	''' <history>
	''' 2007/06/02 新規作成
	''' </history>
	Private Sub txtAiteiryo_Kana_Check(ByVal sender As Object, ByVal e As DorvaVex.HyperCheckEventArgs)

	End Sub

#End Region

#Region "DB関連処理"

	''' <summary>
	''' データセット
	''' </summary>
	''' <param name="OpCode">操作対象としている医師コード</param>
	''' <returns>成功時True 失敗時False</returns>
	''' <remarks></remarks>
	''' <history>
	''' 2004/01/30 新規作成
	''' </history>
	Private Function DataSet(ByVal OpCode As String) As Boolean
		' Reads the row whose code matches the code box and copies name and kana into the body
		' fields, with Nz turning NULL columns into empty strings. It returns False when no row
		' matches, and also after an exception, because the function then ends with Boolean's
		' default value; the caller shows 000001 in both cases.
		Try
			Dim Command As String
			Dim Reader As OleDb.OleDbDataReader

			Command = " SELECT * FROM TU04_DOCTOR_TABLE WHERE "
			' The text is converted to a number for the WHERE clause; "0012" becomes 12.
			Command = Command & " TU04_DOCTOR_CODE = " & CLng(Me.txtISI_Code.Text)
			Reader = DorvaVex.DataBase.ExecuteReader(Command, IXTADOR.ThisSystem.Connect())

			If Reader.Read() = False Then
				Reader.Close()
				Return False
			End If

			Me.txtISI_Name.Text = DorvaVex.Corundum.Nz(Reader.Item("TU04_DOCTOR_NAME"), "")
			Me.txtISI_Kana.Text = DorvaVex.Corundum.Nz(Reader.Item("TU04_KANA_DOCTOR_NAME"), "")

			Reader.Close()

			Return True
		Catch ex As Exception
			Call IXTADOR.Message.Show("000004", Err.Description)
			Call IXTADOR.ThisSystem.ErrorCenter(ex)
		End Try
	End Function

	''' <summary>
	''' 新規データ追加
	''' </summary>
	''' <returns>成功時 True 失敗時False</returns>
	''' <remarks></remarks>
	''' <history>
	''' 2004/01/30 新規作成
	''' </history>
	Public Function DataInsert() As Boolean
		' Writes the three fields in one transaction: an INSERT in 新規 mode, otherwise an UPDATE
		' for the row with the code in the box. Returns True after commit; on failure it rolls
		' back and returns the default False.
		Dim Connect As OleDb.OleDbConnection
		Connect = IXTADOR.ThisSystem.Connect

		Call Connect.Open()
		Dim trn As OleDb.OleDbTransaction
		trn = Connect.BeginTransaction()

		Try
			' コマンド設定
			Dim cmd As New OleDb.OleDbCommand
			cmd.Connection = trn.Connection
			cmd.Transaction = trn

			Dim SQL As New DorvaVex.SQLGenerater("TU04_DOCTOR_TABLE")
			Dim t_Master As New IXTADOR.Master


			Dim strCommand As String
			Call IXTADOR.Message.Clear()
			Call SQL.Clear()
			Dim WorkTime As Date
			WorkTime = DorvaVex.DataBase.GetServerDateTime(IXTADOR.ThisSystem.Connect)

			' Each column is registered with its VariantType together with the text box value.
			SQL("TU04_DOCTOR_CODE", VariantType.Long) = Me.txtISI_Code.Text
			SQL("TU04_DOCTOR_NAME", VariantType.String) = Me.txtISI_Name.Text
			SQL("TU04_KANA_DOCTOR_NAME", VariantType.String) = Me.txtISI_Kana.Text


			If Mode = IXTADOR.OperationMode.新規 Then
				strCommand = SQL.GetInsertCommand()
			Else
				strCommand = SQL.GetUpdateCommand("TU04_DOCTOR_CODE= " & CLng(Me.txtISI_Code.Text))
			End If
			cmd.CommandText = strCommand

			cmd.ExecuteNonQuery()

			' コミット
			Call trn.Commit()
			Call trn.Dispose()


			' The connection is closed and disposed here, after commit.
			Call Connect.Close()
			Call Connect.Dispose()

			Return True

		Catch ex As Exception
			Call IXTADOR.Message.Show("000004", Err.Description)
			' Undoes the pending write so a failed insert or update leaves the table unchanged.
			If trn IsNot Nothing Then
				' ロールバック
				Call trn.Rollback()
				Call trn.Dispose()
			End If
			Call IXTADOR.ThisSystem.ErrorCenter(ex)
			' Leaves the result at False, so F11 shows no completion message.
			Exit Function
		End Try
	End Function

	''' <summary>
	''' データ削除
	''' </summary>
	''' <history>
	''' 2004/01/30 新規作成
	''' </history>
	Public Function DataDelete() As Boolean
		' Deletes the row whose code matches the code box inside a transaction. Returns True after
		' commit; on failure it rolls back, closes the connection if it is open, and returns the
		' default False without showing a message.
		Dim Connect As OleDb.OleDbConnection
		Connect = IXTADOR.ThisSystem.Connect

		Dim Command As String
		' Starts as Nothing so the Catch can tell whether a transaction was begun; a CLng failure
		' happens before Open.
		Dim trn As OleDb.OleDbTransaction = Nothing

		Try

			Command = "DELETE FROM TU04_DOCTOR_TABLE"

			Command = Command & " WHERE "
			Command = Command & " TU04_DOCTOR_CODE= " & CLng(Me.txtISI_Code.Text)

			Call Connect.Open()
			trn = Connect.BeginTransaction()

			' コマンド設定
			Dim cmd As New OleDb.OleDbCommand
			cmd.Connection = trn.Connection
			cmd.Transaction = trn
			cmd.CommandText = Command

			cmd.ExecuteNonQuery()
			Call trn.Commit()
			Call trn.Dispose()

			Call Connect.Close()
			Call Connect.Dispose()

			Return True
		Catch ex As Exception
			If trn IsNot Nothing Then
				Call trn.Rollback()
				Call trn.Dispose()
			End If

			' The connection is closed only if Open was reached.
			If Connect.State = ConnectionState.Open Then
				Call Connect.Close()
				Call Connect.Dispose()
			End If
			Exit Function
		End Try

	End Function

#End Region

#Region "ファンクション処理"

	''' <summary>
	''' F1ボタン押下処理
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	''' <history>
	''' 2005/03/31 ボタン名称統一・処理一部削除・Format前に処理
	''' </history>
	''' <remarks></remarks>
	Private Sub frmMASTER004_F1Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F1Process
		' Mode is set before UIPhase because the setter reads it to choose the buttons and to
		' propose the next code.
		Mode = IXTADOR.OperationMode.新規
		UIPhase = UIPhaseEnum.Key
		Call txtISI_Code.Focus()
	End Sub

	''' <summary>
	''' F2ボタン押下処理
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	''' <history>
	''' 2005/03/31 ボタン名称統一・処理一部削除・Format前に処理
	''' </history>
	''' <remarks></remarks>
	Private Sub frmMASTER004_F2Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F2Process
		Mode = IXTADOR.OperationMode.訂正
		UIPhase = UIPhaseEnum.Key
	End Sub

	''' <summary>
	''' F3ボタン押下処理
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	''' <history>
	''' 2005/03/30 ボタン名称統一
	''' </history>
	''' <remarks></remarks>
	Private Sub frmMASTER004_F3Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F3Process
		Mode = IXTADOR.OperationMode.削除
		UIPhase = UIPhaseEnum.Key
	End Sub

	''' <summary>
	''' F10ボタン押下処理
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	''' <history>
	''' 2005/03/31 ボタン名称統一・処理一部削除・Format前に処理
	''' </history>
	''' <remarks></remarks>
	Private Sub frmMASTER004_F10Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F10Process
		Try

			' After confirmation it steps back one level: Key goes to ModeSelect with mode 初期;
			' Body goes to ModeSelect in 新規 and back to Key otherwise, so another code can be
			' entered; ModeSelect does nothing.
			If IXTADOR.Message.Confirm("000006", "取消") = DialogResult.No Then Exit Sub

			Select Case UIPhase
				Case UIPhaseEnum.ModeSelect
				Case UIPhaseEnum.Key
					Mode = IXTADOR.OperationMode.初期
					UIPhase = UIPhaseEnum.ModeSelect
				Case UIPhaseEnum.Body
					If Mode = IXTADOR.OperationMode.新規 Then
						Mode = IXTADOR.OperationMode.初期
						UIPhase = UIPhaseEnum.ModeSelect
					Else
						UIPhase = UIPhaseEnum.Key
					End If
			End Select
		Catch ex As Exception
			Call IXTADOR.Message.Show("000004", Err.Description)
			Call IXTADOR.ThisSystem.ErrorCenter(ex)
		End Try
	End Sub

	''' <summary>
	''' F6ボタン押下処理
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	''' <history>
	''' 2005/03/30 ボタン名称統一
	''' </history>
	''' <remarks></remarks>
	Private Sub frmMASTER004_F6Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F6Process
		' F6検索処理
		Dim ne As New DorvaVex.HyperCheckEventArgs(False, False)
		' Opens the search form; when the search is not cancelled, the chosen code is put in the
		' box and run through the same check as typed input.
		Call IXTADOR.SeachControl.Start(my.Forms.frmDOC_Search.Name)
		If IXTADOR.SeachRresult.SeachNotCancel Then
			Me.txtISI_Code.Text = IXTADOR.SeachRresult.Code()
			Call txtAiteiryo_Code_Check(sender, ne)
			' A cancelled check only prepares its message, so it is shown and focused here.
			If ne.Cancel Then Call IXTADOR.Message.Show() : Call IXTADOR.Message.Focus()
		End If
	End Sub

	''' <summary>
	''' F11ボタン押下処理
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	''' <history>
	''' 2005/03/31 ボタン名称統一・処理一部削除・Format前に処理
	''' </history>
	''' <remarks></remarks>
	Private Sub frmMASTER004_F11Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F11Process
		Try

			' Every registered input rule must pass before anything is confirmed or written.
			If Servants.IsValid = False Then
				Call IXTADOR.Message.Show()
				Call IXTADOR.Message.Focus()
				Exit Sub
			End If

			Dim opString As String
			opString = "保存"
			' In 印刷 mode a print dialog takes the place of the confirmation, and a cancel result
			' stops here.
			If Mode = IXTADOR.OperationMode.印刷 Then
				Dim Print As frmPrintMessage
				Print = New frmPrintMessage
				Print.ShowDialog()
				If cPrintResalt.PrintResalt = ENUM_PRINT_RESALT.RESALT_Cancel Then
					Exit Sub
				End If
			Else
				If Mode = IXTADOR.OperationMode.削除 Then
					opString = "削除"
				End If
				' The confirmation names the operation: 保存, or 削除 in 削除 mode.
				If IXTADOR.Message.Confirm("000006", opString) = DialogResult.No Then Exit Sub
			End If

			Dim ret As Boolean
			If Mode = IXTADOR.OperationMode.削除 Then
				ret = DataDelete()    ' データ削除処理を行う
				If ret = True Then
					Call IXTADOR.Message.Show("000016", "医師コード:" & Me.txtISI_Code.Text)
				End If
			Else
				ret = DataInsert()
				If ret = True Then
					Call IXTADOR.Message.Show("000014", "医師コード:" & Me.txtISI_Code.Text)
				End If
			End If

			' Runs whatever the result. Key clears both panels, and in 新規 mode it also proposes
			' the next free code.
			UIPhase = UIPhaseEnum.Key
		Catch ex As Exception
			Call IXTADOR.Message.Show("000004", Err.Description)
			Call IXTADOR.ThisSystem.ErrorCenter(ex)
		End Try
	End Sub

	''' <summary>
	''' F12ボタン押下処理
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	''' <history>
	''' 2005/03/30 ボタン名称統一
	''' </history>
	''' <remarks></remarks>
	Private Sub frmMASTER004_F12Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F12Process
		Try
			' The form is closed and disposed only after the user confirms.
			If IXTADOR.Message.Confirm("000006", "終了") = DialogResult.No Then
				Exit Sub
			End If

			' 終了します。
			Call Me.Close()
			Call Me.Dispose()

		Catch ex As Exception
			Call IXTADOR.Message.Show("000004", Err.Description)
			Call IXTADOR.ThisSystem.ErrorCenter(ex)
		End Try
	End Sub

#End Region

#Region "エラー時処理"

	''' <summary>
	''' エラー時処理
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	''' <remarks></remarks>
	''' <history>
	''' 2004/01/30 新規作成
	''' </history>
	Private Sub Servants_GotError(ByVal sender As Object, ByVal e As DorvaVex.ShadowServantsGotErrorArgs) Handles Servants.GotError
		' Errors are shown unless the mode is 削除 and the phase is not Key; in 削除 Body, where
		' fields are read-only, nothing is shown.
		If Mode <> IXTADOR.OperationMode.削除 Or UIPhase = UIPhaseEnum.Key Then
			Call IXTADOR.Message.Show()
			Call IXTADOR.Message.Focus()
		End If
	End Sub


#End Region

#Region "編集制御関連処理"

	''' <summary>
	''' チェック次第にEnableが動的に変わるコントロールの設定処理
	''' </summary>
	Private Sub CheckedEnabledControl()
		Dim Sender As Object
		Dim e As EventArgs
		Sender = New Object
		e = New EventArgs
	End Sub
#End Region

End Class
