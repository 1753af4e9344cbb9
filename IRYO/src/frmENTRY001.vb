' Edits one referral letter record in table TEIKYO_T for the patient chosen on frmMain. Load reads
' the doctor list and the server date, then uses frmMain.g_Mode to start a new, edit or copy
' session. The UIPhase property switches the screen between a Key phase and a Body phase. In the
' Key phase only the document-number boxes and search are open; in the Body phase the detail tabs
' and the save and print keys are open. The number checks call DataSet and move to Body when a row
' exists. F6 finds a number and feeds it into those checks, F5 prints, and F11 saves through
' DataInsert, then prints and stores the KEI choices in the INI file that Load reads for new
' documents.
Imports IXTADOR
Imports MW.ThisSystem
Imports DorvaVex.Guardian
Imports DorvaVex.DataBase
Imports DorvaVex.Corundum
Imports DorvaVex.CorundumWindows

Partial Public Class frmENTRY001
    Inherits IXTADOR.FormBase

    ''' <summary>
    ''' Backing field for UIPhase; the number check routines read it through the property to decide
    ''' whether a document number should be looked up.
    ''' </summary>
    Private _UIPhase As UIPhaseEnum
    ''' <summary>
    ''' Copied into the base form's Program_ID during Load.
    ''' </summary>
    Private Const ProgramID As String = "IRYO001"
    ''読み込んだシステム日付
    Private SysDateTime As DateTime

    ''' <summary>
    ''' Filled in Load with the TU04_DOCTOR_NAME of each doctor row in code order; DataSet later
    ''' replaces its text with the record's MOTO_ISHI.
    ''' </summary>
    Friend WithEvents cmbIryoDr As System.Windows.Forms.ComboBox
    Friend WithEvents cmbKEI2 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' cmbKEI1 and cmbKEI2 are prefilled from the SYSTEM section of the system INI file in new mode
    ''' and written back there after each F11 run, so the last choice carries over to the next new
    ''' document.
    ''' </summary>
    Friend WithEvents cmbKEI1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSAKI_KA As System.Windows.Forms.ComboBox
    Friend WithEvents txtKEIKA As System.Windows.Forms.TextBox
    Friend WithEvents lblKANNAME As System.Windows.Forms.Label
    ''' <summary>
    ''' lblKANID and lblKANNAME only show the code and name copied from frmMain's text boxes in
    ''' Load.
    ''' </summary>
    Friend WithEvents lblKANID As System.Windows.Forms.Label

#Region "フォームボタンイベント処理"
    ''' <summary>
    ''' フォームロードイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmENTRY001_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ''読込総件数
        Dim TotalCnt As Integer
        ''SQL文字列
        Dim SQLStr As String
        ''レコード
        Dim rrs As OleDb.OleDbDataReader

        ' Passed to the check routines so they have an object on which to set Cancel; Load does
        ' not look at it afterwards.
        Dim ha As New DorvaVex.HyperCheckEventArgs(False, False)
        Try

            ' Servants must be registered before the mode switch below, which looks up the
            ' document-number servants by control name to set AllowEmpty.
            InputControl_SetUp()

            Program_ID = Me.ProgramID
            ' 記入日の初期値（新規・複写）はサーバの日付
            SysDateTime = DorvaVex.DataBase.GetServerDateTime(ThisSystem.Connect)

            Me.lblKANID.Text = frmMain.txtCode.Text
            Me.lblKANNAME.Text = frmMain.txtName.Text

            SQLStr = " SELECT * FROM TU04_DOCTOR_TABLE ORDER BY TU04_DOCTOR_CODE"
            rrs = DorvaVex.DataBase.ExecuteReader(SQLStr, ThisSystem.Connect)

            While rrs.Read
                ' TotalCnt only marks the first row: with three doctors the combo text is the
                ' first name and the list holds three items, while an empty table leaves the combo
                ' blank.
                TotalCnt = TotalCnt + 1
                '一件目はコントロールにセット
                If TotalCnt = 1 Then
                    cmbIryoDr.Text = Nz(rrs("TU04_DOCTOR_NAME"), "")
                End If
                '読み込みデータをコンボボックスに設定
                cmbIryoDr.Items.Add(Nz(rrs("TU04_DOCTOR_NAME"), ""))

            End While
            rrs.Close()

            '選択された項目に応じた画面にする
            Select Case frmMain.g_Mode
                ' New: both number boxes may stay empty, and the form goes straight to Body
                ' without the Key branch that clears the key panel. F5 is switched off only after
                ' UIPhase is set, because the Body branch of the setter enables it.
                Case 1 '新規
                    Me.Mode = OperationMode.NEW
                    Me.Servants(Me.txtBunsho.Name).AllowEmpty = True
                    Me.Servants(Me.txtCopyBunsho.Name).AllowEmpty = True
                    UIPhase = UIPhaseEnum.Body
                    Me.F5Text = ""
                    Me.F5Button.Enabled = False
                    'フォームの初期設定に選択された依頼医と学歴区分をすぐにセット
                    cmbIryoDr.Text = frmMain.cmbIryoDr.Text
                    '診療情報提供書フォームの推薦学歴区分は入学を優先
                    Me.cmbKEI1.Text = DorvaVex.CIni.Read("SYSTEM", "SAKI_KEI1", ThisSystem.ini.FileName, False)
                    ' Both KEI values come from the INI keys that F11 writes, so a new document
                    ' starts with the last values used.
                    Me.cmbKEI2.Text = DorvaVex.CIni.Read("SYSTEM", "SAKI_KEI2", ThisSystem.ini.FileName, False)


                Case 2 '修正
                    Me.Mode = OperationMode.EDIT
                    Me.Servants(Me.txtBunsho.Name).AllowEmpty = False
                    Me.Servants(Me.txtCopyBunsho.Name).AllowEmpty = True
                    ' Edit: the existing number is required. It is put into txtBunsho after
                    ' UIPhase = Key because the Key branch clears every control in pnlKey, so
                    ' setting it earlier would be wiped. The check then loads the record and moves
                    ' to Body.
                    UIPhase = UIPhaseEnum.Key
                    Me.txtBunsho.Text = frmMain.g_BnNO
                    txtBunsho_Check(sender, ha)
                ' Copy: the source number goes in txtCopyBunsho, which must not be empty, while
                ' txtBunsho may be. DataSet fills the form from the source and, in COPY mode,
                ' resets the entry date to the server date.
                Case 3 '複写

                    Me.Mode = OperationMode.COPY
                    Me.Servants(Me.txtBunsho.Name).AllowEmpty = True
                    Me.Servants(Me.txtCopyBunsho.Name).AllowEmpty = False
                    UIPhase = UIPhaseEnum.Key
                    Me.txtCopyBunsho.Text = frmMain.g_BnNO
                    txtCopyBunsho_Check(sender, ha)


                    ' Same ordering as new mode: F5 is disabled after the check's switch to Body
                    ' has enabled it.
                    Me.F5Text = ""
                    Me.F5Button.Enabled = False
            End Select

        Catch ex As Exception

            ' Any failure during load shows message 000004 with the error text and hands the
            ' exception to ErrorCenter; the form stays in whatever state it had reached.
            Message.Show("000004", Err.Description)
            ErrorCenter(ex)
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' F5ボタン（印刷）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmENTRY001_F5Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F5Process
        Dim PPrinterName As String
        Dim MsgPrintName As String

        Try

            'フォーカスのあったコントロールを設定
            If Not Me.Servants.IsValid() Then
                ' Servants.IsValid runs the registered servant checks; on failure the pending
                ' message is shown and focused and nothing is printed.
                Message.Show()
                Message.Focus()
                Exit Sub
            End If

            MsgPrintName = "保存"

            'INIファイルからプリンタ情報を読込
            PPrinterName = DorvaVex.CIni.Read("RPT001", "PrinterName", ThisSystem.PrinterIni.FileName, False)


            Dim frm As New frmPrintMessage

            ' The printer name from the RPT001 section is placed in cPrintResalt before the dialog
            ' opens. After ShowDialog returns, the choice and the chosen printer are read back
            ' from the same object, so the dialog and this handler exchange data through it.
            cPrintResalt.PrintResalt_SelectPrinter = PPrinterName

            '印刷確認メッセージ表示
            frm.ShowDialog()

            If cPrintResalt.PrintResalt = ENUM_PRINT_RESALT.RESALT_Cancel Then
                Exit Sub
            End If

            ' Print uses the printer left in PrintResalt_SelectPrinter, and PDF uses PDFData. The
            ' list flag for the number in txtBunsho is updated only when the output routine
            ' returns True, and any other dialog result does nothing.
            If cPrintResalt.PrintResalt = ENUM_PRINT_RESALT.RESALT_Print Then
                If PrintData(cPrintResalt.PrintResalt_SelectPrinter) Then
                    Update_List_Flg(Me.txtBunsho.Text)
                End If
            ElseIf cPrintResalt.PrintResalt = ENUM_PRINT_RESALT.RESALT_PDF Then
                If PDFData() Then
                    Update_List_Flg(Me.txtBunsho.Text)
                End If
            End If

        Catch ex As Exception

            Message.Show("000004", Err.Description)
            ErrorCenter(ex)
            Exit Sub
        End Try
    End Sub
    Private Sub frmENTRY001_F6Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F6Process
        'フォーカスのあったコントロールを設定
        Dim ha As New DorvaVex.HyperCheckEventArgs(False, False)
        Dim col As New Collection
        '診療情報Or推薦書状
        If Me.Tab.SelectedIndex() = 0 Then
            ' The search form depends on the tab: index 0 opens frmBUNSHO_Search and any other
            ' index opens frmBUNSHO_Search2. If the search was not cancelled, the returned 文書番号
            ' goes into txtCopyBunsho in COPY mode or into txtBunsho otherwise. The matching check
            ' then runs as if the number had been typed, which loads the record and moves to Body.
            SeachControl.Start(frmBUNSHO_Search.Name, Me.Name, col)

            If Me.Mode() = OperationMode.COPY Then

                If SeachRresult.SeachNotCancel() = True Then
                    Me.txtCopyBunsho.Text = SeachRresult.Code("文書番号")
                    txtCopyBunsho_Check(sender, ha)
                End If
            Else
                If SeachRresult.SeachNotCancel() = True Then
                    Me.txtBunsho.Text = SeachRresult.Code("文書番号")
                    txtBunsho_Check(sender, ha)
                End If
            End If

        Else
            SeachControl.Start(frmBUNSHO_Search2.Name, Me.Name, col)

            If Me.Mode() = OperationMode.COPY Then

                If SeachRresult.SeachNotCancel() = True Then
                    Me.txtCopyBunsho.Text = SeachRresult.Code("文書番号")
                    txtCopyBunsho_Check(sender, ha)
                End If
            Else
                If SeachRresult.SeachNotCancel() = True Then
                    Me.txtBunsho.Text = SeachRresult.Code("文書番号")
                    txtBunsho_Check(sender, ha)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' F11ボタン（処理実行・保存・削除）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmENTRY001_F11Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F11Process
        Dim PPrinterName As String
        Dim MsgPrintName As String

        ' Unlike F5, this handler saves first. After validation and the frmUpdateMessage dialog,
        ' DataInsert runs, and print or PDF follows only when it returned True and the dialog
        ' chose that option.
        Try
            'フォーカスのあったコントロールを設定
            If Not Me.Servants.IsValid() Then
                Message.Show()
                Message.Focus()
                Exit Sub
            End If


            MsgPrintName = "保存"

            'INIファイルからプリンタ情報を読込
            PPrinterName = DorvaVex.CIni.Read("RPT001", "PrinterName", ThisSystem.PrinterIni.FileName, False)


            Dim frm As New frmUpdateMessage

            ' Same hand-off as F5, through cUpdateResalt: the printer is stored before the dialog
            ' and the choice is read from it afterwards.
            cUpdateResalt.UpdateResalt_SelectPrinter = PPrinterName

            '印刷確認メッセージ表示
            frm.ShowDialog()

            If cUpdateResalt.UpdateResalt = ENUM_UPDATE_RESALT.RESALT_UpdateCancel Then
                Exit Sub

            End If

            ' When DataInsert returns False, nothing is printed, no success message appears and
            ' the mode stays as it is; the INI write below still runs.
            If DataInsert() = True Then

                If cUpdateResalt.UpdateResalt = ENUM_UPDATE_RESALT.RESALT_UpdatePrint Then
                    If PrintData(cUpdateResalt.UpdateResalt_SelectPrinter) = True Then
                        Update_List_Flg(Me.txtBunsho.Text)
                    End If
                ElseIf cUpdateResalt.UpdateResalt = ENUM_UPDATE_RESALT.RESALT_UpdatePDF Then
                    If PDFData() = True Then
                        Update_List_Flg(Me.txtBunsho.Text)
                    End If
                End If
                ' Message 000014 reports txtBunsho, so it shows the number as it stands after
                ' DataInsert.
                Message.Show("000014", "文書番号:" & Me.txtBunsho.Text)
                ' 保存した文書はこの後「修正」：もう一度保存しても新しい番号を取らない
                If Me.Mode = OperationMode.NEW Or Me.Mode = OperationMode.COPY Then Me.Mode = OperationMode.EDIT
            End If

            ' The KEI choices are saved on every F11 run that passes the cancel check, whether or
            ' not the save succeeded; Load reads them back for new documents.
            Dim bufCalc As Integer
            ''推薦学歴区分の選択内容をINIファイルに書き込み
            bufCalc = (g_fnc_INIWRITE(ThisSystem.ini.FileName, "SYSTEM", "SAKI_KEI1", Me.cmbKEI1.Text))
            bufCalc = (g_fnc_INIWRITE(ThisSystem.ini.FileName, "SYSTEM", "SAKI_KEI2", Me.cmbKEI2.Text))

        Catch ex As Exception

            Message.Show("000004", Err.Description)
            ErrorCenter(ex)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' F12ボタン（終了）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmENTRY001_F12Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F12Process
        Try
            ' Only a No answer to confirmation 000006 keeps the form open; any other answer closes
            ' and disposes it.
            If Message.Confirm("000006", "終了") = DialogResult.No Then
                Exit Sub
            End If

            'フォームクローズ
            Me.Close()
            Me.Dispose()
        Catch ex As Exception
            Message.Show("000004", Err.Description)
            ErrorCenter(ex)
            Exit Sub
        End Try
    End Sub
#End Region



#Region "Servants"
    ''' <summary>
    ''' Holds one ShadowServant for each validated input. InputControl_SetUp fills it, and IsValid
    ''' in F5 and F11 runs the checks.
    ''' </summary>
    Private WithEvents Servants As New DorvaVex.ShadowServants
    ''' <summary>
    ''' Raised by Servants when a check fails. It shows the message prepared by the failing check,
    ''' such as code 000001 set by the document-number checks, and calls Message.Focus.
    ''' </summary>
    Private Sub Servants_GotError(ByVal sender As Object, ByVal e As DorvaVex.ShadowServantsGotErrorArgs) Handles Servants.GotError
        Message.Show()
        Message.Focus()
    End Sub

#Region "入力チェック"
    Private Sub txtKanjaCode_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)


    End Sub


#End Region
#End Region
#Region "UIPhase設定"
#Region "UIPhase状態設定"
    ''' <summary>
    ''' Setting UIPhase reconfigures the screen at once: which panels are cleared and enabled, which
    ''' function keys work and what F11 says. Reading it changes nothing.
    ''' </summary>
    Private Property UIPhase() As UIPhaseEnum
        Get
            Return _UIPhase
        End Get
        Set(ByVal Value As UIPhaseEnum)
            ' The tab index on entry is saved and put back at the end. The branches select
            ' TabPage1 first, and the final assignment decides which tab remains shown.
            Dim ActiveTab As Integer

            '選択されたタブのインデックスを保存
            ActiveTab = Tab.SelectedIndex()
            Try

                _UIPhase = Value

                '初期状態(タブ・キー一覧を押した後の状態)
                Select Case Value
                    ' ModeSelect: everything is cleared and locked, F1 to F5 are available, and
                    ' the entry date is reset to the server date read in Load.
                    Case UIPhaseEnum.ModeSelect
                        'キーコンポーネント
                        Application.DoEvents()
                        Call ClearControls(Me.pnlKey.Controls)

                        '明細コントロールの初期化を行います
                        Call ClearControls(Me.Tab.Controls)

                        '各コンポーネントの使用可否
                        Call EnabledControls(False, Me.pnlKey.Controls)
                        Call EnabledControls(False, Me.Tab.Controls)

                        'メインパネル上のキーコンポーネントを操作不能に設定            
                        Me.txtKinyubi.Enabled = False


                        'Tabの状態
                        Me.Tab.SelectedTab = TabPage1

                        'ファンクションコンポーネントの使用可否
                        Me.F1Button.Enabled = True
                        Me.F2Button.Enabled = True
                        Me.F3Button.Enabled = True
                        Me.F4Button.Enabled = True
                        Me.F5Button.Enabled = True
                        Me.F6Button.Enabled = False
                        Me.F7Button.Enabled = False
                        Me.F8Button.Enabled = False
                        Me.F9Button.Enabled = False
                        Me.F10Button.Enabled = False
                        Me.F11Button.Enabled = False

                        Me.txtKinyubi.Value = SysDateTime.Date

                    ' Key: controls are cleared, the key panel is opened and the detail tabs are
                    ' locked, so only a document number can be entered; F6 search and F10 are
                    ' enabled.
                    Case UIPhaseEnum.Key

                        'キーコンポーネント
                        Call ClearControls(Me.pnlKey.Controls)

                        '明細コントロールの初期化を行います
                        Call ClearControls(Me.Tab.Controls)

                        '各コンポーネントの使用可否
                        Call EnabledControls(True, Me.pnlKey.Controls)
                        Call EnabledControls(False, Me.Tab.Controls)

                        'メインパネル上のキーコンポーネントを操作不能に設定            
                        Me.txtKinyubi.Enabled = False

                        'チェックボタンなどの使用可否を行います
                        CheckedEnabledControl()


                        'Tabの状態
                        Me.Tab.SelectedTab = TabPage1
                        Me.txtKinyubi.Value = SysDateTime.Date
                        'ファンクションコンポーネントの使用可否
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
                        ' The first = assigns and the rest compare, so in the Key phase F11 is
                        ' enabled only for print or delete modes.
                        Me.F11Button.Enabled = Me.Mode = OperationMode.PRN Or Me.Mode = OperationMode.DEL
                        ' For each mode the unused number box is locked and focus goes to the one
                        ' that must be filled; NEW leaves both open.
                        Select Case Me.Mode
                            Case OperationMode.NEW
                                Me.F11Button.Text = "保存"
                            Case OperationMode.COPY
                                Me.txtBunsho.Enabled = False
                                Me.txtCopyBunsho.Focus()
                                Me.F11Button.Text = "保存"
                            Case OperationMode.EDIT
                                Me.txtCopyBunsho.Enabled = False
                                Me.txtBunsho.Focus()
                                Me.F11Button.Text = "保存"
                            Case OperationMode.DEL
                                Me.txtCopyBunsho.Enabled = False
                                Me.txtBunsho.Focus()
                                Me.F11Button.Text = "削除"
                            Case OperationMode.PRN
                                Me.txtCopyBunsho.Enabled = False
                                Me.txtBunsho.Focus()
                                Me.F11Button.Text = "印刷"
                            Case Else

                        End Select

                    ' Body: the key panel is locked, and the detail tabs open for editing except
                    ' in delete and print modes, where they stay locked. Body clears nothing, so
                    ' data loaded by DataSet stays visible; F5 and F11 are the enabled keys.
                    Case UIPhaseEnum.Body
                        ' Parsed as (Mode = PRN) = False And (Mode = DEL) = False, so for those
                        ' modes F11 keeps the 削除 or 印刷 label set in the Key phase.
                        If Me.Mode = OperationMode.PRN = False And Me.Mode = OperationMode.DEL = False Then
                            Me.F11Button.Text = "保存"
                        End If

                        Call EnabledControls(False, Me.pnlKey.Controls)
                        Call EnabledControls(Me.Mode = OperationMode.DEL = False And Me.Mode = OperationMode.PRN = False, Me.Tab.Controls)
                        Me.txtKinyubi.Enabled = True

                        If Me.Mode = OperationMode.NEW Or Me.Mode = OperationMode.COPY Or Me.Mode = OperationMode.EDIT Then
                            If Me.Mode() = OperationMode.NEW Then
                                ' Only a new document gets this default TITLE2; edited and copied
                                ' documents keep the TITLE2 loaded by DataSet.
                                Me.cmbTITLE2.Text = "診療情報提供書"
                            End If
                            'チェックボタンなどの使用可否を行います
                            CheckedEnabledControl()
                            Me.Tab.SelectedTab = TabPage1
                        End If


                        Me.F1Button.Enabled = False
                        Me.F2Button.Enabled = False
                        Me.F3Button.Enabled = False
                        Me.F4Button.Enabled = False
                        Me.F5Button.Enabled = True
                        Me.F6Button.Enabled = False
                        Me.F7Button.Enabled = False
                        Me.F8Button.Enabled = False
                        Me.F9Button.Enabled = False
                        Me.F10Button.Enabled = False
                        Me.F11Button.Enabled = True

                End Select
                Me.Tab.SelectedIndex = ActiveTab
            Catch ex As Exception

                Message.Show("000004", Err.Description)
                ErrorCenter(ex)
                Exit Property
            End Try

        End Set
    End Property
#End Region
#End Region
#Region "ShadowServants設定用関数"
#Region "SetUp"
    '#####################################################################################
    Private Sub InputControl_SetUp()
        Try


            ' Clearing first means a second run of the setup starts from an empty set instead of
            ' adding duplicate servants.
            Me.Servants.Clear()
            ' Document numbers allow up to 10 numeric characters, matching the ten-digit padding
            ' in the check routines. MaxLength is set to the same 10 so the box cannot take more
            ' than the servant allows.
            Dim bunshoServant As New DorvaVex.ShadowServant(Me.txtBunsho, 10, DorvaVex.InputType.NumData, AddressOf Me.txtBunsho_Check)
            With bunshoServant
                Me.txtBunsho.MaxLength = 10
                ' AllowEmpty starts True for both number boxes, and Load then makes one of them
                ' required depending on the mode.
                .AllowEmpty = True      '値が空でもOKかどうか
                .EnterCheck = True      '入力チェックを行うかどうか
            End With
            Me.Servants.Add(bunshoServant)
            Dim copyBunshoServant As New DorvaVex.ShadowServant(Me.txtCopyBunsho, 10, DorvaVex.InputType.NumData, AddressOf Me.txtCopyBunsho_Check)
            With copyBunshoServant
                Me.txtCopyBunsho.MaxLength = 10
                .AllowEmpty = True      '値が空でもOKかどうか
                .EnterCheck = True      '入力チェックを行うかどうか
            End With
            Me.Servants.Add(copyBunshoServant)
            ' txtBYOMEI is limited to 92 with the EUCData input type, and its check handler is
            ' txtShutaru_Shogai_Check.
            Dim byomeiServant As New DorvaVex.ShadowServant(Me.txtBYOMEI, 92, DorvaVex.InputType.EUCData, AddressOf Me.txtShutaru_Shogai_Check)
            With byomeiServant
                Me.txtBYOMEI.MaxLength = 92
                .AllowEmpty = True      '値が空でもOKかどうか
            End With
            Me.Servants.Add(byomeiServant)
            ' The long text fields get only a MaxLength of 4000 and no servant, so
            ' Servants.IsValid does not check them.
            Me.txtMOKUTEKI.MaxLength = 4000
            Me.txtREKI.MaxLength = 4000
            Me.txtBYOJO.MaxLength = 4000
            Me.txtKEIKA.MaxLength = 4000
            Me.txtSYOHO.MaxLength = 4000
            Me.txtBiko.MaxLength = 4000

        Catch ex As Exception
            Message.Show("000004", Err.Description)
            ErrorCenter(ex)
            Exit Sub
        End Try
    End Sub
#End Region
#End Region
#Region "入力チェック用"
    Private Sub txtBunsho_Check(ByVal sender As Object, ByVal e As DorvaVex.HyperCheckEventArgs)

        Try
            '文書番を読み込む場合で、"新規","複写"場合
            If (Mid(Trim(Len(Me.txtBunsho.Text)), 1, 1)) = 0 Then
            Else
                ' The test above turns the length into text and compares its first character with
                ' 0. Lengths have no leading zero, so only an empty box (length 0) skips padding.
                ' Otherwise the text is parsed as a number and padded to ten digits, so "123"
                ' becomes "0000000123"; non-numeric text makes CDbl throw and ends in the Catch.
                Me.txtBunsho.Text = Format(CDbl(Me.txtBunsho.Text), "0000000000")
            End If

            '文書存在チェック
            If Me.UIPhase = UIPhaseEnum.Key Or (Me.Mode = OperationMode.DEL Or Me.Mode = OperationMode.PRN) Then
                ' The lookup runs in the Key phase, and in delete or print mode also in the Body
                ' phase. On a miss, the failing control and code 000001 are set for the message
                ' and e.Cancel reports the failure. On a hit, DataSet has already filled the form
                ' and the switch to Body opens it.
                If Not Me.DataSet(txtBunsho.Text) Then
                    DorvaVex.MessageBase.Control = sender
                    Message.Code() = "000001"
                    e.Cancel = True
                    Exit Sub
                Else
                    UIPhase = UIPhaseEnum.Body
                End If
            End If

        Catch ex As Exception
            Message.Show("000004", Err.Description)
            ErrorCenter(ex)
            Exit Sub
        End Try
    End Sub
    Private Sub txtCopyBunsho_Check(ByVal sender As Object, ByVal e As DorvaVex.HyperCheckEventArgs)

        Try
            '文書番を読み込む場合で、"新規","複写"場合
            If (Mid(Trim(Len(Me.txtCopyBunsho.Text)), 1, 1)) = 0 Then
            Else
                ' Same padding rule as txtBunsho_Check.
                Me.txtCopyBunsho.Text = Format(CDbl(Me.txtCopyBunsho.Text), "0000000000")
            End If

            '文書存在チェック
            If Me.UIPhase = UIPhaseEnum.Key Then
                ' Unlike txtBunsho_Check, the lookup runs only in the Key phase, so checking the
                ' copy source again after the body is open does not reload it over the edits.
                If Not Me.DataSet(txtCopyBunsho.Text) Then
                    DorvaVex.MessageBase.Control = sender
                    Message.Code() = "000001"
                    e.Cancel = True
                    Exit Sub
                Else
                    UIPhase = UIPhaseEnum.Body
                End If
            End If

        Catch ex As Exception
            Message.Show("000004", Err.Description)
            ErrorCenter(ex)
            Exit Sub
        End Try
    End Sub
    Private Sub txtName_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)


    End Sub
    Private Sub txtAddress_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)


    End Sub
    ''' <summary>
    ''' Registered in InputControl_SetUp as the check for txtBYOMEI; its empty body adds no rule of
    ''' its own.
    ''' </summary>
    Private Sub txtShutaru_Shogai_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)


    End Sub
    Private Sub txtShutaru_ICD_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)


    End Sub
    Private Sub txtJyutaru_Shogai_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)


    End Sub
    Private Sub txtJyutaru_ICD_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)


    End Sub
    Private Sub txtGappeisho_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)


    End Sub
    Private Sub txtByoreki_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)


    End Sub
    Private Sub txtUtsu_Sonota_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)


    End Sub
    Private Sub txtSou_Sonota_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)


    End Sub
    Private Sub txtGenmou_Sonota_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)


    End Sub
    Private Sub txtSeishin_Sonota_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)


    End Sub
    Private Sub txtTogo_Sonota_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)


    End Sub
    Private Sub txtJodo_Sonota_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)


    End Sub
    Private Sub txtFuan_Sonota_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)


    End Sub
    Private Sub txtKeiren_Sonota_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)


    End Sub
    Private Sub txtBushitsu_Sonota_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)

    End Sub
    Private Sub txtByojo_Jotai_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)

    End Sub
    Private Sub txtToyakuNaiyo_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)

    End Sub
    Private Sub txtChiryoHoshin_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)

    End Sub
    Private Sub txtFukushiRiyo_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)

    End Sub
    Private Sub txtBiko_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)

    End Sub
    Private Sub txtShutaru_Sonota_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)


    End Sub
    Private Sub txtShutaru_Sonota_ICD_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)


    End Sub
    Private Sub txtShiteiHokeni_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)


    End Sub
    Private Sub txtIshi_Kinmunen_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)

    End Sub
    Private Sub txtIshi_Sonota_Ka_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)


    End Sub
    Private Sub txtIshi_SonotaNen_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)


    End Sub
    Private Sub txtKinyubi_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)


    End Sub
#End Region
#Region "DataSet登録"
    ''' <summary>
    ''' Loads the TEIKYO_T row for a document number into the form and returns True. It returns
    ''' False when no row matches, and also after an exception, since Exit Function in the Catch
    ''' returns the Boolean default.
    ''' </summary>
    Private Function DataSet(ByVal BunshoCode As String) As Boolean
        Dim SqlStr As String
        Dim rrs As System.Data.OleDb.OleDbDataReader

        Try
            ' データの取り出し
            SqlStr = " SELECT * FROM TEIKYO_T"
            ' CLng drops the zero padding added by the check routines, so "0000000123" becomes 123
            ' in the WHERE clause.
            SqlStr = SqlStr & " WHERE BUNSHO_NO = " & CLng(BunshoCode)

            rrs = ExecuteReader(SqlStr, ThisSystem.Connect)

            ' Only the first matching row is read.
            If Not rrs.Read Then '一件も該当レコードがなければ抜ける（失敗）
                rrs.Close()
                Return False
            End If

            'フォームにセット
            Me.cmbTITLE1.Text = Nz(rrs("TITLE1"), "")
            ' Each column goes through Nz, so a NULL column shows as empty text instead of raising
            ' an error.
            Me.cmbTITLE2.Text = Nz(rrs("TITLE2"), "")
            Me.txtSAKI_NAME.Text = Nz(rrs("SAKI_NAME"), "")
            Me.cmbSAKI_KA.Text = Nz(rrs("SAKI_KA"), "")
            Me.txtSAKI_ISHI.Text = Nz(rrs("SAKI_ISHI"), "")
            Me.cmbKEI1.Text = Nz(rrs("KEI1"), "")
            Me.cmbKEI2.Text = Nz(rrs("KEI2"), "")
            Me.txtBYOMEI.Text = Nz(rrs("BYOMEI"), "")
            Me.txtMOKUTEKI.Text = Nz(rrs("MOKUTEKI"), "")
            Me.txtREKI.Text = Nz(rrs("REKI"), "")
            Me.txtBYOJO.Text = Nz(rrs("BYOJO"), "")
            Me.txtKEIKA.Text = Nz(rrs("KEIKA"), "")
            Me.txtSYOHO.Text = Nz(rrs("SYOHO"), "")
            Me.txtBiko.Text = Nz(rrs("BIKO"), "")

            Me.cmbIryoDr.Text = Nz(rrs("MOTO_ISHI"), "")
            ' A NULL or zero KINYUBI clears the date text instead of being parsed.
            If Nz(rrs("KINYUBI"), 0) <> 0 Then
                ' The format inserts slashes by digit position, so an eight-digit value is split
                ' 4/2/2 into the yyyy/MM/dd shape used elsewhere on this form.
                ' 日付は Value に入れる（Mono の DateTimePicker.Text は表示の形式でしか読めない）
                Me.txtKinyubi.Value = CDate(Format(CInt(Nz(rrs("KINYUBI"), 0)), "####/##/##"))
            Else
                Me.txtKinyubi.Text = ""
            End If

            ' A copy keeps the source's content but takes the server date read in Load, not the
            ' source's KINYUBI.
            If Me.Mode = OperationMode.COPY Then
                Me.txtKinyubi.Value = SysDateTime.Date
            End If


            rrs.Close()

        Catch ex As Exception
            Message.Show("000004", Err.Description)
            ErrorCenter(ex)
            Exit Function
        End Try

        ' Reached only after a row was read and shown.
        Return True
    End Function

#End Region



End Class
