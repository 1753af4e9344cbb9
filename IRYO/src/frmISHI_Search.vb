' Lets the user pick one row from ISHI_T, optionally narrowed by a partial match on IRYONAME typed
' into txtName, and hands it back through IXTADOR.SeachRresult. Load and the filter button both
' call ShowDisplay, which builds the SQL through GetReadDataSql and Get_WhereSt, adds the matching
' parameter through AddWhereParameter, and binds the rows to dgIshi through the shared dtIshi
' table. F11, a double click or Enter on the grid copies the current row's six columns and closes
' the form. F12 or Cancel closes it without writing any result.
Imports DorvaVex
Public Class frmISHI_Search
    Inherits System.Windows.Forms.Form

    Public Args As New Collection
    Private AitesakiIryoCode As String
    ''' <summary>
    ''' These indexes follow the column order of the SELECT in GetReadDataSql (CODE is 0, IRYONAME
    ''' is 1, and so on up to KEI2 at 5), so both must change together.
    ''' </summary>
    Const CodeColumnNo As Integer = 0
    Const NameColumnNo As Integer = 1
    Const KAColumnNo As Integer = 2
    Const ISHIColumnNo As Integer = 3
    Const KEI1ColumnNo As Integer = 4
    Const KEI2ColumnNo As Integer = 5

    Private WithEvents dtIshi As New DataTable
    Private WithEvents Servants As New ShadowServants

    Private Sub frmISHI_Search_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp

        If e.KeyCode = Keys.F11 Then
            Call cmdOK_Click(sender, Nothing)
        ElseIf e.KeyCode = Keys.F12 Then
            Call cmdCancel_Click(sender, Nothing)
        End If
    End Sub

    Private Sub frmOP_Search_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            IXTADOR.ThisSystem.start()
            Call DorvaVex.CorundumWindows.ClearControls(Me.Controls)

            ' ShowDisplay returns False only when the query finds no rows, so an empty search
            ' opens as a cancelled dialog.
            If ShowDisplay() = False Then
                'Load の中で破棄すると ShowDialog が例外になり、Close も読込中は効かないので、DialogResult で閉じる
                Me.DialogResult = DialogResult.Cancel
            End If

        Catch ex As Exception
            IXTADOR.Message.Show("000004", Err.Description)
            IXTADOR.ThisSystem.ErrorCenter(ex)
        End Try
    End Sub

    Private Sub btnFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilter.Click
        ShowDisplay()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            With dgIshi
                ' With an empty grid, SeachNotCancel is set to False so the caller can tell that
                ' nothing was chosen.
                If .RowCount > 0 Then
                    IXTADOR.SeachRresult.Code = .Item(.CurrentCell.RowNumber, CodeColumnNo)
                    ' Appending "" turns a DBNull cell into an empty string before it is stored.
                    IXTADOR.SeachRresult.Name = .Item(.CurrentCell.RowNumber, NameColumnNo) & ""         '漢字氏名
                    IXTADOR.SeachRresult.KA = .Item(.CurrentCell.RowNumber, KAColumnNo) & ""             '科
                    IXTADOR.SeachRresult.ISHI = .Item(.CurrentCell.RowNumber, ISHIColumnNo) & ""         '医師名
                    IXTADOR.SeachRresult.KEI1 = .Item(.CurrentCell.RowNumber, KEI1ColumnNo) & ""         '敬称１
                    IXTADOR.SeachRresult.KEI2 = .Item(.CurrentCell.RowNumber, KEI2ColumnNo) & ""         '敬称２
                    IXTADOR.SeachRresult.SeachNotCancel = True
                Else
                    IXTADOR.SeachRresult.SeachNotCancel = False
                End If
            End With


            Me.Close()
            Me.Dispose()
        Catch ex As Exception
            IXTADOR.Message.Show("000004", Err.Description)
            IXTADOR.ThisSystem.ErrorCenter(ex)
        End Try
    End Sub

    Public Function ShowDisplay() As Boolean

        Dim stSQL As String = GetReadDataSql()
        Dim cn As OleDb.OleDbConnection = CType(IXTADOR.ThisSystem.Connect(), System.Data.OleDb.OleDbConnection)
        Dim cm As New System.Data.OleDb.OleDbCommand(stSQL, cn)
        AddWhereParameter(cm)
        Dim da As New System.Data.OleDb.OleDbDataAdapter(cm)
        Dim ds As New System.Data.DataSet
        Try

            da.Fill(ds, "Default")


            dtIshi.Clear()
            ' When nothing matches, dtIshi has already been cleared, so the grid, still bound to
            ' it, shows no rows.
            If ds.Tables(0).Rows.Count = 0 Then
                cn.Close()
                cn.Dispose()
                IXTADOR.Message.Show("000001")
                Return False
            Else
                ' A new command and adapter are built for the refill, and dtIshi is filled in
                ' place so the grid is rebound to the same table object.
                stSQL = GetReadDataSql()
                cm = New OleDb.OleDbCommand(stSQL, cn)
                AddWhereParameter(cm)
                da = New OleDb.OleDbDataAdapter(cm)
                ' Unbound first: Mono's grid does not rebuild its rows from a table cleared and refilled while bound
                dgIshi.DataSource = Nothing
                da.Fill(dtIshi)
                dtIshi.TableName = "TableIshi"

                dgIshi.DataSource = dtIshi
                cn.Close()
                cn.Dispose()
                dgIshi.Focus()
            End If
        Catch ex As Exception
            IXTADOR.Message.Show("000004", Err.Description)
            IXTADOR.ThisSystem.ErrorCenter(ex)
        End Try
        Return True
    End Function
    Private Function GetReadDataSql() As String

        Dim stSQL As String = "SELECT CODE, IRYONAME, KA, ISHI,KEI1,KEI2"
        stSQL += " FROM ISHI_T "
        stSQL += Get_WhereSt()
        stSQL += " ORDER BY IRYONAME,KA,ISHI,CODE "
        Return stSQL

    End Function
    Private Function Get_WhereSt() As String
        Dim w_st As String = ""

        ' Len returns an Integer, and any nonzero length counts as True here. Whitespace-only
        ' input therefore adds no filter.
        If Len(Trim(txtName.Text)) Then
            If w_st.Length <> 0 Then
                w_st += " AND "
            End If
            ' The placeholder is positional. OleDb binds parameters by their order, not by the
            ' "@IRYONAME" name used in AddWhereParameter.
            w_st = " IRYONAME LIKE ?"
        End If


        If w_st.Length <> 0 Then
            w_st = " WHERE " + w_st
        End If

        Return w_st
    End Function
    Private Sub AddWhereParameter(ByVal cm As OleDb.OleDbCommand)
        ' This tests the same trimmed text as Get_WhereSt, so a parameter is added exactly when
        ' the SQL has its placeholder.
        If Len(Trim(txtName.Text)) <> 0 Then
            ' For example, input " abc " becomes "%abc%", which matches any IRYONAME containing
            ' abc.
            cm.Parameters.AddWithValue("@IRYONAME", "%" & Trim(txtName.Text) & "%")
        End If
    End Sub
    Private Sub dgOprator_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgIshi.DoubleClick
        cmdOK_Click(sender, e)
    End Sub

    Private Sub dgOprator_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgIshi.KeyPress
        ' Enter arrives as character 13 in KeyPress, which is what Chr(Keys.Enter) yields.
        If e.KeyChar = Chr(System.Windows.Forms.Keys.Enter) Then
            Dim ee As New System.EventArgs
            cmdOK_Click(sender, ee)
        End If
    End Sub
End Class
