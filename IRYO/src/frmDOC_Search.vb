' A modal dialog for picking a doctor: the user narrows the doctor table by code and by kana name,
' the matches fill a grid, and the chosen row's code and name go back to the caller through
' SeachRresult. Load sets up input handling for the two text boxes, clears the controls and runs
' the first search through ShowDisplay, and the filter button runs it again. ShowDisplay takes its
' SQL from GetReadDataSql and Get_WhereSt and its values from SetWhereParameters. Both read the
' same text boxes, so placeholders and parameters come out in the same order. Confirming (F11,
' double-click, Enter) writes SeachRresult and closes; Cancel (F12) closes without writing it.
Option Strict On
Option Explicit On
Imports IXTADOR
Imports DorvaVex
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
''' <summary>
''' 医師検索
''' </summary>
Public Class frmDOC_Search
#Region "内部定数"

    'データグリッドのカラム定数
    Private Const CodeColumnNo As Integer = 0
    ''' <summary>
    ''' These indexes follow the SELECT column order, so index 1 is TU04_DOCTOR_NAME, not the kana
    ''' column at index 2; reordering the SELECT changes what cmdOK_Click returns.
    ''' </summary>
    Private Const NameColumnNo As Integer = 1
#End Region

#Region "内部変数"

    Public Args As New Collection

    ''' <summary>
    ''' Kept for the life of the form; each search clears and refills this one table, then binds it
    ''' to the grid again.
    ''' </summary>
    Private WithEvents dtDoctor As New DataTable
    Private WithEvents Servants As New ShadowServants

#End Region

#Region "Constructor"
#End Region

#Region "Event"
    Private Sub frmDOC_Search_KeyUp(ByVal sender As Object, _
                                    ByVal e As System.Windows.Forms.KeyEventArgs) _
                                    Handles MyBase.KeyUp

        ' The handlers are called directly with Nothing as EventArgs, which none of them reads.
        If e.KeyCode = Keys.F5 Then
            cmdSet_Click(sender, Nothing)
        ElseIf e.KeyCode = Keys.F11 Then
            cmdOK_Click(sender, Nothing)
        ElseIf e.KeyCode = Keys.F12 Then
            cmdCancel_Click(sender, Nothing)
        End If
    End Sub

#Region "FormLoad"
    '/*--------------------------------------    */
    '/*      Form Load                           */
    '/* -------------------------------------    */
    Private Sub frmDOC_Search_Load(ByVal sender As System.Object, _
                                   ByVal e As System.EventArgs) _
                                    Handles MyBase.Load
        Try


            '/* --------------------------- */
            '/*      システムクラス取得     */
            '/* --------------------------- */
            IXTADOR.ThisSystem.start()

            ' Each text box gets a ShadowServant built with a length (8 for the code, 24 for the
            ' name) and an input type, and the servants are gathered in Servants.
            Dim oT03Code As New ShadowServant(Me.txtCode, _
                                            8, _
                                            InputType.Number)
            oT03Code.AllowEmpty = False
            Servants.Add(oT03Code)

            Dim oName As New ShadowServant(Me.txtName, _
                                            24, _
                                            InputType.KatakanaHalf)
            oName.AllowEmpty = False
            Servants.Add(oName)

            Me.dgDoctor.Focus()
            ' Get_WhereSt adds a condition only for non-blank boxes, so with both boxes empty the
            ' first search has no WHERE clause and lists the whole table ordered by code.
            CorundumWindows.ClearControls(Me.Controls)

            ' ShowDisplay returns False only when the query finds no rows; after an exception it
            ' still returns True, so the form stays open.
            If ShowDisplay() = False Then
                'Load の中で破棄すると ShowDialog が例外になり、Close も読込中は効かないので、DialogResult で閉じる
                Me.DialogResult = DialogResult.Cancel
            End If
            Exit Sub

        Catch ex As Exception
            ' Err.Description holds the message of the exception just caught.
            Message.Show("000004", Err.Description)
            IXTADOR.ThisSystem.ErrorCenter(ex)

        End Try

    End Sub
#End Region

    Private Sub btnFilter_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) _
                                Handles btnFilter.Click

        '/* ----------------------------------------------- */
        '/* 再表示                                          */
        '/* ----------------------------------------------- */
        Me.ShowDisplay()

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles cmdCancel.Click

        '/* ------------------------------------------ */
        '/* 終了処理                                   */
        '/* ------------------------------------------ */
        Me.Close()
        ' Dispose follows Close, so the caller must not use this form after cancelling.
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' In the shown code this runs only from F11, a double-click on the grid or Enter in the grid.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs)

        Try

            With Me.dgDoctor


                ' The selected row comes from the current cell; with the cursor on the third row,
                ' RowNumber is 2 and the code is read from column 0 of that row. An empty grid
                ' sets SeachNotCancel to False, which looks the same as a cancel.
                If .RowCount > 0 Then

                    SeachRresult.Code = CStr(.Item(.CurrentCell.RowNumber, _
                                                   CodeColumnNo))

                    SeachRresult.Name = CStr(.Item(.CurrentCell.RowNumber, _
                                                   NameColumnNo))

                    SeachRresult.SeachNotCancel = True

                Else

                    SeachRresult.SeachNotCancel = False

                End If

            End With

            '/*----------------------------------------    */
            '/*  終了処理                                  */
            '/* ----------------------------------------   */
            Me.Close()
            Me.Dispose()

        Catch ex As Exception
            Message.Show("000004", Err.Description)
            IXTADOR.ThisSystem.ErrorCenter(ex)

        End Try

    End Sub

#End Region

#Region "処理"

''' <summary>
''' Runs the query twice: first into a throwaway DataSet only to count rows, then into dtDoctor for
''' display. Zero rows shows message 000001, closes the connection and returns False.
''' </summary>
Public Function ShowDisplay() As Boolean

        Dim cnConnection As OleDbConnection


        Dim ReadDataSql As String
        Dim cmCommand As OleDbCommand
        Dim daAdapter As OleDbDataAdapter
        Dim dsDataSet As DataSet


        '/*--------------------------------------    */
        '/*      検索ＳＱＬ文                        */
        '/* -------------------------------------    */
        ReadDataSql = GetReadDataSql()

        '/*--------------------------------------    */
        '/*      データベースとの接続                */
        '/*                                          */
        '/* -------------------------------------    */
        cnConnection = CType(IXTADOR.ThisSystem.Connect, OleDbConnection)


        ' OleDb binds ? placeholders by position, so SetWhereParameters must add values in the
        ' order Get_WhereSt writes them: code first, then name.
        cmCommand = New OleDbCommand(ReadDataSql, cnConnection)
        SetWhereParameters(cmCommand)

        daAdapter = New OleDbDataAdapter(cmCommand)

        dsDataSet = New DataSet

        Try
            '/* --------------------------- */
            '/*      件数事前チェック       */
            '/* --------------------------- */
            daAdapter.Fill(dsDataSet, "Default")

            ' Clearing happens before the zero-row check, so a search with no matches also leaves
            ' the grid empty.
            dtDoctor.Clear()

            If dsDataSet.Tables(0).Rows.Count = 0 Then

                cnConnection.Close()
                cnConnection.Dispose()

                IXTADOR.Message.Show("000001")

                Return False

            End If

            '/* --------------------------- */
            '/*      データ取得             */
            '/* --------------------------- */
            ReadDataSql = GetReadDataSql()

            ' A second command is built, and SetWhereParameters reads the text boxes again to give
            ' it its own parameters.
            cmCommand = New OleDbCommand(ReadDataSql, cnConnection)
            SetWhereParameters(cmCommand)
            daAdapter = New OleDbDataAdapter(cmCommand)

            ' Unbound first: Mono's grid does not rebuild its rows from a table cleared and refilled while bound
            dgDoctor.DataSource = Nothing
            daAdapter.Fill(dtDoctor)

            dtDoctor.TableName = "TableDoctor"

            Me.dgDoctor.DataSource = dtDoctor

            cnConnection.Close()
            cnConnection.Dispose()

            Me.dgDoctor.Focus()

        Catch ex As Exception
            Message.Show("000004", Err.Description)
            IXTADOR.ThisSystem.ErrorCenter(ex)

        End Try

        ' This line is also reached after a caught exception, so the caller sees True even though
        ' the grid may not have been refilled.
        Return True

    End Function

#End Region

#Region "サブルーチン"

    '/*--------------------------------------    */
    '/*      Sql文                               */
    '/* -------------------------------------    */
    Private Function GetReadDataSql() As String
        Dim wkSql As String

        '/* ---------------------- */
        '/*  検索ＳＱＬの設定      */
        '/* ---------------------- */
        wkSql = "SELECT TU04_DOCTOR_CODE, " & _
                "TU04_DOCTOR_NAME, " & _
                "TU04_KANA_DOCTOR_NAME "

        ' The leading space keeps FROM apart from the last column name.
        wkSql = wkSql & " FROM TU04_DOCTOR_TABLE"

        '/*----------------------------------------------------------*/
        '/*  really Select SQL                                       */
        '/*----------------------------------------------------------*/
        wkSql = wkSql & Get_WhereSt()

        ' Sorting by code keeps the grid order the same for every filter.
        wkSql = wkSql & " ORDER BY TU04_DOCTOR_CODE "

        Return wkSql

    End Function
    ''' <summary>
    ''' Builds the WHERE clause from trimmed box contents, so boxes holding only spaces count as
    ''' blank. With code 123 and name ｱ the result is " WHERE  TU04_DOCTOR_CODE = ? AND
    ''' TU04_KANA_DOCTOR_NAME LIKE ?"; with both blank it returns an empty string.
    ''' </summary>
    Private Function Get_WhereSt() As String

        Dim wkSt As String = ""

        '/* ---------------------- */
        '/*  コード                */
        '/* ---------------------- */
        If Len(Trim(txtCode.Text)) <> 0 Then
            wkSt = " TU04_DOCTOR_CODE = ?"
        End If

        '/* ---------------------- */
        '/*  かな名称              */
        '/* ---------------------- */
        If Len(Trim(txtName.Text)) <> 0 Then
            ' AND is needed only when the code condition is already there.
            If wkSt.Length <> 0 Then
                wkSt = wkSt & " AND "
            End If
            wkSt = wkSt & " TU04_KANA_DOCTOR_NAME LIKE ?"
        End If

        If wkSt.Length <> 0 Then
            wkSt = " WHERE " & wkSt
        End If

        Return wkSt

    End Function

    '/* ---------------------- */
    '/*  検索条件のパラメータ  */
    '/* ---------------------- */
    Private Sub SetWhereParameters(ByVal cmCommand As OleDbCommand)

        ' Uses the same blank tests as Get_WhereSt, so the number of parameters always equals the
        ' number of placeholders.
        If Len(Trim(txtCode.Text)) <> 0 Then
            cmCommand.Parameters.AddWithValue("@DOCTOR_CODE", Trim(txtCode.Text))
        End If

        If Len(Trim(txtName.Text)) <> 0 Then
            ' The % on both sides matches the text anywhere in the kana name, so ﾔﾏ becomes %ﾔﾏ%.
            ' The parameter names are only labels, because OleDb matches ? by position.
            cmCommand.Parameters.AddWithValue("@KANA_DOCTOR_NAME", "%" & Trim(txtName.Text) & "%")
        End If

    End Sub

#End Region

    '/* -------------------------------------- */
    '/*      ダブルクリック                    */
    '/* ---------------------------------------*/
    Private Sub dgDoctor_DoubleClick(ByVal sender As Object, _
                                     ByVal e As System.EventArgs) _
                                        Handles dgDoctor.DoubleClick

        '/* ------------------------------------------ */
        '/*  ＯＫ処理                                  */
        '/* ------------------------------------------ */
        cmdOK_Click(sender, e)

    End Sub

    '/* -------------------------------------- */
    '/*      リターン                          */
    '/* ---------------------------------------*/
    Private Sub dgDoctor_KeyPress(ByVal sender As Object, _
                                  ByVal e As System.Windows.Forms.KeyPressEventArgs) _
                                    Handles dgDoctor.KeyPress
        ' Enter in the grid confirms the row under the cursor, the same as a double-click.
        If e.KeyChar = ChrW(Keys.Return) Then

            Dim ev As New EventArgs

            cmdOK_Click(sender, ev)

        End If

    End Sub


Private Sub dgDoctor_Navigate(ByVal sender As Object, _
                              ByVal ne As System.Windows.Forms.NavigateEventArgs) _
                                Handles dgDoctor.Navigate

    End Sub


    ''' <summary>
    ''' Reached only from F5 in the shown code; it moves the cursor back to the code box to start a
    ''' new search.
    ''' </summary>
    Private Sub cmdSet_Click(ByVal sender As System.Object, _
                             ByVal e As System.EventArgs)
        Me.txtCode.Focus()
    End Sub


End Class
