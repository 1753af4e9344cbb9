' Lets the user search the KIKAN_T table, optionally by an exact KIKAN_CODE typed into txtCode,
' and pick one row to hand back through SeachRresult. Load registers input checking on txtCode,
' clears the controls and runs ShowDisplay; if nothing matches, the dialog closes as cancelled.
' ShowDisplay builds the SQL with GetReadDataSql and binds the value with AddWhereParameter, then
' fills dtKikan, which the grid dgKikan shows. Picking a row (F11, double-click or Enter in the
' grid) runs cmdOK_Click, which copies the current row's code and name into SeachRresult.
Imports System.Data.SqlClient
Imports DorvaVex
Imports IXTADOR

''' <summary>
''' 紹介医療機関検索一覧画面
''' </summary>
''' <remarks></remarks>
Public Class frmKIKAN_Search
#Region "メンバー変数"
    Public Args As New Collection()
    ''' <summary>コードコラムNo</summary>
    Private Const CodeColumnNo As Integer = 0
    ''' <summary>名称コラムNo</summary>
    Private Const NameColumnNo As Integer = 1
    Private Const KanaColumnNo As Integer = 2
    ''' <summary>テーブル</summary>
    Private WithEvents dtKikan As New DataTable()
    Private WithEvents Servants As New ShadowServants()
#End Region

#Region "キーイベント関連処理（上書き）"

    ''' <summary>
    ''' F5, F11 and F12 stand in for buttons by calling their handlers directly with Nothing as the
    ''' event arguments.
    ''' </summary>
    Private Sub frmKIKAN_Search_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        '検索ボタンをクリックする
        If e.KeyCode = Keys.F5 Then
            ' cmdSet_Click only moves focus to txtCode; the actual search runs from btnFilter.
            cmdSet_Click(sender, Nothing)
            '確定ボタンをクリックする
        ElseIf e.KeyCode = Keys.F11 Then
            cmdOK_Click(sender, Nothing)
            '閉じるボタンをクリックする
        ElseIf e.KeyCode = Keys.F12 Then
            cmdCancel_Click(sender, Nothing)
        End If

    End Sub

#End Region

#Region "フォームロード"

    Private Sub frmKIKAN_Search_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            '排他の開始
            ThisSystem.start()
            Dim shadow As ShadowServant
            ' txtCode is registered with the arguments 6 and InputType.Numeric, and AllowEmpty is
            ' set to False.
            shadow = New ShadowServant(txtCode, 6, InputType.Numeric)
            shadow.AllowEmpty = False
            Servants.Add(shadow)

            txtCode.Focus()

            ' This runs before the first ShowDisplay, which reads txtCode.Text, so whatever this
            ' leaves in txtCode decides the first query.
            CorundumWindows.ClearControls(Me.Controls)

            ' ShowDisplay returns False only when the query finds no rows.
            If ShowDisplay() = False Then
                'Load の中で破棄すると ShowDialog が例外になり、Close も読込中は効かないので、DialogResult で閉じる
                Me.DialogResult = DialogResult.Cancel
                Exit Sub
            End If
        Catch ex As Exception
            ' Errors are shown and logged, and the form stays open.
            Message.Show("000004", Err.Description)
            ThisSystem.ErrorCenter(ex)
        End Try
    End Sub
#End Region

#Region "フィルター操作"
    ''' <summary>
    ''' フィルタ実行
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnFilter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFilter.Click
        ' The result is ignored here, so when nothing matches, the form stays open with the old
        ' results already cleared.
        ShowDisplay()
    End Sub
#End Region

#Region "ボタン操作"
    ''' <summary>
    ''' 終了
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Cancel leaves SeachRresult unwritten, so the caller sees whatever it held before.
        Me.Close()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' 戻り値設定決定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            'データグリッドで選択した行を戻り値に登録
            With dgKikan
                ' With no rows, SeachNotCancel is False and Code and Name keep their earlier
                ' values.
                If .RowCount > 0 Then
                    ' Column 0 is KIKAN_CODE and column 1 is KIKAN_MEI, matching the SELECT order
                    ' in GetReadDataSql.
                    SeachRresult.Code = Nz(.Item(.CurrentCell.RowNumber, CodeColumnNo), "")
                    SeachRresult.Name = Nz(.Item(.CurrentCell.RowNumber, NameColumnNo), "")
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
#End Region

#Region "内部処理"
    ''' <summary>
    ''' 表示
    ''' </summary>
    ''' <remarks></remarks>
    Public Function ShowDisplay() As Boolean
        Dim strSQL As String = GetReadDataSql()
        Dim cn As OleDb.OleDbConnection = DirectCast(ThisSystem.Connect(), OleDb.OleDbConnection)
        Dim cm As OleDb.OleDbCommand = New OleDb.OleDbCommand(strSQL, cn)
        AddWhereParameter(cm)
        Dim da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(cm)
        Dim ds As New DataSet()

        '該当データを取得
        Try
            ' This first fill goes into a throwaway DataSet only to count the rows; dtKikan is
            ' then emptied before the count is checked.
            da.Fill(ds, "Default")

            '初期化
            dtKikan.Clear()

            '該当データがない場合
            If ds.Tables(0).Rows.Count = 0 Then
                ' With no rows, the connection is closed here because the normal close further
                ' down is skipped.
                cn.Close()
                cn.Dispose()
                Message.Show("000001")
                Return False
            End If
            '抽出条件を取得
            strSQL = GetReadDataSql()

            ' The same SQL and parameter are rebuilt from txtCode for the real fill into dtKikan.
            cm = New OleDb.OleDbCommand(strSQL, cn)
            AddWhereParameter(cm)
            da = New OleDb.OleDbDataAdapter(cm)
            '取得
            ' Unbound first: Mono's grid does not rebuild its rows from a table cleared and refilled while bound
            dgKikan.DataSource = Nothing
            da.Fill(dtKikan)

            dtKikan.TableName = "TableKikan"

            '画面に反映
            dgKikan.DataSource = dtKikan
            'コネクションの破棄
            cn.Close()
            cn.Dispose()

            dgKikan.Focus()

        Catch ex As Exception
            Message.Show("000004", Err.Description)
            ThisSystem.ErrorCenter(ex)
        End Try
        ' This is also reached after a caught exception, so a failed load still leaves the form
        ' open.
        Return True
    End Function
    ''' <summary>
    ''' データの読込み用ＳＱＬ文生成
    ''' </summary>
    ''' <returns>ＳＱＬ文</returns>
    ''' <remarks></remarks>
    Private Function GetReadDataSql() As String
        Dim strSQL As String
        strSQL = "SELECT KIKAN_CODE, KIKAN_MEI"
        strSQL = strSQL & " FROM KIKAN_T "
        strSQL = strSQL & Get_WhereSt()
        ' Rows are sorted by kana reading and then by code, even though the kana column is not
        ' selected.
        strSQL = strSQL & " ORDER BY KIKAN_KANA, KIKAN_CODE"
        Return strSQL
    End Function

    ''' <summary>
    ''' データの取出し条件を返す
    ''' </summary>
    ''' <returns>条件文</returns>
    ''' <remarks></remarks>
    Private Function Get_WhereSt() As String

        Dim strWhereSt As String = ""

        ' This test must match the one in AddWhereParameter, so that each ? placeholder gets
        ' exactly one parameter.
        If Len(Trim(txtCode.Text)) <> 0 Then
            strWhereSt = " KIKAN_CODE = ?"
        End If

        '取得条件がある場合は
        If strWhereSt.Length <> 0 Then
            strWhereSt = " WHERE " & strWhereSt
        End If

        Return strWhereSt
    End Function

    ''' <summary>
    ''' 取出し条件のパラメータを設定する
    ''' </summary>
    ''' <param name="cm">コマンド</param>
    ''' <remarks></remarks>
    Private Sub AddWhereParameter(ByVal cm As OleDb.OleDbCommand)
        If Len(Trim(txtCode.Text)) <> 0 Then
            ' OleDb binds parameters by position to ?, not by name. For example, "  123 " becomes
            ' WHERE KIKAN_CODE = ? with "123".
            cm.Parameters.AddWithValue("@KIKAN_CODE", Trim(txtCode.Text))
        End If
    End Sub
#End Region

#Region "その他"
    Private Sub dgKikan_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgKikan.DoubleClick
        cmdOK_Click(sender, e)
    End Sub

    Private Sub dgKikan_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgKikan.KeyPress
        ' Chr(13) is the Enter key.
        If e.KeyChar = Chr(13) Then
            Dim args As New EventArgs()
            cmdOK_Click(sender, args)
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Not wired to a button click; it is reached only through F5.
    ''' </summary>
    Private Sub cmdSet_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        txtCode.Focus()
    End Sub

End Class
