Option Explicit On 

Imports DorvaVex
Imports IXTADOR

Imports Microsoft.VisualBasic.FileIO

Imports MW.Master


Partial Public Class frmMain
    Inherits IXTADOR.FormBase2


#Region "コンテキスト"
    Private WithEvents clsTextBox1Furi As IMEComp.Furigana
    Private WithEvents clsComboBox1Furi As IMEComp.Furigana
    Private WithEvents Servants As ShadowServants      '入力制御クラスのコレクション

#End Region


    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            Text = "診断書作成ソフト(Ver5.8)"
            'MDI設定
            IXTADOR.ThisSystem.start()

            '登録
            g_strMACadr = basLicense.fun_g_getMacAddr

            ' If the licence data cannot be read, End stops the process at once, with no closing
            ' events. A licence number that does not match opens the licence screen, and loading
            ' then carries on.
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

            Program_ID = ProgramID

            UIPhase = UIPhaseEnum.ModeSelect
            F1Button.Focus()


            '事業名
            Dim sql2 As String

            ' The same query and field mapping are repeated after the clinic master screen closes.
            ' Change both together.
            sql2 = " SELECT * FROM TU01_SYSTEM_TABLE"
            Dim dr2 As OleDb.OleDbDataReader
            dr2 = DataBase.ExecuteReader(sql2, ThisSystem.Connect())

            ' Only the first row is used. If there is no row, the clinic fields keep their
            ' previous text.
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

            ' The doctor with the lowest code becomes the default text. With no rows the list
            ' stays empty and the text is left unchanged.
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
            ' Any exception skips the rest of loading. The furigana hook-up is the last step, so
            ' after an early error the name box gets no reading.
            Message.Show("000004", Err.Description)
            Call ThisSystem.ErrorCenter(ex)
        End Try

    End Sub

    Private Sub TextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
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
            If IsNarrow(e.FuriganaString) Then
                ' Each conversion is appended, so the reading builds up while the name is typed.
                ' It is only reset when the name is emptied.
                txtKana.Text += e.FuriganaString
            End If
        End If
    End Sub

    Private Function IsNarrow(ByVal s As String) As Boolean
        Dim ret As Boolean = True
        Dim i As Integer, t As Integer
        For i = 1 To Len(s)
            t = Asc(Mid(s, i, 1))
            ' Asc works in the system ANSI code page, where a double-byte character comes back
            ' outside 0-255, so only single-byte characters pass. An empty string passes.
            If t < 0 Or 255 < t Then
                ret = False
                Exit For
            End If
        Next
        Return ret
    End Function

    Private Function txtBirthDay_Leave() As Boolean

        Dim tmpstr As String
        Dim tmpdate As Date

        Try

            tmpstr = ""

            ' Index 0 gives the prefix 駄, 1-5 give M, T, S, H, R, and any other index gives no
            ' prefix. For example, index 4 with 10, 4, 1 builds "H10/4/1".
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
            tmpdate = Format(MWCDate(tmpstr), "yyyy/MM/dd")

            txtBirthDay.Text = tmpdate

            '年齢を計算
            txtAge.Text = Get_Age(tmpdate)

            Return True

        Catch ex As Exception
            txtAge.Text = ""
        End Try
        ' Returning Nothing from a Boolean function yields False, so a failed date reports False
        ' and leaves the age blank.
        Return Nothing

    End Function

    Private Sub frmENTRY001_F1Process(ByVal sender As Object, ByVal e As System.EventArgs)
        Try


            'バックアップの実行確認
            If Message.Confirm("000006", "データベースをバックアップ") = DialogResult.No Then Exit Sub

            If fncDataOut() Then
                MsgBox("バックアップが完了しました。", MsgBoxStyle.Information)
            End If


        Catch ex As Exception
            Message.Show("000004", Err.Description)
            Call ThisSystem.ErrorCenter(ex)
        End Try


    End Sub

    Private Sub frmENTRY001_F10Process(ByVal sender As Object, ByVal e As System.EventArgs)



        Try

            If Message.Confirm("000006", "取消") = DialogResult.No Then Exit Sub

            ' In ModeSelect there is nothing to cancel. Key goes back to ModeSelect. Body goes
            ' back to ModeSelect for a new registration, and to Key otherwise.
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


    Private Sub frmMain_F12Process(ByVal sender As Object, ByVal e As System.EventArgs)

        Try


            If F_New Then
                ' Closing during a new registration asks first. No keeps the form open.
                If MsgBox("患者登録中ですが保存せずに終了します。" & vbCrLf & "よろしいですか？", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.No Then
                    Return
                End If
            End If

            Me.Close()
            Dispose()

        Catch ex As Exception
            Message.Show("000004", Err.Description)
            Call ThisSystem.ErrorCenter(ex)
        End Try

    End Sub

    Private Sub Servants_GotError(ByVal sender As System.Object, ByVal e As DorvaVex.ShadowServantsGotErrorArgs) Handles Servants.GotError
        Message.Show()
        Call Message.Focus()
    End Sub

    Private Sub Form1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then

            Dim clickedCtrl As Control
            clickedCtrl = Me.ActiveControl

            If Not clickedCtrl Is Nothing Then
                If clickedCtrl.Name = "txtPost" Then
                    Dim overLay As New DorvaVex.HyperCheckEventArgs(False, False)
                    Call txtYubin_Check(sender, overLay)
                    ' The caret goes to the end of the address so the rest can be typed after the
                    ' looked-up part.
                    txtAddress.Select(txtAddress.Text.Length, 0)
                ElseIf clickedCtrl.Name = "txtCode" Then
                    Call txtCode_KeyPress(sender, Nothing)
                ElseIf clickedCtrl.Name = "cmd年号" Or clickedCtrl.Name = "txtYY" Or clickedCtrl.Name = "txtMM" Or clickedCtrl.Name = "txtDD" Then
                    Call txtBirthDay_Leave()
                End If
            End If

            If e.Control = False Then
                ' Enter moves forward and Shift+Enter moves back. With Ctrl held, focus stays
                ' where it is.
                Me.SelectNextControl(Me.ActiveControl, Not e.Shift, True, True, True)

            End If

        End If
    End Sub

    Private Sub Form1_KeyPress(sender As Object, e As KeyPressEventArgs)
        If e.KeyChar = vbCr Then
            ' KeyDown has already moved focus, so the carriage return is swallowed here and never
            ' reaches the control.
            e.Handled = True
        End If
    End Sub

    Private Sub txtKanjaCode_Check(ByVal sender As System.Object, ByVal e As DorvaVex.HyperCheckEventArgs)

    End Sub

#Region "画面制御"

    Private Property UIPhase() As UIPhaseEnum

        Get
            Return _UIPhase
        End Get

        Set(ByVal Value As UIPhaseEnum)

            Try

                ' The phase is stored before the screen setup runs, so it stays changed even if
                ' the setup throws.
                _UIPhase = Value

                Select Case Value

                    Case UIPhaseEnum.ModeSelect

                        Application.DoEvents()

                        ClearControls(PnlMain.Controls)
                        PnlMain.Enabled = False
                        Button3.Visible = False

                        txtAge.Clear()


                        ' "1" checks men and "2" checks woman. Any other value leaves both
                        ' unchecked.
                        rbtMen.Checked = (IXTADOR.HOPE_KANJA.SEIBETSU = "1")
                        rbtWoman.Checked = (IXTADOR.HOPE_KANJA.SEIBETSU = "2")


                        ' These globals are reset in both ModeSelect and Key, so nothing from the
                        ' previous patient carries over.
                        g_init_Byomei = ""
                        g_init_Syoho = ""
                        g_init_K1 = ""
                        g_svKanid = ""

                        fncKanjyaLock(0)



                    Case UIPhaseEnum.Key

                        ClearControls(PnlMain.Controls)

                        ' Key also clears the patient group and unbinds the document grid, which
                        ' ModeSelect does not do.
                        ClearControls(GrpKanjya.Controls)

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

                        ' Fields are editable in every Body mode except SearchRegist and Sample.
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

            ' The list is cleared first so that running this setup again does not register
            ' controls twice.
            Servants.Clear()


            '書かないとコントロールを消した時再表示できない
            Servants.Add(txtCode)
            Dim suKCode As New ShadowServant(txtCode, 10, InputType.Default, AddressOf txtKanjaCode_Check)
            suKCode.AllowEmpty = True
            suKCode.EnterCheck = True
            Servants.Add(suKCode)

            Dim susei As New ShadowServant(txtName, 100, InputType.Default, AddressOf txtName_Check)
            ' MaxLength matches the servant limit, so the box cannot take more than the check
            ' allows.
            txtName.MaxLength = 100
            ' Name and reading are required. All the other registered fields may be left empty.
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


            ' These are registered without a ShadowServant, so no length or empty rule applies to
            ' them.
            Servants.Add(txtAge)

            Servants.Add(rbtMen)
            Servants.Add(rbtWoman)


        Catch ex As Exception
            Message.Show("000004", Err.Description)
            Call ThisSystem.ErrorCenter(ex)
        End Try

    End Sub

    Private Sub txtYubin_Check(ByVal sender As Object, ByVal e As HyperCheckEventArgs)
        Dim ObCn As OleDb.OleDbConnection
        Dim ObDR As OleDb.OleDbDataReader
        Dim ObSQL As String

        Dim buf As String

        On Error GoTo ErrPro

        If txtPost.Text = "" Then GoTo EndOf

        buf = Replace(txtPost.Text, "-", "")

        ObCn = ThisSystem.Connect

        '指定された郵便番号の住所を探す
        ObSQL = " SELECT * From M_ADR"
        ' The hyphen is removed before matching, so "123-4567" is looked up as "1234567". Single
        ' quotes are doubled so they cannot end the SQL literal.
        ObSQL = ObSQL & " WHERE フィールド3='" & Replace(buf, "'", "''") & "'"


        ObDR = DataBase.ExecuteReader(ObSQL, ObCn)

        ' Only the first matching row is used. No match leaves the address untouched.
        If ObDR.Read() Then
            If txtAddress.Text <> "" Then

                ' Answering No keeps the typed address and leaves without changing anything.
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
        ' Any error in the lookup cancels the check through the event args.
        e.Cancel = True

    End Sub

    Private Sub txtBunsho_Check(ByVal sender As Object, ByVal e As HyperCheckEventArgs)

        Try

            ' Moves on to the body from the Key phase, or always in search and sample modes. Those
            ' two modes return before focusing the code box.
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
        ' Single quotes are doubled so the document number cannot end the SQL literal. This marks
        ' the document with LIST_FLG = 1.
        StrSql = "UPDATE TEIKYO_T3 SET LIST_FLG = 1 where BUNSHO_NO = '" & Replace(BunshoCode, "'", "''") & "'"
        DataBase.Execute(StrSql, ThisSystem.Connect)

    End Sub

    Private Sub cmbKanjya_Click(sender As Object, e As EventArgs) Handles cmbKanjya.Click
        SeachControl.Start(frmKANJA_Search.Name)

        ' The patient is only shown when the search was not cancelled. The code is trimmed before
        ' display.
        If SeachRresult.SeachNotCancel Then
            txtCode.Text = Trim(SeachRresult.Code)
            fncDispKanjya()
            txtCode.Focus()

        End If
    End Sub

    Private Sub cmbClr_Click(sender As Object, e As EventArgs)
        ' When a new patient is being entered, unsaved input is only dropped after confirmation.
        If F_New Then
            If MsgBox("患者登録中ですが保存せずに終了します。" & vbCrLf & "よろしいですか？", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.No Then
                Return
            End If
        End If

        txtCode.Text = ""

        ' Displays with an empty code, then returns the screen to ModeSelect.
        fncDispKanjya()
        txtCode.Focus()
        Mode = OperationMode.ModeSelect
        UIPhase = UIPhaseEnum.ModeSelect
    End Sub


    Private Sub cmbMst1_Click(sender As Object, e As EventArgs) Handles cmbMst1.Click
        Dim MyFRM As New frmMASTER002
        MyFRM.ShowInTaskbar = False
        MyFRM.ShowDialog()

        Dim sql2 As String

        '事業名
        sql2 = " SELECT * FROM TU01_SYSTEM_TABLE"
        ' Re-read after the master screen closes so edited clinic details show at once.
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

        '医師名
        Dim sql As String


        ' The list is emptied before reloading so doctors are not listed twice. With no doctors,
        ' the box is left blank.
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

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Dim MyFRM As New frmMASTER005
        MyFRM.ShowInTaskbar = False
        MyFRM.ShowDialog()
    End Sub

    Private Sub txtCode_GotFocus(sender As Object, e As EventArgs) Handles txtCode.GotFocus
        ' Nothing here resets this colour when focus leaves.
        txtCode.BackColor = Color.FromArgb(255, 255, 192)
    End Sub

End Class
