' Main window of a medical-document program: it checks the licence at start-up, loads the
' institution's details and doctor list, and lets the user look up, register and save patients and
' manage each patient's referral documents. Typing or searching for a patient number runs
' fncDispKanjya, which fills the patient fields and the document grid and moves the screen into
' the Body phase. The UIPhase property resets and enables panels on each phase change, with
' g_svKanid, F_New and Mode as shared state. The ShadowServant rules set up in InputControl_SetUp
' gate the save, and document actions hand their mode and number to frmENTRY001 through g_Mode and
' g_BnNO.
Option Explicit On 

Imports DorvaVex
Imports IXTADOR

Imports Microsoft.VisualBasic.FileIO

Imports MW.Master


Partial Public Class frmMain
    Inherits IXTADOR.FormBase2


#Region "コンテキスト"
    ''' <summary>
    ''' Builds the reading of names typed into txtName and raises Converted with each result; it is
    ''' attached to txtName in frmMain_Load.
    ''' </summary>
    Private WithEvents clsTextBox1Furi As IMEComp.Furigana
    Private WithEvents clsComboBox1Furi As IMEComp.Furigana
    ''' <summary>
    ''' Holds the input rule of each control, registered in InputControl_SetUp; its IsValid decides
    ''' whether Button3_Click may save, and its GotError event shows the pending message.
    ''' </summary>
    Private WithEvents Servants As New ShadowServants      '入力制御クラスのコレクション

#End Region


    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            Text = "診断書作成ソフト(Ver5.8)"
            'MDI設定
            IXTADOR.ThisSystem.start()

            '登録
            g_strMACadr = basLicense.fun_g_getMacAddr

            ' When fnc_g_LNOGET fails the program ends at once; when the stored licence number
            ' does not match the one computed from g_IRNO, the licence form is opened before the
            ' main screen continues.
            If fnc_g_LNOGET() Then
                '本番実行
                If g_LNO <> MakeLicense_FNC(g_IRNO) Then
                    Dim OverLay As New HyperCheckEventArgs(False, False)
                    Dim m_efrmMODAL As New Collection
                    IXTADOR.SeachControl.Start(frmLicense.Name, Name, m_efrmMODAL)
                End If
            Else
                'ファイル異常終了
                End
            End If

            '入出力制御クラス初期化
            InputControl_SetUp()

            ' Program_ID takes the ProgramID constant; the F-key captions set here label the F1,
            ' F10, F11 and F12 handlers below.
            Program_ID = ProgramID
            F1Text = "バックアップ"
            F10Text = "取消"
            F10Button.Visible = True
            F11Text = "マスタメンテ"
            F11Button.Visible = True
            F12Text = "終了"

            ' Setting the phase runs the ModeSelect branch of the UIPhase setter, so the screen
            ' starts cleared and locked.
            UIPhase = UIPhaseEnum.ModeSelect
            F1Button.Focus()


            '事業名
            Dim sql2 As String

            sql2 = " SELECT * FROM TU01_SYSTEM_TABLE"
            Dim dr2 As OleDb.OleDbDataReader
            dr2 = DataBase.ExecuteReader(sql2, ThisSystem.Connect())

            ' Only the first row of the system table is read; if there is none, the four
            ' institution fields stay as they were.
            If dr2.Read Then
                txtIryoAdr.Text = Nz(dr2.Item("IRYOADR"), "")
                txtIryoNM.Text = Nz(dr2.Item("IRYONM"), "")
                txtIryoTel.Text = Nz(dr2.Item("IRYOTEL"), "")
                txtIryoFax.Text = Nz(dr2.Item("IRYOFAX"), "")
            End If
            dr2.Close()

            Dim sql As String

            sql = " SELECT * FROM TU04_DOCTOR_TABLE ORDER BY TU04_DOCTOR_CODE"

            Dim dr As OleDb.OleDbDataReader
            dr = DataBase.ExecuteReader(sql, ThisSystem.Connect())

            Dim i As Integer

            ' Doctors come in code order: each name is added to the list, and the first one also
            ' becomes the shown choice, e.g. codes 1, 2, 3 show doctor 1 selected. fncDispDoctor
            ' repeats this after the list is cleared.
            While dr.Read
                i = i + 1
                If i = 1 Then
                    cmbIryoDr.Text = Nz(dr.Item("TU04_DOCTOR_NAME"), "")
                End If
                cmbIryoDr.Items.Add(Nz(dr.Item("TU04_DOCTOR_NAME"), ""))
            End While
            dr.Close()

            '名前ボックスに対してのかなくん
            clsTextBox1Furi = New IMEComp.Furigana(txtName)


        Catch ex As Exception
            ' Any failure during start-up is reported through message 000004 and passed to
            ' ErrorCenter; the form still opens.
            Message.Show("000004", Err.Description)
            Call ThisSystem.ErrorCenter(ex)
        End Try

    End Sub

    Private Sub TextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        ' Clearing the name also clears the reading, because clsFurigana_Converted only ever
        ' appends to txtKana.
        If sender.Equals(txtName) Then
            '名前がクリアされたときフリガナもクリアする
            If Len(txtName.Text) = 0 Then
                txtKana.Text = ""
            End If
        End If
    End Sub

    Private Sub clsFurigana_Converted(ByVal sender As Object, ByVal e As IRYO.IMEComp.ConvertedEventArgs) Handles clsTextBox1Furi.Converted, clsComboBox1Furi.Converted
        '文字列が変換されて返された
        '一応半角のみにする
        If sender.Equals(txtName) Then
            ' A converted reading is appended only when every character passes IsNarrow; otherwise
            ' the piece is dropped and txtKana keeps its earlier text.
            If IsNarrow(e.FuriganaString) Then
                txtKana.Text += e.FuriganaString
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks each character's Asc code: any code below 0 or above 255 makes the result False. An
    ''' empty string gives True.
    ''' </summary>
    Private Function IsNarrow(ByVal s As String) As Boolean
        Dim ret As Boolean = True
        Dim i As Integer, t As Integer
        For i = 1 To Len(s)
            t = Asc(Mid(s, i, 1))
            If t < 0 Or 255 < t Then
                ret = False
                Exit For
            End If
        Next
        Return ret
    End Function

    ''' <summary>
    ''' Builds the birthday from the era combo and the year, month and day boxes, fills txtBirthDay
    ''' and txtAge, and returns True. If any step throws, such as MWCDate rejecting a blank year,
    ''' the age is cleared and the function returns Nothing, which is False.
    ''' </summary>
    Private Function txtBirthDay_Leave() As Boolean

        Dim tmpstr As String
        Dim tmpdate As Date

        Try

            tmpstr = ""

            ' The era index picks a one-character prefix, so index 3 with 55, 4, 1 gives "S55/4/1"
            ' for MWCDate. With no era selected (index -1) there is no prefix.
            If cmb年号.SelectedIndex = 0 Then
                tmpstr = tmpstr & "駄"
            ElseIf cmb年号.SelectedIndex = 1 Then
                tmpstr = tmpstr & "M"
            ElseIf cmb年号.SelectedIndex = 2 Then
                tmpstr = tmpstr & "T"
            ElseIf cmb年号.SelectedIndex = 3 Then
                tmpstr = tmpstr & "S"
            ElseIf cmb年号.SelectedIndex = 4 Then
                tmpstr = tmpstr & "H"
            ElseIf cmb年号.SelectedIndex = 5 Then
                tmpstr = tmpstr & "R"
            End If

            tmpstr = tmpstr & txtYY.Text & "/" & txtMM.Text & "/" & txtDD.Text
            ' Formatting to "yyyy/MM/dd" and assigning back to a Date makes the value go through a
            ' string-to-date conversion.
            tmpdate = Format(MWCDate(tmpstr), "yyyy/MM/dd")

            txtBirthDay.Text = tmpdate

            '年齢を計算
            txtAge.Text = Get_Age(tmpdate)

            Return True

        Catch ex As Exception
            txtAge.Text = ""
        End Try
        Return Nothing

    End Function

    Private Sub frmENTRY001_F1Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F1Process
        Try


            'バックアップの実行確認
            If Message.Confirm("000006", "データベースをバックアップ") = DialogResult.No Then Exit Sub

            ' fncDataOut either returns True or throws, so a failed copy lands in the Catch below
            ' rather than skipping the message.
            If fncDataOut() Then
                MsgBox("バックアップが完了しました。" & vbCrLf & BackupFileName, MsgBoxStyle.Information)
            End If


        Catch ex As Exception
            Message.Show("000004", Err.Description)
            Call ThisSystem.ErrorCenter(ex)
        End Try


    End Sub

    Private Sub frmENTRY001_F10Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F10Process



        Try

            If Message.Confirm("000006", "取消") = DialogResult.No Then Exit Sub

            ' Cancel steps back one phase: nothing happens in ModeSelect, Key returns to
            ' ModeSelect, and Body returns to ModeSelect for a new registration or to Key
            ' otherwise.
            Select Case UIPhase
                Case UIPhaseEnum.ModeSelect

                Case UIPhaseEnum.Key

                    Mode = OperationMode.ModeSelect
                    UIPhase = UIPhaseEnum.ModeSelect


                Case UIPhaseEnum.Body
                    If Mode = OperationMode.NewRegist Then
                        Mode = OperationMode.ModeSelect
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


    Private Sub frmMain_F12Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F12Process

        Try


            ' F_New is True only while a patient number with no record is being registered, so
            ' only unsaved new patients trigger the discard prompt.
            If F_New Then
                If MsgBox("患者登録中ですが保存せずに終了します。" & vbCrLf & "よろしいですか？", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.No Then
                    Return
                End If
            End If

            ' The form is closed and then disposed in the same handler.
            Me.Close()
            Dispose()

        Catch ex As Exception
            Message.Show("000004", Err.Description)
            Call ThisSystem.ErrorCenter(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Raised by the input rules collection; the message is shown with no arguments and then given
    ''' focus.
    ''' </summary>
    Private Sub Servants_GotError(ByVal sender As System.Object, ByVal e As DorvaVex.ShadowServantsGotErrorArgs) Handles Servants.GotError
        Message.Show()
        Call Message.Focus()
    End Sub

    Private Sub Form1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Enter first runs the action tied to the focused control: postcode lookup, patient
        ' display, or birthday recalculation. It then moves focus forward, or backward with Shift.
        ' Ctrl+Enter runs the action but leaves focus where it is.
        If e.KeyCode = Keys.Enter Then

            Dim clickedCtrl As Control
            clickedCtrl = Me.ActiveControl

            If Not clickedCtrl Is Nothing Then
                If clickedCtrl.Name = "txtPost" Then
                    Dim overLay As New DorvaVex.HyperCheckEventArgs(False, False)
                    Call txtYubin_Check(sender, overLay)
                    ' After a postcode lookup the caret goes to the end of the address so the user
                    ' can keep typing the street part.
                    txtAddress.Select(txtAddress.Text.Length, 0)
                ElseIf clickedCtrl.Name = "txtCode" Then
                    Call txtCode_KeyPress(sender, Nothing)
                ElseIf clickedCtrl.Name = "cmb年号" Or clickedCtrl.Name = "txtYY" Or clickedCtrl.Name = "txtMM" Or clickedCtrl.Name = "txtDD" Then
                    Call txtBirthDay_Leave()
                End If
            End If

            If e.Control = False Then
                Me.SelectNextControl(Me.ActiveControl, Not e.Shift, True, True, True)

            End If

        End If
    End Sub

    Private Sub Form1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MyBase.KeyPress
        ' Marking the carriage return handled keeps the Enter key from reaching the focused
        ' control as a typed character, since Form1_KeyDown already moves focus.
        If e.KeyChar = vbCr Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtKanjaCode_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)
        ' An empty number shows nothing; the patient on screen (g_svKanid) is not shown again, so
        ' the save's checks keep what was typed.
        If Trim(txtCode.Text) = "" Or Trim(txtCode.Text) = g_svKanid Then Exit Sub
        fncDispKanjya()
    End Sub

    ''' <summary>
    ''' 患者番号でEnter：番号の患者を表示します（登録のない番号なら新規登録）。
    ''' </summary>
    Private Sub txtCode_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        ' Enter in the patient number box goes through the same check that the txtCode input rule
        ' uses.
        Call txtKanjaCode_Check(txtCode, New DorvaVex.HyperCheckEventArgs(False, False))
    End Sub

#Region "画面制御"

    ''' <summary>
    ''' Setting the phase at once rebuilds the screen for it. _UIPhase is stored before the Select,
    ''' so code run during the switch already reads the new phase.
    ''' </summary>
    Private Property UIPhase() As UIPhaseEnum

        Get
            Return _UIPhase
        End Get

        Set(ByVal Value As UIPhaseEnum)

            Try

                _UIPhase = Value

                Select Case Value

                    Case UIPhaseEnum.ModeSelect

                        ' Pending window messages are processed before the panel is cleared and
                        ' disabled.
                        Application.DoEvents()

                        ClearControls(PnlMain.Controls)
                        PnlMain.Enabled = False
                        Button3.Visible = False

                        txtAge.Clear()


                        ' The gender buttons are set from IXTADOR.HOPE_KANJA.SEIBETSU, where "1"
                        ' checks rbtMen and "2" checks rbtWoman. Any other value leaves both
                        ' unchecked.
                        rbtMen.Checked = (IXTADOR.HOPE_KANJA.SEIBETSU = "1")
                        rbtWoman.Checked = (IXTADOR.HOPE_KANJA.SEIBETSU = "2")


                        g_init_Byomei = ""
                        g_init_Syoho = ""
                        g_init_K1 = ""
                        ' Emptying g_svKanid lets the next patient number typed be shown even if
                        ' it equals the previous one.
                        g_svKanid = ""

                        fncKanjyaLock(0)



                    Case UIPhaseEnum.Key

                        ClearControls(PnlMain.Controls)

                        ClearControls(GrpKanjya.Controls)

                        ' Unbinding the document grid in the Key phase removes the last patient's
                        ' documents from view.
                        dgBunsho.DataSource = Nothing
                        dgBunsho.DataMember = ""
                        dgBunsho.Refresh()

                        PnlMain.Enabled = False

                        EnabledControls(False, PnlMain.Controls)
                        Call CheckedEnabledControl()

                        rbtMen.Checked = (IXTADOR.HOPE_KANJA.SEIBETSU = "1")
                        rbtWoman.Checked = (IXTADOR.HOPE_KANJA.SEIBETSU = "2")

                        Button3.Visible = False

                        g_init_Byomei = ""
                        g_init_Syoho = ""
                        g_init_K1 = ""
                        g_svKanid = ""
                    Case UIPhaseEnum.Body


                        PnlMain.Enabled = True

                        If Mode <> OperationMode.SearchRegist And Mode <> OperationMode.Sample Then
                        End If

                        ' Inputs become editable in the Body phase unless the mode is SearchRegist
                        ' or Sample; the two group boxes are enabled in every mode.
                        EnabledControls(Not (Mode = OperationMode.SearchRegist) And Not (Mode = OperationMode.Sample), PnlMain.Controls)
                        GrpMoto.Enabled = True
                        GrpKanjya.Enabled = True


                        If Mode = OperationMode.ModelRegist Or Mode = OperationMode.NewRegist Or Mode = OperationMode.Disp Then
                            If Mode = OperationMode.NewRegist Then
                            End If

                            Call CheckedEnabledControl()

                        End If



                End Select

            Catch ex As Exception
                Message.Show("000004", Err.Description)
                Call ThisSystem.ErrorCenter(ex)
            End Try

        End Set
    End Property

#End Region

#Region "入出力制御"

    Private Sub InputControl_SetUp()

        Try

            ' Clearing first means a second call does not register the same controls twice.
            Servants.Clear()


            '書かないとコントロールを消した時再表示できない
            Servants.Add(txtCode)
            ' The patient number allows at most 10 characters, may be empty, and runs
            ' txtKanjaCode_Check when Enter is pressed.
            Dim suKCode As New ShadowServant(txtCode, 10, InputType.Default, AddressOf txtKanjaCode_Check)
            suKCode.AllowEmpty = True
            suKCode.EnterCheck = True
            Servants.Add(suKCode)

            ' Name and reading have AllowEmpty False, so a blank name or blank reading is what
            ' makes Servants.IsValid stop a save. Each MaxLength matches its rule's length, so the
            ' box stops typing at the same limit the rule checks.
            Dim susei As New ShadowServant(txtName, 100, InputType.Default, AddressOf txtName_Check)
            txtName.MaxLength = 100
            susei.AllowEmpty = False
            Servants.Add(susei)

            Dim susei2 As New ShadowServant(txtKana, 40, InputType.Default)
            txtKana.MaxLength = 40
            susei2.AllowEmpty = False
            Servants.Add(susei2)

            Dim suyu As New ShadowServant(txtPost, 8, InputType.Default)
            txtPost.MaxLength = 8
            suyu.AllowEmpty = True
            Servants.Add(suyu)



            Dim suju As New ShadowServant(txtAddress, 200, InputType.Default)
            txtAddress.MaxLength = 200
            suju.AllowEmpty = True
            Servants.Add(suju)


            Dim sutel As New ShadowServant(txtTel, 40, InputType.Default)

            txtTel.MaxLength = 40
            sutel.AllowEmpty = True
            Servants.Add(sutel)

            Dim sujob As New ShadowServant(txtJob, 40, InputType.Default)
            txtJob.MaxLength = 40
            sujob.AllowEmpty = True
            Servants.Add(sujob)


            ' Age and both gender buttons are registered with no length or check settings.
            Servants.Add(txtAge)

            Servants.Add(rbtMen)
            Servants.Add(rbtWoman)


        Catch ex As Exception
            Message.Show("000004", Err.Description)
            Call ThisSystem.ErrorCenter(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Looks up the address for the postcode in M_ADR: hyphens are stripped, so "123-4567" is
    ''' searched as "1234567", and quotes are doubled. When a row is found, its fields 7, 8 and 9
    ''' are joined into txtAddress.
    ''' </summary>
    Private Sub txtYubin_Check(ByVal sender As Object, ByVal e As HyperCheckEventArgs)
        Dim ObCn As OleDb.OleDbConnection
        Dim ObDR As OleDb.OleDbDataReader
        Dim ObSQL As String

        Dim buf As String

        On Error GoTo ErrPro

        ' An empty postcode ends the check without a query.
        If txtPost.Text = "" Then GoTo EndOf

        buf = Replace(txtPost.Text, "-", "")

        ObCn = ThisSystem.Connect

        '指定された郵便番号の住所を探す
        ObSQL = " SELECT * From M_ADR"
        ObSQL = ObSQL & " WHERE フィールド3='" & Replace(buf, "'", "''") & "'"


        ObDR = DataBase.ExecuteReader(ObSQL, ObCn)

        If ObDR.Read() Then
            ' An address already typed is replaced only after the user agrees; answering No closes
            ' the reader and keeps the existing text.
            If txtAddress.Text <> "" Then

                If MsgBox("住所を上書きしてもよろしいですか？", vbYesNo + MsgBoxStyle.Information) = MsgBoxResult.No Then
                    ObDR.Close()
                    Exit Sub
                End If
            End If
            '取得した住所を台帳の住所部に
            txtAddress.Text = ObDR.Item("フィールド7") & _
                         ObDR.Item("フィールド8") & _
                         ObDR.Item("フィールド9")

        End If

        ObDR.Close()
EndOf:
        Exit Sub

ErrPro:
        ' Any runtime error in the lookup jumps here and marks the check as cancelled, without a
        ' message.
        e.Cancel = True

    End Sub

    Private Sub txtBunsho_Check(ByVal sender As Object, ByVal e As HyperCheckEventArgs)

        Try

            ' Moves from the Key phase, or from the search and sample modes, into the Body phase.
            ' In search or sample mode it returns there without moving focus to the patient
            ' number.
            If UIPhase = UIPhaseEnum.Key Or Mode = OperationMode.SearchRegist Or Mode = OperationMode.Sample Then

                UIPhase = UIPhaseEnum.Body

                If Mode = OperationMode.SearchRegist Or Mode = OperationMode.Sample Then Exit Sub
                txtCode.Focus()
            End If
        Catch ex As Exception
            Message.Show("000004", Err.Description)
            Call ThisSystem.ErrorCenter(ex)
        End Try

    End Sub


    Private Sub txtName_Check(ByVal sender As Object, ByVal e As HyperCheckEventArgs)
    End Sub

    Private Sub txtBirthday_Check(ByVal sender As Object, ByVal e As HyperCheckEventArgs)
        Dim Td As Date

        Try
            ' Reads the server's current date into Td.
            Td = DataBase.GetServerDateTime(ThisSystem.Connect)



        Catch ex As Exception
            Message.Show("000004", Err.Description)
            Call ThisSystem.ErrorCenter(ex)
        End Try


    End Sub



    Private Sub txtAddress_Check(ByVal sender As Object, ByVal e As HyperCheckEventArgs)

    End Sub

    Private Sub txtShutaru_Shogai_Check(ByVal sender As Object, ByVal e As HyperCheckEventArgs)

    End Sub

    Private Sub txtShutaru_ICD_Check(ByVal sender As Object, ByVal e As HyperCheckEventArgs)

    End Sub

    Private Sub txtJyutaru_Shogai_Check(ByVal sender As Object, ByVal e As HyperCheckEventArgs)

    End Sub

    Private Sub txtJyutaru_ICD_Check(ByVal sender As Object, ByVal e As HyperCheckEventArgs)

    End Sub

    Private Sub txtGappeisho_Check(ByVal sender As Object, ByVal e As HyperCheckEventArgs)

    End Sub

    Private Sub txtByoreki_Check(ByVal sender As Object, ByVal e As HyperCheckEventArgs)

    End Sub

    Private Sub txtUtsu_Sonota_Check(ByVal sender As Object, ByVal e As HyperCheckEventArgs)

    End Sub

    Private Sub txtSou_Sonota_Check(ByVal sender As Object, ByVal e As HyperCheckEventArgs)

    End Sub

    Private Sub txtGenmou_Sonota_Check(ByVal sender As Object, ByVal e As HyperCheckEventArgs)

    End Sub

    Private Sub txtSeishin_Sonota_Check(ByVal sender As Object, ByVal e As HyperCheckEventArgs)

    End Sub

    Private Sub txtTogo_Sonota_Check(ByVal sender As Object, ByVal e As HyperCheckEventArgs)

    End Sub

    Private Sub txtJodo_Sonota_Check(ByVal sender As Object, ByVal e As HyperCheckEventArgs)

    End Sub

    Private Sub txtFuan_Sonota_Check(ByVal sender As Object, ByVal e As HyperCheckEventArgs)

    End Sub

    Private Sub txtKeiren_Sonota_Check(ByVal sender As Object, ByVal e As HyperCheckEventArgs)

    End Sub

    Private Sub txtBushitsu_Sonota_Check(ByVal sender As Object, ByVal e As HyperCheckEventArgs)

    End Sub

    Private Sub txtByojo_Jotai_Check(ByVal sender As Object, ByVal e As HyperCheckEventArgs)

    End Sub

    Private Sub txtToyakuNaiyo_Check(ByVal sender As Object, ByVal e As HyperCheckEventArgs)

    End Sub

    Private Sub txtChiryoHoshin_Check(ByVal sender As Object, ByVal e As HyperCheckEventArgs)

    End Sub

    Private Sub txtFukushiRiyo_Check(ByVal sender As Object, ByVal e As HyperCheckEventArgs)

    End Sub

    Private Sub txtBiko_Check(ByVal sender As Object, ByVal e As HyperCheckEventArgs)

    End Sub


    Private Sub txtShutaru_Sonota_Check(sender As Object, e As HyperCheckEventArgs)

    End Sub

    Private Sub txtShutaru_Sonota_ICD_Check(sender As Object, e As HyperCheckEventArgs)

    End Sub


    Private Sub txtShiteiHokeni_Check(sender As Object, e As HyperCheckEventArgs)

    End Sub

    Private Sub txtIshi_Kinmunen_Check(sender As Object, e As HyperCheckEventArgs)

    End Sub

    Private Sub txtIshi_Sonota_Ka_Check(sender As Object, e As HyperCheckEventArgs)

    End Sub

    Private Sub txtIshi_SonotaNen_Check(sender As Object, e As HyperCheckEventArgs)

    End Sub

    Private Sub txtKinyubi_Check(sender As Object, e As HyperCheckEventArgs)

    End Sub
#End Region

    Private Sub CheckedEnabledControl()
        Dim sender As Object = New Object
        Dim e As System.EventArgs

        e = New System.EventArgs
    End Sub

    Private Sub Update_List_Flg(ByVal BunshoCode As String)
        Dim StrSql As String
        ' Marks one document in TEIKYO_T3 with LIST_FLG = 1; quotes in the number are doubled
        ' before it is placed in the SQL.
        StrSql = "UPDATE TEIKYO_T3 SET LIST_FLG = 1 where BUNSHO_NO = '" & Replace(BunshoCode, "'", "''") & "'"
        DataBase.Execute(StrSql, ThisSystem.Connect)

    End Sub

    Private Sub cmbKanjya_Click(sender As Object, e As EventArgs) Handles cmbKanjya.Click
        ' Opens the patient search; only when it was not cancelled is the chosen code trimmed,
        ' written to txtCode and shown.
        SeachControl.Start(frmKANJA_Search.Name)

        If SeachRresult.SeachNotCancel Then
            txtCode.Text = Trim(SeachRresult.Code)
            fncDispKanjya()
            txtCode.Focus()

        End If
    End Sub

    Private Sub cmbClr_Click(sender As Object, e As EventArgs) Handles cmbClr.Click
        If F_New Then
            If MsgBox("患者登録中ですが保存せずに終了します。" & vbCrLf & "よろしいですか？", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.No Then
                Return
            End If
        End If

        ' An empty number makes fncDispKanjya clear the patient fields and the document list. Mode
        ' and phase are then reset to the start screen.
        txtCode.Text = ""

        fncDispKanjya()
        txtCode.Focus()
        Mode = OperationMode.ModeSelect
        UIPhase = UIPhaseEnum.ModeSelect
    End Sub


    Private Sub cmbMst1_Click(sender As Object, e As EventArgs) Handles cmbMst1.Click
        Dim MyFRM As New frmMASTER002
        MyFRM.ShowInTaskbar = False
        MyFRM.ShowDialog()
        ' Re-reads the institution details after the master dialog closes so edits appear at once.
        fncDispIryo()
    End Sub

    ''' <summary>
    ''' 医療機関の行を読み直して画面に示します。
    ''' </summary>
    Private Sub fncDispIryo()
        Dim sql2 As String

        '事業名
        sql2 = " SELECT * FROM TU01_SYSTEM_TABLE"
        Dim dr2 As OleDb.OleDbDataReader
        dr2 = DataBase.ExecuteReader(sql2, ThisSystem.Connect())

        If dr2.Read Then
            txtIryoAdr.Text = Nz(dr2.Item("IRYOADR"), "")
            txtIryoNM.Text = Nz(dr2.Item("IRYONM"), "")
            txtIryoTel.Text = Nz(dr2.Item("IRYOTEL"), "")
            txtIryoFax.Text = Nz(dr2.Item("IRYOFAX"), "")
        End If
        dr2.Close()
    End Sub


    Private Sub cmbMst2_Click(sender As Object, e As EventArgs) Handles cmbMst2.Click
        Dim MyFRM As New frmMASTER004
        MyFRM.ShowInTaskbar = False
        MyFRM.ShowDialog()
        ' Re-reads the doctor list after the doctor master dialog closes.
        fncDispDoctor()
    End Sub

    ''' <summary>
    ''' 医師の一覧を読み直します。
    ''' </summary>
    Private Sub fncDispDoctor()
        '医師名
        Dim sql As String


        ' The list and shown text are emptied first so reloading does not append duplicates or
        ' leave a deleted doctor selected.
        cmbIryoDr.Items.Clear()
        cmbIryoDr.Text = ""

        sql = " SELECT * FROM TU04_DOCTOR_TABLE ORDER BY TU04_DOCTOR_CODE"

        Dim dr As OleDb.OleDbDataReader
        dr = DataBase.ExecuteReader(sql, ThisSystem.Connect())

        Dim i As Integer

        While dr.Read
            i = i + 1
            If i = 1 Then
                cmbIryoDr.Text = Nz(dr.Item("TU04_DOCTOR_NAME"), "")
            End If
            cmbIryoDr.Items.Add(Nz(dr.Item("TU04_DOCTOR_NAME"), ""))
        End While
        dr.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles cmbMst4.Click
        Dim MyFRM As New frmMASTER005
        MyFRM.ShowInTaskbar = False
        MyFRM.ShowDialog()
    End Sub

    Private Sub txtCode_GotFocus(sender As Object, e As EventArgs) Handles txtCode.GotFocus
        ' The patient number box gets the same pale yellow as the text boxes handled in
        ' txtBox_GotFocus.
        txtCode.BackColor = Color.FromArgb(255, 255, 192)
    End Sub

    Private Sub txtBox_GotFocus(sender As Object, e As EventArgs) Handles txtAddress.GotFocus, txtJob.GotFocus, txtName.GotFocus, txtTel.GotFocus
        CType(sender, Control).BackColor = Color.FromArgb(255, 255, 192)
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Uses the default instance of frmImp and shows it modally.
        frmImp.ShowInTaskbar = False
        frmImp.ShowDialog()

    End Sub

#Region "患者の表示と登録"

    ''' <summary>
    ''' Copied into Program_ID during frmMain_Load.
    ''' </summary>
    Private Const ProgramID As String = "IRYO100"
    Private _UIPhase As UIPhaseEnum

    ''' <summary>
    ''' 新しい患者を登録中（まだ保存していない）
    ''' </summary>
    Private F_New As Boolean

    ''' <summary>
    ''' 文書作成画面（frmENTRY001）へ渡す：作成区分（1 新規作成 2 修正 3 参照作成）と文書番号
    ''' </summary>
    Public g_Mode As Integer
    ''' <summary>
    ''' Set by fncOpenBunsho just before frmENTRY001 is created.
    ''' </summary>
    Public g_BnNO As String

    ''' <summary>
    ''' 最後に作ったバックアップファイル
    ''' </summary>
    Private BackupFileName As String

    ''' <summary>
    ''' 患者番号（txtCode）の患者を表示し、その文書を一覧します。登録のない番号なら新規登録を始め、
    ''' 番号が空なら表示を消すだけです。
    ''' </summary>
    Private Sub fncDispKanjya()
        Try
            Dim code As String = Trim(txtCode.Text)
            ' The raw text is kept and put back after the patient group is cleared, so the number
            ' the user typed is not wiped.
            Dim KeepCode As String = txtCode.Text
            ClearControls(GrpKanjya.Controls)
            txtCode.Text = KeepCode
            rbtMen.Checked = False
            rbtWoman.Checked = False
            F_New = False
            ' Recording the trimmed number here is what makes txtKanjaCode_Check skip re-showing
            ' this same patient.
            g_svKanid = code
            ' The document list is loaded before the empty-number exit, so clearing the number
            ' also rebinds the grid for an empty code.
            fncDispBunsho(code)
            If code = "" Then Exit Sub

            Dim cmd As New OleDb.OleDbCommand("SELECT * FROM TK01_KANJYA WHERE TK01_KANJYA_NO = ?", ThisSystem.Connect())
            cmd.Parameters.AddWithValue("@TK01_KANJYA_NO", code)
            cmd.Connection.Open()
            Dim dr As OleDb.OleDbDataReader = cmd.ExecuteReader()
            If dr.Read() Then
                txtName.Text = Nz(dr("TK01_NAME"), "")
                txtKana.Text = Nz(dr("TK01_KANA_NAME"), "")
                rbtMen.Checked = (Nz(dr("TK01_SEIBETSU"), "") = "1")
                rbtWoman.Checked = (Nz(dr("TK01_SEIBETSU"), "") = "2")
                ' Only an 8-character birth value, such as 19800401, is converted into the era
                ' fields; txtBirthDay_Leave then rebuilds the birthday text and age from them.
                ' Other lengths leave the birthday blank.
                If Len(Nz(dr("TK01_BIRTH"), "")) = 8 Then
                    fncSirekiToWareki(CLng(dr("TK01_BIRTH")))
                    txtBirthDay_Leave()
                End If
                txtPost.Text = Nz(dr("TK01_POST_NO"), "")
                txtAddress.Text = Nz(dr("TK01_ADDRESS"), "")
                txtTel.Text = Nz(dr("TK01_TEL"), "")
                txtJob.Text = Nz(dr("TK01_JOB"), "")
                Mode = OperationMode.Disp
            Else
                ' A number with no patient starts a new registration.
                F_New = True
                Mode = OperationMode.NewRegist
            End If
            dr.Close()
            cmd.Connection.Close()

            ' Both found and new patients end in the Body phase with the patient locked and the
            ' save button visible.
            UIPhase = UIPhaseEnum.Body
            fncKanjyaLock(1)
            Button3.Visible = True
        Catch ex As Exception
            Message.Show("000004", Err.Description)
            Call ThisSystem.ErrorCenter(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 患者の診療情報提供書を文書一覧（dgBunsho、テーブルスタイル TableBunsho）に表示します。
    ''' </summary>
    Private Sub fncDispBunsho(ByVal code As String)
        ' KINYUBI is stored as yyyymmdd text and cut into yyyy/mm/dd for display. Document name
        ' and kind are constants for every row, and the newest document number comes first.
        Dim sql As String = "SELECT BUNSHO_NO, KANJYA_NO AS KANJA_NO" & _
            ", Mid([KINYUBI],1,4) & ""/"" & Mid([KINYUBI],5,2) & ""/"" & Mid([KINYUBI],7,2) AS 記入日" & _
            ", '診療情報提供書' AS 書類名, 1 AS 区分, SAKI_NAME, SAKI_ISHI" & _
            " FROM TEIKYO_T WHERE KANJYA_NO = ? ORDER BY BUNSHO_NO DESC"
        Dim cmd As New OleDb.OleDbCommand(sql, ThisSystem.Connect())
        cmd.Parameters.AddWithValue("@KANJYA_NO", code)
        Dim ds As New DataSet
        Dim da As New OleDb.OleDbDataAdapter(cmd)
        da.Fill(ds, "TableBunsho")
        dgBunsho.DataSource = ds
        ' DataMember must match the table name given to Fill, or the grid shows nothing.
        dgBunsho.DataMember = "TableBunsho"
        ' Under Mono a new binding empties the table style's columns: the style is put back whole.
        If DataGridTableStyle1.GridColumnStyles.Count = 0 Then
            dgBunsho.TableStyles.Remove(DataGridTableStyle1)
            DataGridTableStyle1.GridColumnStyles.AddRange(New DataGridColumnStyle() {BUNSHO_NO, KANJA_NO, 記入日, 書類名, 区分, SAKI_NAME, SAKI_ISHI})
            dgBunsho.TableStyles.Add(DataGridTableStyle1)
        End If
    End Sub

    ''' <summary>
    ''' 一覧で選んでいる文書の番号。文書がなければ空。
    ''' </summary>
    Private Function SelectedBunsho() As String
        ' Returns "" when the grid has no data source, no current row, or no rows.
        If dgBunsho.DataSource Is Nothing OrElse dgBunsho.CurrentRowIndex < 0 Then Return ""
        If dgBunsho.RowCount = 0 Then Return ""
        ' Column 0 is BUNSHO_NO because of the column order in the query in fncDispBunsho.
        Return dgBunsho.Item(dgBunsho.CurrentRowIndex, 0).ToString
    End Function

    ''' <summary>
    ''' 保存：入力の規則（InputControl_SetUp）を確かめてから患者（TK01_KANJYA）を登録・更新します。
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ' When any input rule fails, the pending message is shown and nothing is written.
            If Not Servants.IsValid() Then
                Message.Show()
                Message.Focus()
                Exit Sub
            End If
            If fncSaveKanjya() Then
                Message.Show("000014", "患者コード:" & txtCode.Text)
                ' Clearing F_New after a successful save makes the next save an update and stops
                ' the discard prompt on exit or clear.
                F_New = False
                Mode = OperationMode.Disp
            End If
        Catch ex As Exception
            Message.Show("000004", Err.Description)
            Call ThisSystem.ErrorCenter(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 画面の患者を TK01_KANJYA に書き込みます（新規登録なら追加、それ以外は更新）。
    ''' </summary>
    Private Function fncSaveKanjya() As Boolean
        Dim sql As String
        ' Both statements put TK01_KANJYA_NO last, so the single parameter list below serves
        ' insert and update alike.
        If F_New Then
            sql = "INSERT INTO TK01_KANJYA (TK01_NAME, TK01_KANA_NAME, TK01_SEIBETSU, TK01_BIRTH, TK01_POST_NO, TK01_ADDRESS, TK01_TEL, TK01_JOB, TK01_KANJYA_NO) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Else
            sql = "UPDATE TK01_KANJYA SET TK01_NAME = ?, TK01_KANA_NAME = ?, TK01_SEIBETSU = ?, TK01_BIRTH = ?, TK01_POST_NO = ?, TK01_ADDRESS = ?, TK01_TEL = ?, TK01_JOB = ? WHERE TK01_KANJYA_NO = ?"
        End If
        Dim cn As OleDb.OleDbConnection = ThisSystem.Connect()
        cn.Open()
        Dim tran As OleDb.OleDbTransaction = cn.BeginTransaction()
        Try
            ' OLE DB binds the ? markers by position, so the order of the AddWithValue calls must
            ' match the column order in the SQL, not the parameter names.
            Dim cmd As New OleDb.OleDbCommand(sql, cn, tran)
            cmd.Parameters.AddWithValue("@TK01_NAME", txtName.Text)
            cmd.Parameters.AddWithValue("@TK01_KANA_NAME", txtKana.Text)
            ' 1 男 2 女, as the patient master stores it.
            cmd.Parameters.AddWithValue("@TK01_SEIBETSU", If(rbtWoman.Checked, 2, 1))
            ' The birthday is rebuilt from the era fields first, so the stored value follows what
            ' is in those boxes now.
            txtBirthDay_Leave()
            ' A blank birthday is stored as DBNull; otherwise it becomes a yyyyMMdd number, e.g.
            ' 1980/04/01 gives 19800401.
            cmd.Parameters.AddWithValue("@TK01_BIRTH", If(txtBirthDay.Text = "", CObj(DBNull.Value), CLng(Format(CDate(txtBirthDay.Text), "yyyyMMdd"))))
            cmd.Parameters.AddWithValue("@TK01_POST_NO", txtPost.Text)
            cmd.Parameters.AddWithValue("@TK01_ADDRESS", txtAddress.Text)
            cmd.Parameters.AddWithValue("@TK01_TEL", txtTel.Text)
            cmd.Parameters.AddWithValue("@TK01_JOB", txtJob.Text)
            cmd.Parameters.AddWithValue("@TK01_KANJYA_NO", txtCode.Text)
            cmd.ExecuteNonQuery()
            tran.Commit()
            Return True
        Catch ex As Exception
            ' On failure the transaction is rolled back and the exception rethrown to
            ' Button3_Click's handler; Finally closes the connection in both cases.
            tran.Rollback()
            Throw
        Finally
            cn.Close()
        End Try
    End Function

    ''' <summary>
    ''' データベースのファイルを同じフォルダにバックアップします（名前に日時を付けます）。
    ''' </summary>
    Private Function fncDataOut() As Boolean
        ' The database path comes from the ACCESS section, key MDB_NAME, of the system ini file. A
        ' relative path is taken from the program's start-up folder.
        Dim MDB As String = DorvaVex.CIni.Read("ACCESS", "MDB_NAME", ThisSystem.Ini.FileName, False)
        If Not IO.Path.IsPathRooted(MDB) Then MDB = IO.Path.Combine(Application.StartupPath, MDB)
        ' The copy sits beside the original with a timestamp before the extension, e.g. data.mdb
        ' becomes data_yyyyMMddHHmmss.mdb. An existing file of that name is overwritten.
        BackupFileName = IO.Path.Combine(IO.Path.GetDirectoryName(MDB), IO.Path.GetFileNameWithoutExtension(MDB) & "_" & Now.ToString("yyyyMMddHHmmss") & IO.Path.GetExtension(MDB))
        IO.File.Copy(MDB, BackupFileName, True)
        Return True
    End Function

#End Region

#Region "文書"

    ''' <summary>
    ''' 文書作成画面を開き、閉じたら一覧を読み直します。
    ''' </summary>
    Private Sub fncOpenBunsho(ByVal intMode As Integer, ByVal strBunshoNo As String)
        g_Mode = intMode
        g_BnNO = strBunshoNo
        Dim frm As New frmENTRY001
        frm.ShowInTaskbar = False
        ' The entry screen is modal, so the list is reloaded only after it closes and shows any
        ' added, changed or copied document.
        frm.ShowDialog()
        fncDispBunsho(Trim(txtCode.Text))
    End Sub

    ''' <summary>
    ''' 新規作成：書類の種類を選び、診療情報提供書なら新しい文書を作ります。
    ''' </summary>
    Private Sub cmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        Dim frm As New frmPkbn
        frm.p_KBN = 1
        ' frmPkbn keeps the kind it was given (ENUM_PKBN_RESALT) in cPrintResalt.PrintResalt.
        cPrintResalt.PrintResalt = CType(ENUM_PKBN_RESALT.RESALT_Cancel, ENUM_PRINT_RESALT)
        frm.ShowInTaskbar = False
        frm.ShowDialog()
        ' Only the first kind, RESALT_SYURUI1, opens a new document with mode 1 and no number; any
        ' other result does nothing.
        If CType(cPrintResalt.PrintResalt, ENUM_PKBN_RESALT) = ENUM_PKBN_RESALT.RESALT_SYURUI1 Then
            fncOpenBunsho(1, "")
        End If
    End Sub

    Private Sub dgBunsho_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgBunsho.DoubleClick
        ' Double-click opens the selected document in mode 2; cmdCp_Click below uses mode 3 with
        ' the same number.
        If SelectedBunsho() <> "" Then fncOpenBunsho(2, SelectedBunsho())
    End Sub

    Private Sub cmdCp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCp.Click
        If SelectedBunsho() <> "" Then fncOpenBunsho(3, SelectedBunsho())
    End Sub

    ''' <summary>
    ''' 削除：選んだ文書を確認のうえ削除します。
    ''' </summary>
    Private Sub cmdDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDel.Click
        Try
            Dim no As String = SelectedBunsho()
            If no = "" Then Exit Sub
            If Message.Confirm("000006", "削除") = DialogResult.No Then Exit Sub
            Dim cmd As New OleDb.OleDbCommand("DELETE FROM TEIKYO_T WHERE BUNSHO_NO = ?", ThisSystem.Connect())
            ' The selected number is converted with CLng; a non-numeric value throws and is
            ' reported by the Catch below.
            cmd.Parameters.AddWithValue("@BUNSHO_NO", CLng(no))
            cmd.Connection.Open()
            cmd.ExecuteNonQuery()
            cmd.Connection.Close()
            Message.Show("000016", "文書番号:" & no)
            ' After the delete and its confirmation message, the list is reloaded from the
            ' database so the removed row disappears.
            fncDispBunsho(Trim(txtCode.Text))
        Catch ex As Exception
            Message.Show("000004", Err.Description)
            Call ThisSystem.ErrorCenter(ex)
        End Try
    End Sub

    ''' <summary>
    ''' F11 マスタメンテ：マスタメンテのメニューを開き、閉じたあと医療機関と医師を読み直します。
    ''' </summary>
    Private Sub frmMain_F11Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F11Process
        Dim frm As New frmIRYOMENU_SUB
        frm.ShowInTaskbar = False
        frm.ShowDialog()
        ' Both the institution details and the doctor list are reloaded, since the menu can open
        ' either master.
        fncDispIryo()
        fncDispDoctor()
    End Sub

#End Region

End Class
