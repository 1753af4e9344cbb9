''' <summary>
''' Provides a search dialog over TK01_KANJYA records. The user filters by code, kana name, sex and
''' birth date, and the matches appear in dgKanja ordered by kana name. Get_WhereSt turns the inputs
''' into a WHERE clause, GetReadDataSql wraps it in the SELECT, and ShowDisplay runs that query and
''' binds dtKanja to the grid. Load runs the search once and cancels the dialog when nothing
''' matches. Confirming with F11, Enter or a double-click copies the current row's code and name
''' into IXTADOR.SeachRresult, sets its SeachNotCancel flag and closes the form; F12 closes without
''' touching the result.
''' </summary>
Public Class frmKANJA_Search
    '****************************************************************************
    '   プロパティー
    '****************************************************************************
    Public Args As New Collection

    ''' <summary>
    ''' Grid column positions follow the column order of the SELECT in GetReadDataSql (CODE,
    ''' KANJA_NANE, KANA_NAME), so reordering that SELECT means changing these values too.
    ''' </summary>
    Private Const CodeColumnNo As Integer = 0
    Private Const NameColumnNo As Integer = 1
    Private Const KanaColumnNo As Integer = 2

    '****************************************************************************
    '   メンバー
    '****************************************************************************
    Private WithEvents dtKanja As New DataTable            ' データテーブル
    ''' <summary>
    ''' Holds the three ShadowServant wrappers and the three sex radio buttons that are registered
    ''' in Load.
    ''' </summary>
    Private WithEvents Servants As New DorvaVex.ShadowServants

    '****************************************************************************
    '   フォームイベント
    '****************************************************************************
    Private Sub frmKANJA_Search_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' F5 only returns focus to the code box, F11 confirms like OK and F12 cancels. The
        ' handlers are called directly with Nothing as the event args, which none of them reads.
        If e.KeyCode = System.Windows.Forms.Keys.F5 Then
            cmdSet_Click(sender, Nothing)
        ElseIf e.KeyCode = System.Windows.Forms.Keys.F11 Then
            cmdOK_Click(sender, Nothing)
        ElseIf e.KeyCode = System.Windows.Forms.Keys.F12 Then
            cmdCancel_Click(sender, Nothing)
        End If
    End Sub

    '--------------------------------------------------------------------------------
    '　機能：フォームロード時の処理を行う
    '　引数：なし
    '　戻値：なし
    '　備考：
    '--------------------------------------------------------------------------------
    Private Sub frmKANJA_Search_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            '//起動
            IXTADOR.ThisSystem.start()

            'コードのシャドゥを生成
            Dim oSdwCd As New DorvaVex.ShadowServant(Me.txtCode, 10, DorvaVex.InputType.Text)
            oSdwCd.AllowEmpty = False
            Me.Servants.Add(oSdwCd)

            'ｶﾅ名称のシャドゥを生成
            Dim osdwNS As New DorvaVex.ShadowServant(Me.txtKANA, 24, DorvaVex.InputType.Text)
            osdwNS.AllowEmpty = False
            Me.Servants.Add(osdwNS)

            '生年月日のシャドゥを生成
            Dim osdwB As New DorvaVex.ShadowServant(Me.txtBirth, 8, DorvaVex.InputType.Int)
            ' The birth box is wrapped as InputType.Int, which fits Get_WhereSt comparing
            ' TK01_BIRTH as a number.
            osdwB.AllowEmpty = False
            Me.Servants.Add(osdwB)

            '   性別
            Me.Servants.Add(Me.rbtMen)
            Me.Servants.Add(Me.rbtWomen)
            Me.Servants.Add(Me.rbtTowanai)

            Me.txtCode.Focus()

            DorvaVex.CorundumWindows.ClearControls(Me.Controls)

            ' This is set after ClearControls so that the first query runs with rbtTowanai
            ' selected, and Get_WhereSt then adds no sex condition.
            Me.rbtTowanai.Checked = True
            '//初期表示
            If Me.ShowDisplay() = False Then
                'Load の中で破棄すると ShowDialog が例外になり、Close も読込中は効かないので、DialogResult で閉じる
                Me.DialogResult = DialogResult.Cancel
                Exit Sub
            End If

        Catch ex As Exception
            '//ｴﾗｰメッセージの表示
            IXTADOR.Message.Show("000004", Err.Description)
            '//エラーログ生成
            IXTADOR.ThisSystem.ErrorCenter(ex)
        End Try
    End Sub

    '--------------------------------------------------------------------------------
    '　機能：実行ボタン押下時の処理を行う
    '　引数：なし
    '　戻値：なし
    '　備考：
    '--------------------------------------------------------------------------------
    Private Sub btnFilter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFilter.Click

        Call ShowDisplay()

    End Sub

    '--------------------------------------------------------------------------------
    '　機能：キャンセルボタン押下時の処理を行う
    '　引数：なし
    '　戻値：なし
    '　備考：
    '--------------------------------------------------------------------------------
    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        'ﾌｫｰﾑのｷｬﾝｾﾙ
        Me.Close()
        Me.Dispose()

    End Sub

    '--------------------------------------------------------------------------------
    '　機能：OKボタン押下時の処理を行う
    '　引数：なし
    '　戻値：なし
    '　備考：
    '--------------------------------------------------------------------------------
    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Try
            ' Reads from the row holding the current cell, taking the code and name from columns
            ' CodeColumnNo and NameColumnNo. When the grid has no rows, the flag is set to False
            ' and the form still closes.
            With Me.dgKanja

                'データグリッドに値が存在する場合、戻り値を設定する
                If .RowCount > 0 Then

                    'コード
                    IXTADOR.SeachRresult.Code("") = DorvaVex.Corundum.Nz(.Item(.CurrentCell.RowNumber, CodeColumnNo), "")
                    '名称
                    IXTADOR.SeachRresult.Name = DorvaVex.Corundum.Nz(.Item(.CurrentCell.RowNumber, NameColumnNo), "")
                    'キャンセルフラグ
                    IXTADOR.SeachRresult.SeachNotCancel = True
                Else
                    'キャンセルフラグ
                    IXTADOR.SeachRresult.SeachNotCancel = False
                End If

            End With

            'ﾌｫｰﾑのｷｬﾝｾﾙ
            Me.Close()
            Me.Dispose()

        Catch ex As Exception
            '//ｴﾗｰメッセージの表示
            IXTADOR.Message.Show("000004", Err.Description)
            '//エラーログ生成
            IXTADOR.ThisSystem.ErrorCenter(ex)
        End Try
    End Sub

    '****************************************************************************
    '   表示処理
    '****************************************************************************
    '--------------------------------------------------------------------------------
    '　機能：対象データを検索してグリッドに表示する
    '　引数：なし
    '　戻値：対象データが存在しない場合False
    '　備考：
    '--------------------------------------------------------------------------------
    Public Function ShowDisplay() As Boolean

        ' Runs the query twice. The first run goes into a throwaway DataSet only to learn whether
        ' any row matches. The second rebuilds the SQL from the same inputs and fills dtKanja,
        ' which then becomes the grid's data source. Returns False only when the first run finds
        ' no rows. An exception is reported through message 000004 and ErrorCenter, and the
        ' function still returns True.
        Dim sSql As String                      'SQL
        Dim oCn As OleDb.OleDbConnection        'コネクション
        Dim oCmd As OleDb.OleDbCommand          'コマンド
        Dim oAdapter As OleDb.OleDbDataAdapter  'アダプタ
        Dim oDs As DataSet                      'データセット

        '//データ取得SQL
        sSql = Me.GetReadDataSql()

        '//各オブジェクト作成
        oCn = IXTADOR.ThisSystem.Connect
        oCmd = New OleDb.OleDbCommand(sSql, oCn)
        oAdapter = New OleDb.OleDbDataAdapter(oCmd)
        oDs = New DataSet

        Try

            '//アダプタがデータ取得
            oAdapter.Fill(oDs, "Default")
            'データテーブルをクリア
            dtKanja.Clear()

            ' dtKanja was already cleared above, so when nothing matches, the earlier results are
            ' gone from it by the time message 000001 is shown.
            If oDs.Tables(0).Rows.Count = 0 Then
                '//終了処理を行う
                oCn.Close()
                oCn.Dispose()
                IXTADOR.Message.Show("000001")
                Return False
            End If

            '//データ取得SQL
            sSql = Me.GetReadDataSql()

            '//各オブジェクト作成
            oCmd = New OleDb.OleDbCommand(sSql, oCn)
            oAdapter = New OleDb.OleDbDataAdapter(oCmd)

            '//アダプタがデータ取得
            ' Unbound first: Mono's grid does not rebuild its rows from a table cleared and refilled while bound
            dgKanja.DataSource = Nothing
            oAdapter.Fill(dtKanja)
            'データテーブル名
            dtKanja.TableName = "TableKanja"

            'グリッドをバインド
            dgKanja.DataSource = dtKanja
            ' The connection is closed both here and on the no-rows path above.
            oCn.Close()
            oCn.Dispose()
            'グリッドにフォーカスをセット
            dgKanja.Focus()

        Catch ex As Exception
            '//ｴﾗｰメッセージの表示
            IXTADOR.Message.Show("000004", Err.Description)
            '//エラーログ生成
            IXTADOR.ThisSystem.ErrorCenter(ex)
        End Try
        Return True

    End Function

    '--------------------------------------------------------------------------------
    '　機能：表示すべき情報を取得するSELECT文を作成する
    '　引数：なし
    '　戻値：文字列
    '　備考：
    '--------------------------------------------------------------------------------

    Private Function GetReadDataSql() As String

        Dim sSql As String

        sSql = "SELECT TK01_KANJYA_NO AS CODE, TK01_NAME AS KANJA_NANE"
        sSql = sSql & ", Trim(TK01_KANA_NAME) AS KANA_NAME"
        ' IIf shows 1 as the male label and any other value, including 2, as the female label.
        sSql = sSql & ", IIf([TK01_SEIBETSU]=1,'男','女') AS SEIBETSU"
        ' TK01_BIRTH is split by character position into yyyy/mm/dd text, e.g. 19800102 becomes
        ' 1980/01/02; this relies on the value having eight characters.
        sSql = sSql & ", Mid([TK01_BIRTH],1,4) & ""/"" & Mid([TK01_BIRTH],5,2) & ""/"" & Mid([TK01_BIRTH],7,2) AS BIRTH"

        sSql = sSql & " FROM TK01_KANJYA "

        ' Get_WhereSt returns the clause with its leading WHERE keyword, so it goes straight after
        ' the FROM part.
        sSql = sSql & Me.Get_WhereSt

        sSql = sSql & " ORDER BY TK01_KANA_NAME"

        Return sSql

    End Function

    '--------------------------------------------------------------------------------
    '　機能：SELECT文の条件項目を作成する
    '　引数：なし
    '　戻値：文字列
    '　備考：
    '--------------------------------------------------------------------------------
    Private Function Get_WhereSt() As String

        Dim sWhere As String = "" 'WHERE文
        Dim sCd As String         'コード条件用

        ' A code is used only when it is numeric after trimming, and then as an exact match on the
        ' quoted value. Non-numeric text such as A1 is ignored, so the search runs as if the box
        ' were empty.
        If Len(Trim(Me.txtCode.Text)) <> 0 Then
            '数値の場合、厳密検索
            If IsNumeric(Trim(Me.txtCode.Text)) = True Then
                sCd = Trim(Me.txtCode.Text)
                sWhere = "TK01_KANJYA_NO = '" & sCd & "'"
            End If
        End If

        If sWhere.Length <> 0 Then sWhere = sWhere & " AND "
        ' This exclusion is added on every call, so the result is never empty and always starts
        ' with WHERE.
        sWhere = sWhere & " Trim(TK01_KANJYA_NO) NOT LIKE '%*%'"

        'ｶﾅ名称
        If Len(Trim(Me.txtKANA.Text)) <> 0 Then
            If sWhere.Length <> 0 Then sWhere = sWhere & " AND "
            ' Single quotes in the kana text are doubled so they stay inside the SQL literal, and
            ' the term may match anywhere in the trimmed kana name.
            sWhere = sWhere & " Trim(TK01_KANA_NAME) LIKE '%" & Replace(Trim(Me.txtKANA.Text), "'", "''") & "%'"
        End If

        '性別
        If Me.rbtTowanai.Checked = False Then
            If sWhere.Length <> 0 Then sWhere = sWhere & " AND "
            ' The sex condition applies only when rbtTowanai is unchecked: men maps to 1 and women
            ' to 2.
            If Me.rbtMen.Checked = True Then
                sWhere = sWhere & " TK01_SEIBETSU = 1 "
            ElseIf Me.rbtWomen.Checked = True Then
                sWhere = sWhere & " TK01_SEIBETSU = 2 "
            End If
        End If

        ' 生年月日
        If Len(Trim(Me.txtBirth.Text)) <> 0 Then
            If sWhere.Length <> 0 Then sWhere = sWhere & " AND "
            ' Slashes are removed and Val turns the rest into a number, e.g. 1980/01/02 becomes
            ' 19800102, which is compared unquoted with TK01_BIRTH.
            sWhere = sWhere & " TK01_BIRTH = " & Val(Replace(Trim(Me.txtBirth.Text), "/", ""))
        End If

        ' Example: code 123, kana AB, men and birth 19800102 give WHERE TK01_KANJYA_NO = '123' AND
        ' Trim(TK01_KANJYA_NO) NOT LIKE '%*%' AND Trim(TK01_KANA_NAME) LIKE '%AB%' AND
        ' TK01_SEIBETSU = 1 AND TK01_BIRTH = 19800102.
        If sWhere.Length <> 0 Then sWhere = " WHERE " & sWhere


        Return (sWhere)

    End Function

    ''' <summary>
    ''' A double-click on the grid confirms the current row through the same path as the OK key.
    ''' </summary>
    Private Sub dgKanja_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgKanja.DoubleClick
        cmdOK_Click(sender, e)
    End Sub

    Private Sub dgKanja_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgKanja.KeyPress

        ' Only Enter confirms; any other key is left to the grid.
        If e.KeyChar = ControlChars.Cr Then
            Dim ev As New System.EventArgs
            cmdOK_Click(sender, ev)
        End If

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    ''' <summary>
    ''' Called from the F5 key handler; it only moves focus back to the code box so a new search can
    ''' be typed.
    ''' </summary>
    Private Sub cmdSet_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Me.txtCode.Focus()

    End Sub

End Class
