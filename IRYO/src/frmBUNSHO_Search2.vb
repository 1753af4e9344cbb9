' A search dialog lists document rows from SINDAN_T in the dgBunsho grid and returns the chosen
' document number to its caller through the shared SeachRresult object. Load sets up input
' helpers, applies an optional patient code passed in Args, and runs ShowDisplay. ShowDisplay
' builds its SQL through GetReadDataSql and Get_WhereSt, which read the three filter text boxes.
' OK, double-click or Enter writes the selection into SeachRresult, and Cancel clears its success
' flag; both then close the form.
Imports DorvaVex
Imports IXTADOR
Imports System.Data.OleDb

Public Class frmBUNSHO_Search2

    ''' <summary>
    ''' Read only at load: when it holds any item, the value under key "患者コード" becomes the patient
    ''' filter and the patient field is hidden so it cannot be changed.
    ''' </summary>
    Public Args As New Collection

    Private WithEvents dtBunsho As New DataTable

    ''' <summary>
    ''' Wraps the three filter text boxes; its BeforeControl decides which lookup cmdSearch_Click
    ''' opens.
    ''' </summary>
    Private WithEvents Servants As New ShadowServants

    ''' <summary>
    ''' Grid column whose cell in the current row cmdOK_Click returns as the document number.
    ''' </summary>
    Private Const CodeColumnNo As Integer = 6
    Private Const KanjaColumnNo As Integer = 2
    Private Const DoctorColumnNo As Integer = 2

    Private Const TourokuYMDColumnNo As Integer = 3

    Private _OwnerForm As String

    ''' <summary>
    ''' Set to 1 when the SQL is built for the frmENTRY001 caller; reset to 0 on every build.
    ''' </summary>
    Private intCALL As Integer

    '======================================================================================================
    '   プロパティ： OwnerForm　（呼出し元）
    '======================================================================================================
    Public Property OwnerForm() As String
        Get
            Return _OwnerForm
        End Get
        Set(value As String)
            _OwnerForm = value
        End Set
    End Property

    '==================================================================================================================================
    '   機能：     画面のキー押下処理
    '   引数：     sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
    '   戻り値：    なし
    '   機能説明：  その他のキー押下時(F5,F11,F12)に各押下処理を実行
    '==================================================================================================================================
    Private Sub frmBUNSHO_Search2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' F5 does not search; it only moves focus to the start-date box.
        If e.KeyCode = Keys.F5 Then
            'F5ボタンイベント (条件指定)
            cmdSet_Click(sender, Nothing)
        ElseIf e.KeyCode = Keys.F11 Then
            'F11ボタンイベント (検索実行)
            cmdOK_Click(sender, Nothing)
        ElseIf e.KeyCode = Keys.F12 Then
            'F12ボタンイベント (終了実行)
            cmdCancel_Click(sender, Nothing)
        End If

    End Sub

    Private Sub frmBUNSHO_Search2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim srvtNo As ShadowServant
        Dim srvtYMD_S As ShadowServant
        Dim srvtYMD_E As ShadowServant

        Try

            ThisSystem.start()

            ' Each helper limits its box to 10 characters and has AllowEmpty set to False.
            srvtNo = New ShadowServant(txtKANJA, 10, InputType.NoConvert)
            txtKANJA.MaxLength = 10
            srvtNo.AllowEmpty = False
            Servants.Add(srvtNo)

            srvtYMD_S = New ShadowServant(txtYMD_S, 10, InputType.FromToMonth)
            txtYMD_S.MaxLength = 10
            srvtYMD_S.AllowEmpty = False
            Servants.Add(srvtYMD_S)

            srvtYMD_E = New ShadowServant(txtYMD_E, 10, InputType.FromToMonth)
            txtYMD_E.MaxLength = 10
            srvtYMD_E.AllowEmpty = False
            Servants.Add(srvtYMD_E)

            dgBunsho.Focus()

            ' フォームのコントロールをクリア
            CorundumWindows.ClearControls(Me.Controls)

            OwnerForm = SeachControl.Owner

            ' This runs after ClearControls, so the patient code passed in Args is not wiped by
            ' the clear.
            If Args.Count <> 0 Then
                txtKANJA.Text = Args.Item("患者コード").ToString
                lblKanja.Visible = False
                txtKANJA.Visible = False
            End If

            ' When the first search finds no rows, the dialog closes and disposes itself during
            ' load.
            If ShowDisplay() = False Then
                Me.Close()
                Me.Dispose()
            End If

        Catch ex As Exception
            Message.Show("000004", Err.Description)
            ThisSystem.ErrorCenter(ex)
        End Try
    End Sub

    Private Sub btnFilter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFilter.Click
        ' The result is ignored, so the dialog stays open on a filter that matches nothing.
        ShowDisplay()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Tells the caller that nothing was chosen.
        SeachRresult.SeachNotCancel = False
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Try
            With dgBunsho
                .Focus()
                ' An empty grid reports a cancel instead of reading a cell.
                If .RowCount > 0 Then
                    SeachRresult.Code("文書番号") = CType(.Item(.CurrentCell.RowNumber, CodeColumnNo), String)
                    SeachRresult.SeachNotCancel = True
                Else
                    SeachRresult.SeachNotCancel = False
                End If
            End With
            Me.Close()
            Me.Dispose()
        Catch ex As Exception
            Message.Show("000004", Err.Description)
            ThisSystem.ErrorCenter(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Runs the query once into a throwaway DataSet only to test for rows, then runs it again into
    ''' dtBunsho, which the grid shows. Returns False only for an empty result.
    ''' </summary>
    Public Function ShowDisplay() As Boolean

        'PowerBuilderの"wf_retrieve"

        Dim strSQL As String

        Dim excAdapter As OleDbDataAdapter
        Dim excConnect As OleDbConnection
        Dim excCommand As OleDbCommand
        Dim dstDataSet As DataSet

        strSQL = GetReadDataSql()

        excConnect = ThisSystem.Connect()
        excCommand = New OleDbCommand(strSQL, excConnect)
        excAdapter = New OleDbDataAdapter(excCommand)
        dstDataSet = New DataSet

        Try
            ' PowerBuilderの"wd_retrieve(1)"
            excAdapter.Fill(dstDataSet, "Default")
            ' Cleared before the count check, so a search with no match leaves an empty table.
            dtBunsho.Clear()

            '存在チェック
            If dstDataSet.Tables(0).Rows.Count = 0 Then

                excConnect.Close()
                excConnect.Dispose()

                Message.Show("000001")

                Return False

            End If

            strSQL = GetReadDataSql()

            excCommand = New OleDbCommand(strSQL, excConnect)
            excAdapter = New OleDbDataAdapter(excCommand)

            ' Unbound first: Mono's grid does not rebuild its rows from a table cleared and refilled while bound
            dgBunsho.DataSource = Nothing
            excAdapter.Fill(dtBunsho)

            dtBunsho.TableName = "TableBunsho"
            dgBunsho.DataSource = dtBunsho

            excConnect.Close()
            excConnect.Dispose()

            dgBunsho.Focus()

        Catch ex As Exception
            ' After an error the message is shown and the function still returns True, so Load
            ' does not close the form.
            Message.Show("000004", Err.Description)
            ThisSystem.ErrorCenter(ex)
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Only a caller named frmENTRY001 gets a query; any other OwnerForm yields an empty string.
    ''' </summary>
    Private Function GetReadDataSql() As String
        Dim strSQL As String

        strSQL = ""
        intCALL = 0

        Select Case OwnerForm
            'ENTRY001適用の場合
            Case frmENTRY001.Name
                intCALL = 1

                strSQL = "SELECT FORMAT(BUNSHO_NO,""0000000000"") AS BUNSHO_NO"
                strSQL = strSQL & ", KANJYA_NO, NAME, MOTO_ISHI"
                ' Splits the stored value into its first 4, next 2 and next 2 characters, joined
                ' with slashes.
                strSQL = strSQL & ", Mid([SHUUSEI_H],1,4) & ""/"" & Mid([SHUUSEI_H],5,2) & ""/"" & Mid([SHUUSEI_H],7,2) AS SHUUSEI_H"
                ' Pads the number to six digits before splitting, so 93015 becomes "093015" and
                ' displays as "09:30:15".
                strSQL = strSQL & ", Mid(Format([SHUUSEI_J],'000000'),1,2) & "":"" & Mid(Format([SHUUSEI_J],'000000'),3,2) & "":"" & Mid(Format([SHUUSEI_J],'000000'),5,2) AS SHUUSEI_J"
                strSQL = strSQL & " FROM SINDAN_T A"
                strSQL = strSQL & Get_WhereSt()
                ' Most recent change first; ties are broken by patient number and then by
                ' descending document number.
                strSQL = strSQL & " ORDER BY SHUUSEI_H DESC, SHUUSEI_J DESC, KANJYA_NO, BUNSHO_NO DESC "

        End Select

        Return strSQL

    End Function

    ''' <summary>
    ''' Joins up to three conditions with AND and adds WHERE only when at least one applies.
    ''' Example: patient "5", empty start and end "1/2" give " WHERE  KANJYA_NO = '5' AND  SHUUSEI_H
    ''' &lt;= 12".
    ''' </summary>
    Private Function Get_WhereSt() As String
        Dim st_Where As String
        Dim wk_KANJYA_NO As String
        Dim wk_Ymd_S As String
        Dim wk_Ymd_E As String

        st_Where = ""

        '患者ID＝カーソル行のID
        If Len(Trim(txtKANJA.Text)) <> 0 Then
            ' A non-numeric patient code is dropped silently rather than reported.
            If IsNumeric(Trim(txtKANJA.Text)) Then
                wk_KANJYA_NO = Trim(txtKANJA.Text)
                st_Where = " KANJYA_NO = '" & wk_KANJYA_NO & "'"
            End If
        End If

        If Len(Trim(txtYMD_S.Text)) <> 0 Then
            wk_Ymd_S = Replace(Trim(txtYMD_S.Text), "/", "")
            ' The slashes are removed first, so any other non-digit character skips this
            ' condition.
            If Not wk_Ymd_S Like "*[!0-9]*" Then
                If st_Where.Length <> 0 Then
                    st_Where = st_Where & " AND "
                End If
                st_Where = st_Where & " SHUUSEI_H >= " & wk_Ymd_S
            End If

        End If

        If Len(Trim(txtYMD_E.Text)) <> 0 Then
            wk_Ymd_E = Replace(Trim(txtYMD_E.Text), "/", "")
            If Not wk_Ymd_E Like "*[!0-9]*" Then
                If st_Where.Length <> 0 Then
                    st_Where = st_Where & " AND "
                End If
                st_Where = st_Where & " SHUUSEI_H <= " & wk_Ymd_E
            End If

        End If

        If st_Where.Length <> 0 Then
            st_Where = " WHERE " & st_Where
        End If

        Return st_Where

    End Function

    Private Sub dgBunsho_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgBunsho.DoubleClick
        cmdOK_Click(sender, e)
    End Sub

    Private Sub dgBunsho_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgBunsho.KeyPress
        ' Enter in the grid confirms the current row, just as a double-click does.
        If e.KeyChar = Chr(13) Then
            Dim ex As New System.EventArgs()
            cmdOK_Click(sender, ex)
        End If

    End Sub

    Private Sub cmdSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdFilSet.Click

        ' The lookup button acts on the control that held focus before it, and only the patient
        ' box has a lookup.
        If IsNothing(Servants.BeforeControl) Then
            Exit Sub
        End If

        If Servants.BeforeControl.Name = txtKANJA.Name Then
            ' Opens the patient search, which reports back through the same shared SeachRresult
            ' object.
            SeachControl.Start(frmKANJA_Search.Name)
            If SeachRresult.SeachNotCancel Then
                txtKANJA.Text = Trim(SeachRresult.Code(""))
                txtKANJA.Focus()
            End If
        End If
    End Sub


    Private Sub cmdSet_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Reached from F5 only, because this handler is not wired to a button click.
        txtYMD_S.Focus()
    End Sub


End Class
