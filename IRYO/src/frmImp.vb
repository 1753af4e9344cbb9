' Imports patient records from a user-chosen Shift_JIS CSV file into TK01_KANJYA, adding unknown
' patient numbers and updating known ones, with all rows in one transaction. F11 (key or button)
' runs the whole flow: it checks Servants.IsValid, then fncDataIn picks the file and stores its
' path in fFullPath, then fncDataSet reads that path. fncDataIn must therefore succeed before
' fncDataSet runs. F12 closes the form, and Home moves focus to another open form.
Option Strict Off
Option Explicit On

Imports IXTADOR
Imports DorvaVex
Public Class frmImp
    Public Args As New Collection

    Dim _IDValue As String
    ''' <summary>
    ''' Full path of the CSV chosen in fncDataIn and read by fncDataSet.
    ''' </summary>
    Dim fFullPath As String
    Private WithEvents Servants As New ShadowServants

    ''' <summary>
    ''' Home activates the next open form after this one, skipping frmPassword, and wraps to the
    ''' first such form when this one is last. For example, with forms A, frmImp, B it picks B, and
    ''' with A, B, frmImp it picks A.
    ''' </summary>
    Private Sub frmImp_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Home Then
            Dim fm As Form
            Dim _hit As Boolean

            For Each frm As Form In Application.OpenForms
                If frm.Name <> "frmPassword" Then
                    ' Keeps the first non-password form as the wrap-around target.
                    If fm Is Nothing Then fm = frm
                    If frm.Name = Me.Name Then
                        _hit = True
                    Else
                        If _hit Then
                            fm = frm
                            Exit For
                        End If
                    End If
                End If

            Next
            fm.Activate()
        End If

    End Sub

    ''' <summary>
    ''' Shortcut keys reuse the button handlers and pass Nothing as the event args.
    ''' </summary>
    Private Sub frmImp_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.F11 Then
            Call cmdF11_Click(sender, Nothing)
        ElseIf e.KeyCode = Keys.F12 Then
            Call cmdF12_Click(sender, Nothing)
        End If
    End Sub
    Private Sub frmImp_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
    Private Sub cmdF12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdF12.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub cmdF11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdF11.Click
        Try
            ' Stops before file selection when the check fails and shows the pending message.
            If Not Servants.IsValid Then
                IXTADOR.Message.Show()
                IXTADOR.Message.Focus()
                Exit Sub
            End If
            If Not fncDataIn() Then Exit Sub

            If fncDataSet() Then
                MsgBox("データ取込が完了しました。", MsgBoxStyle.Information)
                cmdF12_Click(sender, e)
            End If
            ' Brings this form back to the front after the dialogs and message boxes.
            Activate()
        Catch ex As Exception '例外処理
            Call IXTADOR.Message.Show("000004", Err.Description)
            Call IXTADOR.ThisSystem.ErrorCenter(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Returns True only when the user confirms a file. Cancelling or an exception leaves the
    ''' default False, so cmdF11 stops.
    ''' </summary>
    Private Function fncDataIn() As Boolean
        Try
            Dim [OF] As New OpenFileDialog
            Dim strIniValue As String
            ' The starting folder comes from the DataIjiPath key in the SYSTEM section of the
            ' system ini file.
            strIniValue = CIni.Read("SYSTEM", "DataIjiPath", IXTADOR.ThisSystem.Ini.FileName, False)

            [OF].InitialDirectory = strIniValue '初期表示

            ' Mono のファイルダイアログは拡張子の大文字小文字を区別するため、小文字も並べる
            [OF].Filter = "ＣＳＶファイル(*.CSV)|*.CSV;*.csv" '拡張子選択

            [OF].Title = "ファイルを選択してください" 'ダイアログボックスのタイトル

            [OF].RestoreDirectory = True '前回選択していたディレクトリを記憶する

            [OF].Multiselect = False '複数のファイル選択を許可しない

            '選択ボタン押下時、遷移し、選択を実行
            If [OF].ShowDialog = Windows.Forms.DialogResult.OK Then
                fFullPath = [OF].FileName

                fncDataIn = True
            End If
        Catch ex As Exception
            Call IXTADOR.Message.Show("000004", Err.Description)
            Call IXTADOR.ThisSystem.ErrorCenter(ex)
            Windows.Forms.Cursor.Current = Cursors.Default
        End Try
    End Function

    Private Function fncDataSet() As Boolean

        ' The connection is opened and the transaction begun before the Try. A failure there goes
        ' to cmdF11's handler without a rollback.
        Dim conIns As OleDb.OleDbConnection = IXTADOR.ThisSystem.Connect '接続文字列を取得

        Dim cmdIns As OleDb.OleDbCommand

        Dim bllUpdate As Boolean
        Dim lngCNT As Long = 0
        Dim strCommand As String

        Dim drChk As OleDb.OleDbDataReader
        Dim objMaster As IXTADOR.Master


        conIns.Open()
        Dim trn As OleDb.OleDbTransaction = conIns.BeginTransaction

        Try
            cmdIns = New OleDb.OleDbCommand
            cmdIns.Connection = trn.Connection
            cmdIns.Transaction = trn

            objMaster = New IXTADOR.Master

            IXTADOR.Message.Clear()
            Windows.Forms.Cursor.Current = Cursors.WaitCursor

            lblMSG1.Visible = True '処理中です…
            lblMSG2.Visible = True '取込件数表示
            lblMSG3.Visible = True

            ' Every line, the first one included, is handled as a data row. Each row must have at
            ' least 8 fields (indexes 0–7). A shorter row throws, and the catch then rolls back
            ' the whole file.
            Using parser As New FileIO.TextFieldParser(fFullPath, System.Text.Encoding.GetEncoding("Shift_JIS"))
                parser.SetDelimiters(",")

                While Not parser.EndOfData
                    '処理中件数と入力中を把握できるよう表示
                    Me.Refresh()
                    '1000件毎に表示
                    lngCNT = lngCNT + 1
                    ' The counter only shows multiples of 1000, so at row 2500 it still shows
                    ' 2000.
                    If lngCNT Mod 1000 = 0 Then lblMSG2.Text = lngCNT

                    bllUpdate = False
                    ' A new generator for each row, so column values from the previous row never
                    ' carry over.
                    Dim InsDta As New DorvaVex.SQLGenerater("TK01_KANJYA")

                    Dim fields As String() = parser.ReadFields() 'フィールドを読み込む
                    Dim strKanjyaNO As String

                    ' Numeric patient numbers are normalised through Double, so "00123" becomes
                    ' "123" and matches the stored number without leading zeros.
                    If IsNumeric(fields(0)) Then
                        strKanjyaNO = CStr(CDbl(fields(0)))
                    Else
                        strKanjyaNO = fields(0)
                    End If

                    strCommand = " SELECT TK01_KANJYA_NO FROM TK01_KANJYA WHERE "
                    strCommand = strCommand & " TK01_KANJYA_NO = '" & Replace(strKanjyaNO, "'", "''") & "'"

                    ' The existence check runs inside trn, so it also sees rows written earlier
                    ' in the same file.
                    cmdIns.CommandText = strCommand
                    drChk = cmdIns.ExecuteReader()

                    If drChk.Read Then
                        bllUpdate = True '既に患者登録されている為、UPDATE処理へ
                    End If
                    ' The reader must be closed before cmdIns runs the insert or update on the
                    ' same connection.
                    drChk.Close()

                    InsDta("TK01_KANJYA_NO", VariantType.String) = strKanjyaNO
                    InsDta("TK01_NAME", VariantType.String) = fields(1)
                    InsDta("TK01_KANA_NAME", VariantType.String) = fields(2)
                    ' Sex defaults to 1. Only "1" or "男" gives 1 and only "2" or "女" gives 2, so
                    ' any other value is stored as 1.
                    Dim SEX As Integer = 1
                    If fields(3) = "1" Then
                        SEX = 1
                    ElseIf fields(3) = "2" Then
                        SEX = 2
                    End If
                    If fields(3) = "男" Then
                        SEX = 1
                    ElseIf fields(3) = "女" Then
                        SEX = 2
                    End If
                    InsDta("TK01_SEIBETSU", VariantType.String) = SEX


                    Dim strBirth As String = fields(4)

                    ' Date text is reformatted to yyyyMMdd, purely numeric text is stored
                    ' unchanged, and anything else becomes 19000101.
                    If IsDate(strBirth) = True Then
                        InsDta("TK01_BIRTH", VariantType.String) = Format(MWCDate(strBirth), "yyyyMMdd")
                    ElseIf IsNumeric(strBirth) = True Then
                        InsDta("TK01_BIRTH", VariantType.String) = strBirth
                    Else
                        InsDta("TK01_BIRTH", VariantType.String) = 19000101
                    End If


                    InsDta("TK01_POST_NO", VariantType.String) = fields(5)

                    Dim nowString As String = fields(6)
                    ' Each pass halves runs of spaces until none remain, so four spaces go to two
                    ' and then to one.
                    Do
                        If InStr(nowString, "  ") = 0 Then Exit Do
                        nowString = Replace(nowString, "  ", " ")
                    Loop
                    InsDta("TK01_ADDRESS", VariantType.String) = nowString
                    InsDta("TK01_TEL", VariantType.String) = fields(7)

                    ' Inserts when the existence check found no row, otherwise updates the row
                    ' with the same escaped patient number.
                    If bllUpdate = False Then
                        strCommand = InsDta.GetInsertCommand
                    Else '患者情報UPDATE
                        strCommand = InsDta.GetUpdateCommand("TK01_KANJYA_NO= '" & Replace(strKanjyaNO, "'", "''") & "'")
                    End If

                    cmdIns.CommandText = strCommand
                    cmdIns.ExecuteNonQuery()
                End While
            End Using

            ' The commit makes every row of the file permanent together, after which the
            ' connection is closed.
            trn.Commit()
            trn.Dispose()
            conIns.Close()
            conIns.Dispose()
            Windows.Forms.Cursor.Current = Cursors.Default

            lblMSG1.Visible = False
            ' The catch path falls through to the default False, so cmdF11 shows no completion
            ' message and keeps the form open.
            Return True

        Catch ex As Exception
            Call IXTADOR.Message.Show("000004", Err.Description)
            ' Rollback discards every row written from this file, including rows processed before
            ' the failing one.
            If Not trn Is Nothing Then
                trn.Rollback()
                trn.Dispose()
            End If
            Call IXTADOR.ThisSystem.ErrorCenter(ex)
            Windows.Forms.Cursor.Current = Cursors.Default

        End Try

    End Function

End Class
