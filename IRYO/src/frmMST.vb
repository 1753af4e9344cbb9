' Lets the user pick, add, delete and reorder stock phrases kept in one of eight master tables,
' chosen by g_Mst, and hands a picked phrase back through g_Text. On load, lstMST shows the
' table's 内容 rows in 連番 order. Deletions and drag reordering change only the list until subToroku
' empties the table and reinserts the list, numbered 1 to n. That happens on close or before a new
' entry is registered. Double-clicking an item copies it into g_Text and sets F_Get so the close
' keeps it; any other close clears g_Text. Line breaks are stored as "$" and restored when an item
' is picked.
Imports DorvaVex
Imports IXTADOR
Public Class frmMST
    ''' <summary>
    ''' A value of -1 means no drag is under way. MouseDown sets it, MouseMove moves it along with
    ''' the dragged item, and MouseUp resets it.
    ''' </summary>
    Private DragStartIdx As Integer = -1 'ドラッグを開始した位置
    ''' <summary>
    ''' True only after an item was picked by double-click, so that FormClosing keeps g_Text instead
    ''' of clearing it.
    ''' </summary>
    Private F_Get As Boolean

    ''' <summary>
    ''' Set in Load from g_Mst and used to build the SQL in subToroku, cmdUpd_Click and DataDelete.
    ''' InitDsp picks its table separately.
    ''' </summary>
    Private strTblName As String
    '*****************************************************************
    '** 処理説明 : フォーム終了時に閉じる前の評価処理
    '**            : リストの内容をマスタへ登録し直す
    '*****************************************************************
    Private Sub frmMST_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Any close not reached through a double-click, including the 戻る button and the window's
        ' close box, returns an empty g_Text.
        If Not F_Get Then
            g_Text = ""
        End If
        ' The table is emptied and rewritten from the list on every close, which is what saves
        ' reordering and deletions. subToroku does both in one transaction, so a failed insert
        ' leaves the table as it was.
        subToroku()
    End Sub
    '*****************************************************************
    '** 処理説明 : フォームロード時の初期処理
    '*****************************************************************
    Private Sub frmMST_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call InitDsp()

        ' Needed for DragEnter and DragDrop to fire, which carry the Ctrl-drag copy.
        Me.lstMST.AllowDrop = True

        ' A g_Mst value outside 1 to 8 leaves strTblName unset.
        Select Case g_Mst
            Case 1
                strTblName = "M_病名"
            Case 2
                strTblName = "M_紹介目的"
            Case 3
                strTblName = "M_既往歴"
            Case 4
                strTblName = "M_症状"
            Case 5
                strTblName = "M_処方"
            Case 6
                strTblName = "M_備考"
            Case 7
                strTblName = "M_診療内容"
            Case 8
                strTblName = "M_治療経過"
        End Select
    Exit Sub
End Sub
    '*****************************************************************
    '** 処理説明 : 「戻る」ボタン押下時の処理
    '*****************************************************************
Private Sub cmdEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnd.Click
    ' g_Text is cleared here, but Close still raises FormClosing, which saves the current list to
    ' the table.
    g_Text = ""
    Me.Close()
    Me.Dispose()
    Exit Sub
End Sub
    '*****************************************************************
    '** 処理説明 : 「削除」ボタン押下時の処理
    '*****************************************************************
Private Sub cmdDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDel.Click

    If Me.lstMST.SelectedItems.Count = 0 Then
        Exit Sub
    End If

    If MsgBox("このデータを削除します。" & vbNewLine & "よろしいですか？", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.No Then
        Exit Sub
    End If

    ' Only the list changes here. The row leaves the table when subToroku rewrites it, on close or
    ' on the next registration.
    Me.lstMST.Items.RemoveAt(Me.lstMST.SelectedIndex)


    Exit Sub
End Sub
    '*****************************************************************
    '** 処理説明 : 「入力分を登録」ボタン押下時の処理
    '*****************************************************************
    Private Sub cmdUpd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpd.Click
        Dim cmd As OleDb.OleDbCommand
        Dim con As OleDb.OleDbConnection
        Dim Num As Integer
        Dim SQL As SQLGenerater
        Dim strSQL As String = ""
        Dim tran As OleDb.OleDbTransaction
        Dim rcd As OleDb.OleDbDataReader

        ' With nothing to register, the list is left unsaved until the form closes.
        If g_Text = "" Then
            MsgBox("入力データがありません", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        '全削除してから
        '再度登録します。
        Call subToroku()

        ' After the rewrite, 連番 runs from 1 to n in list order, so the new row gets n + 1. For
        ' example, with 4 items Max is 4 and Num is 5. On an empty table Max returns Null,
        ' IsNumeric fails and Num stays 1.
        strSQL = "SELECT Max(連番) AS 連番の最大 FROM "
        strSQL = strSQL & strTblName

        Num = 1
        rcd = DataBase.ExecuteReader(strSQL, ThisSystem.Connect)
        If rcd.Read Then
            If IsNumeric(rcd("連番の最大")) Then
                Num = CDbl(Corundum.Nz(rcd("連番の最大"), "")) + 1
            End If
        End If
        rcd.Close()

        '登録処理
        con = ThisSystem.Connect
        con.Open()
        tran = con.BeginTransaction
        cmd = New OleDb.OleDbCommand
        cmd.Connection = tran.Connection
        cmd.Transaction = tran

        SQL = New SQLGenerater(strTblName)
        Message.Clear()
        SQL.Clear()
        ' "$" marks line breaks so that a multi-line entry fits on one list row;
        ' lstMST_DoubleClick turns it back.
        g_Text = g_Text.Replace(System.Environment.NewLine, "$")       'ADD 2005.01.30
        SQL("連番", VariantType.Long) = Num
        SQL("内容", VariantType.String) = g_Text
        strSQL = SQL.GetInsertCommand
        cmd.CommandText = strSQL
        cmd.ExecuteNonQuery()
        tran.Commit()
        tran.Dispose()
        con.Close()
        con.Dispose()

        ' Reloads from the table, so the new entry shows last, after the list order that subToroku
        ' just saved.
        Call InitDsp()
        MsgBox("マスタへの登録が完了しました。", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Clears and refills the list from the table chosen by g_Mst and sets the form title to match.
    ''' </summary>
    Private Sub InitDsp()
        Dim rcd As OleDb.OleDbDataReader
        Dim strSQL As String = ""

        Me.lstMST.Items.Clear()

        Select Case g_Mst
            Case 1
                Me.Text = "病名"
                strSQL = " SELECT * FROM M_病名"
            Case 2
                Me.Text = "紹介目的"
                strSQL = " SELECT * FROM M_紹介目的"
            Case 3
                Me.Text = "既往歴及び家族歴"
                strSQL = " SELECT * FROM M_既往歴"
            Case 4
                Me.Text = "病状経過及び検査結果等"
                strSQL = " SELECT * FROM M_症状"
            Case 5
                Me.Text = "現在の処方"
                strSQL = " SELECT * FROM M_処方"
            Case 6
                Me.Text = "備考"
                strSQL = " SELECT * FROM M_備考"
            Case 7
                Me.Text = "診療内容"
                strSQL = " SELECT * FROM M_診療内容"
            Case 8
                Me.Text = "治療経過"
                strSQL = " SELECT * FROM M_治療経過"
        End Select

        ' Ordering by 連番 is what lets the list order saved by subToroku survive a reload.
        strSQL = strSQL & " ORDER BY 連番"
        rcd = DataBase.ExecuteReader(strSQL, ThisSystem.Connect)
        Do Until rcd.Read = False
            Me.lstMST.Items.Add(Corundum.Nz(rcd("内容"), ""))
        Loop
        rcd.Close()

    Exit Sub
End Sub
    '*****************************************************************
    '** 処理説明 : リストボックスをダブルクリックした時の処理
    '** 備考     : 「入力画面へ戻りますか」の確認は入れず。
    '*****************************************************************
Private Sub lstMST_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstMST.DoubleClick


    ' Text is empty when no item is selected, so a double-click on blank space does nothing.
    If Me.lstMST.Text = "" Then
        Exit Sub
    End If

    g_Text = Me.lstMST.Text.Replace("$", Environment.NewLine)
    ' Must be set before Close so that FormClosing keeps g_Text.
    Me.F_Get = True
    Call Me.Close()
    Call Me.Dispose()
    Exit Sub
End Sub

    Private Sub lstMST_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstMST.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            'マウスの左ボタンが押されていた場合
            'ドラッグする項目のインデックスを取得する
            DragStartIdx = sender.IndexFromPoint(New Point(e.X, e.Y))
        Else
            'マウスの左ボタンが押されていなかった時は何もしない
            DragStartIdx = -1
        End If
    End Sub

    Private Sub lstMST_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstMST.MouseUp
        'ドラッグが終了している
        DragStartIdx = -1
    End Sub

    Private Sub lstMST_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstMST.MouseMove
        ' The item moves live under the pointer rather than on drop. Each time the pointer crosses
        ' onto another row, the item is copied there and the old copy is removed.
        If e.Button = Windows.Forms.MouseButtons.Left And DragStartIdx >= 0 Then
            'マウスの左ボタンが押されている and ドラッグされている項目があった場合
            If (Windows.Forms.Control.ModifierKeys And Windows.Forms.Keys.Control) = Windows.Forms.Keys.Control Then
                'Ctrlが押されていた場合は編集無しでコピーする
                sender.DoDragDrop(sender.Items(DragStartIdx).ToString, _
            DragDropEffects.All)
            Else
                ' IndexFromPoint gives -1 when the pointer is below the last item, so the check
                ' that follows skips the move.
                Dim DragEndIdx As Integer

                'マウスが指している項目のインデックスを取得する
                DragEndIdx = sender.IndexFromPoint(New Point(e.X, e.Y))

                ' Moving down with A,B,C, dragging A from 0 onto 2: the insert at 3 gives A,B,C,A
                ' and removing 0 gives B,C,A. Moving up, dragging C from 2 onto 0: the insert at 0
                ' gives C,A,B,C and removing 3 gives C,A,B. In both cases the item ends at
                ' DragEndIdx.
                If DragStartIdx >= 0 And DragEndIdx >= 0 And DragStartIdx <> DragEndIdx Then
                    'ドラッグされている項目があって and マウスの指している項目がある and ドラッグと同一項目を指していない場合
                    If DragStartIdx < DragEndIdx Then
                        'ドラッグしている項目からマウスの指している位置が下の場合
                        'マウスの指している場所に新しい項目を挿入する
                        sender.Items.Insert(DragEndIdx + 1, sender.Items(DragStartIdx).ToString)
                        'マウスの指している項目を選択状態にする
                        sender.SelectedIndex = DragEndIdx + 1
                        'ドラッグしていた項目を削除する
                        sender.Items.RemoveAt(DragStartIdx)
                    ElseIf DragStartIdx > DragEndIdx Then
                        'ドラッグしている項目からマウスの指している場所が上の場合
                        'マウスの指している場所に新しい項目を挿入する
                        sender.Items.Insert(DragEndIdx, sender.Items(DragStartIdx).ToString)
                        'マウスの指している項目を選択状態にする
                        sender.SelectedIndex = DragEndIdx
                        'ドラッグしていた項目を削除する (+1しているのは挿入した分ずれるから)
                        sender.Items.RemoveAt(DragStartIdx + 1)
                    End If

                    '次にドラッグする項目を移動した場所にする
                    DragStartIdx = DragEndIdx
                End If
            End If
        End If
    End Sub

    Private Sub lstMST_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lstMST.DragEnter
        ' Every drag over the list is accepted, whatever data it carries.
        e.Effect = DragDropEffects.Move
    End Sub

    Private Sub lstMST_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lstMST.DragDrop
        ' Dropped text is appended at the end, so a Ctrl-drag within the list duplicates the item
        ' at the bottom rather than at the drop point.
        sender.Items.Add(e.Data.GetData(DataFormats.Text, True))
    End Sub

    '「戻る」ボタン押下時またはフォームが閉じられる時にリストの値をマスタ登録する
    Private Sub subToroku()
        ' Numbers the rows from 1 in list order, so 連番 records the on-screen order. An empty list
        ' leaves the table empty.
        Dim cmd As OleDb.OleDbCommand
        Dim con As OleDb.OleDbConnection
        Dim i As Integer
        Dim SQL As SQLGenerater
        Dim strSQL As String = ""
        Dim tran As OleDb.OleDbTransaction
        Dim num As Integer

        '登録処理
        con = ThisSystem.Connect
        con.Open()
        tran = con.BeginTransaction
        cmd = New OleDb.OleDbCommand
        cmd.Connection = tran.Connection
        cmd.Transaction = tran

        Try
            '全削除してから同じトランザクションで登録し直す
            cmd.CommandText = "DELETE FROM " & strTblName
            cmd.ExecuteNonQuery()

            For i = 0 To lstMST.Items.Count - 1
                ' num starts at 0 as an Integer, so the first row gets 1.
                num = num + 1

                SQL = New SQLGenerater(strTblName)

                Message.Clear()
                SQL.Clear()
                SQL("連番", VariantType.Long) = num
                ' Items already hold "$" in place of line breaks and are stored as they are.
                SQL("内容", VariantType.String) = lstMST.Items(i)
                strSQL = SQL.GetInsertCommand
                cmd.CommandText = strSQL
                cmd.ExecuteNonQuery()

            Next
        Catch
            ' A failed insert takes the delete back with it, so the table keeps its rows.
            tran.Rollback()
            con.Close()
            ' Rethrows so that FormClosing or cmdUpd_Click sees the error; Commit is never
            ' reached.
            Throw
        End Try
        tran.Commit()
        tran.Dispose()
        con.Close()
        con.Dispose()
    Exit Sub
End Sub

    ''' <summary>
    ''' Empties the whole table in its own transaction and returns True on success. On any exception
    ''' it rolls back and closes, then Exit Try falls through to End Function, which returns the
    ''' default False.
    ''' </summary>
    Public Function DataDelete() As Boolean
        Dim con As OleDb.OleDbConnection
        Dim tran As OleDb.OleDbTransaction = Nothing
        Dim strSql As String

        con = ThisSystem.Connect

        Try
            strSql = "DELETE FROM " & strTblName

            con.Open()
            tran = con.BeginTransaction
            Dim cmd As New OleDb.OleDbCommand
            cmd.Connection = tran.Connection
            cmd.Transaction = tran
            cmd.CommandText = strSql
            cmd.ExecuteNonQuery()

            tran.Commit()
            tran.Dispose()
            con.Close()
            con.Dispose()

            Return True

        Catch ex As Exception
            If Not tran Is Nothing Then
                Call tran.Rollback()
                Call tran.Dispose()
            End If
            ' Closes and disposes the connection only when the failure came after Open succeeded.
            If con.State = ConnectionState.Open Then
                con.Close()
                con.Dispose()
            End If
            Exit Try
        End Try
    End Function

End Class
