' Provides a search window for document records: it queries TEIKYO_T for rows matching a patient
' code and a SHUUSEI_H date range, shows them in dgBunsho, and passes the chosen document number
' back through SeachRresult. Load sets up the three input boxes, takes the caller's name from
' SeachControl.Owner, and may fix the patient code from Args. It then calls ShowDisplay, which
' builds its SQL from GetReadDataSql and Get_WhereSt. OK, double-click and Enter write the result
' and close the form; Cancel marks the search as cancelled.
Option Strict Off
Option Explicit On

Imports DorvaVex
Imports DorvaVex.CorundumWindows
Imports IXTADOR

Public Class frmBUNSHO_Search
    '================================================================================================
    '　診断書検索画面
    '================================================================================================
    Public Args As New Collection                           '引数コレクション

    ''' <summary>
    ''' Grid column index that cmdOK_Click reads as the 文書番号 value for the current row.
    ''' </summary>
    Private Const CodeColumnNo = 6
    Private Const KanjaColumnNo = 2
    Private Const DoctorColumnNo = 2
    Private Const TourokuYMDColumnNo = 3

    Dim WithEvents dtBunsho As New DataTable                '該当データのデータテーブル
    Dim WithEvents Servants As New ShadowServants           '診断書を検索するための条件を入力するテキストボックス

    Dim _OwnerForm As String                                'この画面の呼び出し元画面
    Property OwnerForm() As String
        Get
            Return (_OwnerForm)
        End Get
        Set(ByVal Value As String)
            _OwnerForm = Value
        End Set
    End Property

    ''' <summary>
    ''' Set to 0 at the start of every GetReadDataSql call, and to 1 when the caller is frmENTRY001.
    ''' </summary>
    Dim intCALL As Integer                                  '1:フォーム０１（診断性入力）から呼ばれた場合


    Private Sub frmBUNSHO_Search_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = System.Windows.Forms.Keys.F5 Then
            cmdSet_Click(sender, Nothing)
        ElseIf e.KeyCode = System.Windows.Forms.Keys.F11 Then
            cmdOK_Click(sender, Nothing)
        ElseIf e.KeyCode = System.Windows.Forms.Keys.F12 Then
            cmdCancel_Click(sender, Nothing)
        End If
    End Sub

    Private Sub frmBUNSHO_Search_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ThisSystem.start()

            ' Each input gets a 10-character limit both in its ShadowServant and in MaxLength, and
            ' AllowEmpty is False; the two date boxes use the SeirekiYMD input type.
            Dim shdKANJA As New ShadowServant(Me.txtKANJA, 10, DorvaVex.InputType.User)
            txtKANJA.MaxLength = 10
            shdKANJA.AllowEmpty = False
            Servants.Add(shdKANJA)

            Dim shdYMD_S As New ShadowServant(Me.txtYMD_S, 10, DorvaVex.InputType.SeirekiYMD)
            txtYMD_S.MaxLength = 10
            shdYMD_S.AllowEmpty = False
            Servants.Add(shdYMD_S)

            Dim shdYMD_E As New ShadowServant(Me.txtYMD_E, 10, DorvaVex.InputType.SeirekiYMD)
            txtYMD_E.MaxLength = 10
            shdYMD_E.AllowEmpty = False
            Servants.Add(shdYMD_E)

            dgBunsho.Focus()

            ClearControls(Controls)
            ' OwnerForm must be set before ShowDisplay runs, because GetReadDataSql chooses its
            ' query from it.
            OwnerForm = SeachControl.Owner

            ' When the caller passes a 患者コード argument, the patient is fixed and the box is hidden,
            ' so the user can only narrow the list by date.
            If Args.Count <> 0 Then
                txtKANJA.Text = Args("患者コード").ToString
                lblKanja.Visible = False
                txtKANJA.Visible = False
            End If

            ' If the first query finds no rows, ShowDisplay shows message 000001 and returns
            ' False, and the form closes at once.
            If ShowDisplay() = False Then
                Close()
                Dispose()
            End If

        Catch ex As Exception
            Call IXTADOR.Message.Show("000004", New String() {Err.Description})
            ThisSystem.ErrorCenter(ex)
        End Try
    End Sub

    '----------------------------------
    '　再表示ボタン押下処理
    '----------------------------------
    Private Sub btnFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilter.Click

        ShowDisplay()

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Not True is False, which tells the caller that no document was chosen.
        SeachRresult.SeachNotCancel = Not True
        Me.Close()
        Me.Dispose() 'フォームリソース解放
    End Sub

    ''' <summary>
    ''' Has no Handles clause; it runs from F11 in KeyUp, a double-click on the grid, and Enter in
    ''' the grid.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            With dgBunsho
                .Focus()
                ' With an empty grid there is no current row to read, so the search is reported as
                ' cancelled.
                If .RowCount > 0 Then
                    SeachRresult.Code("文書番号") = .Item(.CurrentCell.RowNumber, CodeColumnNo)
                    SeachRresult.SeachNotCancel = True
                Else
                    SeachRresult.SeachNotCancel = Not True
                End If
            End With

            Me.Close()
            Me.Dispose() 'フォームリソース解放
        Catch ex As Exception
            Call IXTADOR.Message.Show("000004", New String() {Err.Description})
            ThisSystem.ErrorCenter(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns False only when the first query finds no rows. It also returns True after a caught
    ''' exception, so Load keeps the form open and shows the error message instead.
    ''' </summary>
    Public Function ShowDisplay() As Boolean
        '------------------------------------------------------------------------------
        'SQL文生成
        '------------------------------------------------------------------------------
        Dim SqlStr As String                                    '読込用Sql文を格納
        Dim SqlSelect As String                                 '　Select条件を格納
        Dim oleAdapter As OleDb.OleDbDataAdapter                'oleDataAdapter
        Dim oleCommand As OleDb.OleDbCommand                    'oleCommand
        Dim oleDbCon As OleDb.OleDbConnection                   'データベース用コネクション
        Dim ds As DataSet

        ' The first query fills a scratch DataSet only to test whether any rows exist; dtBunsho is
        ' cleared before that test, so an empty result leaves the grid with no rows.
        SqlStr = GetReadDataSql()               '取得SQL文を格納

        oleDbCon = ThisSystem.Connect           'データベース接続

        oleCommand = New OleDb.OleDbCommand(SqlStr, oleDbCon)
        oleAdapter = New OleDb.OleDbDataAdapter(oleCommand)
        ds = New DataSet

        Try
            '読込
            oleAdapter.Fill(ds, "Default")

            'データセットのクリア
            dtBunsho.Clear()

            If ds.Tables(0).Rows.Count = 0 Then
                oleDbCon.Close()
                oleDbCon.Dispose()

                IXTADOR.Message.Show("000001")
                Return False
            End If

            ' The SQL is built again from the current inputs, and the second fill loads the rows
            ' into dtBunsho, the table the grid is bound to.
            SqlStr = GetReadDataSql()           '取得SQL文を格納

            'データアダプタにコマンドを設定
            oleCommand = New OleDb.OleDbCommand(SqlStr, oleDbCon)
            oleAdapter = New OleDb.OleDbDataAdapter(oleCommand)

            '読込
            ' Unbound first: Mono's grid does not rebuild its rows from a table cleared and refilled while bound
            dgBunsho.DataSource = Nothing
            oleAdapter.Fill(dtBunsho)
            dtBunsho.TableName = "TableBunsho"

            '結果表示
            dgBunsho.DataSource = dtBunsho
            oleDbCon.Close()
            oleDbCon.Dispose()

            dgBunsho.Focus()

        Catch ex As Exception
            Call IXTADOR.Message.Show("000004", New String() {Err.Description})
            ThisSystem.ErrorCenter(ex)
        End Try

        Return True

    End Function

    ''' <summary>
    ''' For any OwnerForm other than frmENTRY001, no case matches and an empty string is returned.
    ''' </summary>
    Private Function GetReadDataSql() As String
        'SQL文
        Dim SqlStr As String                                'SQL文

        SqlStr = ""
        intCALL = 0

        Select Case OwnerForm

            Case frmENTRY001.Name

                intCALL = 1

                ' BUNSHO_NO is zero-padded to ten digits. SHUUSEI_H is split into yyyy/mm/dd.
                ' SHUUSEI_J is padded to six digits before it is split, so 93005 becomes 093005
                ' and is shown as 09:30:05.
                SqlStr = "SELECT FORMAT(BUNSHO_NO,""0000000000"") AS BUNSHO_NO"
                SqlStr = SqlStr & ", KANJYA_NO, NAME, MOTO_ISHI"
                SqlStr = SqlStr & ", Mid([SHUUSEI_H],1,4) & ""/"" & Mid([SHUUSEI_H],5,2) & ""/"" & Mid([SHUUSEI_H],7,2) AS SHUUSEI_H"
                SqlStr = SqlStr & ", Mid(Format([SHUUSEI_J],'000000'),1,2) & "":"" & Mid(Format([SHUUSEI_J],'000000'),3,2) & "":"" & Mid(Format([SHUUSEI_J],'000000'),5,2) AS SHUUSEI_J"
                SqlStr = SqlStr & " FROM TEIKYO_T A"
                SqlStr = SqlStr & Get_WhereSt()

                ' Newest changes come first, by date and then time; ties are ordered by patient
                ' number and then by descending document number.
                SqlStr = SqlStr & " ORDER BY SHUUSEI_H DESC"
                SqlStr = SqlStr & ", SHUUSEI_J DESC"
                SqlStr = SqlStr & ", KANJYA_NO"
                SqlStr = SqlStr & ", BUNSHO_NO DESC "

        End Select

        Return SqlStr

    End Function

    ''' <summary>
    ''' Each condition is added only when its text is non-blank and numeric, and AND is inserted
    ''' only between conditions. For example, patient 123 with only an end date gives " WHERE
    ''' KANJYA_NO = '123' AND  SHUUSEI_H &lt;= " followed by the end date's digits.
    ''' </summary>
    Private Function Get_WhereSt() As String
        Dim strWhere As String          ' Where 句
        Dim SqlSt As String             ' 文字列

        strWhere = ""

        If Len(Trim(txtKANJA.Text)) <> 0 Then
            ' A patient code that is not numeric is skipped without a message, so the search then
            ' covers all patients.
            If IsNumeric(Trim(txtKANJA.Text)) Then
                SqlSt = Trim(txtKANJA.Text)
                strWhere = " KANJYA_NO = '" & SqlSt & "'"
            End If
        End If

        ' Slashes are removed so that the date is compared as a number against SHUUSEI_H; text
        ' that still is not numeric drops that bound.
        If Len(Trim(txtYMD_S.Text)) <> 0 AndAlso IsNumeric(Replace(txtYMD_S.Text, "/", "")) Then
            If strWhere.Length <> 0 Then
                strWhere = strWhere & " AND "
            End If
            strWhere = strWhere & " SHUUSEI_H >= " & Replace(txtYMD_S.Text, "/", "")
        End If

        If Len(Trim(txtYMD_E.Text)) <> 0 AndAlso IsNumeric(Replace(txtYMD_E.Text, "/", "")) Then
            If strWhere.Length <> 0 Then
                strWhere = strWhere & " AND "
            End If
            strWhere = strWhere & " SHUUSEI_H <= " & Replace(txtYMD_E.Text, "/", "")
        End If

        If strWhere.Length <> 0 Then
            strWhere = " WHERE " & strWhere
        End If

        Return strWhere

    End Function

    Private Sub dgBunsho_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgBunsho.DoubleClick

        '----------------------------------------
        'クリック後はOKボタンを押したのと同様
        '----------------------------------------
        cmdOK_Click(sender, e)
    End Sub

    Private Sub dgBunsho_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgBunsho.KeyPress
        Dim ex As New System.EventArgs

        'リターンキーが押されたとき
        If e.KeyChar = Chr(Keys.Return) Then
            'イベントの状態を格納
            'イベントを発行
            cmdOK_Click(sender, ex)
        End If

    End Sub

    Private Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFilSet.Click
        ' BeforeControl is the input box that Servants last tracked. Nothing happens unless that
        ' box is the patient box.
        If IsNothing(Servants.BeforeControl) Then Exit Sub
        If Servants.BeforeControl.Name = txtKANJA.Name Then
            SeachControl.Start(frmKANJA_Search.Name)
            ' The patient search form reports through the same SeachRresult object, and its code
            ' is copied only when that search was not cancelled.
            If SeachRresult.SeachNotCancel = True Then
                txtKANJA.Text = Trim(SeachRresult.Code(""))
                txtKANJA.Focus()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Reached from F5; it moves focus to the start date box.
    ''' </summary>
    Private Sub cmdSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtYMD_S.Focus()
    End Sub

End Class
