Option Explicit On
Imports DorvaVex
Imports IXTADOR
Imports System.Data.OleDb

''' <summary>
''' 医療機関情報マスタ：TU01_SYSTEM_TABLE の医療機関（先頭行）の名称・住所・電話・FAX を表示し、
''' F11 で保存、F10 で読み直し、F12 で終了します。行は一つだけなので、新規・修正・削除・検索のキーは使いません。
''' </summary>
Partial Public Class frmMASTER002
    Inherits IXTADOR.FormBase

#Region "変数定義"
    ''' <summary>
    ''' Holds the validators registered in InputControl_SetUp. F11 checks them with IsValid, and
    ''' their errors arrive through GotError.
    ''' </summary>
    Private WithEvents Servants As New DorvaVex.ShadowServants
    Private Const ProgramID As String = "IRYO102"
#End Region

#Region "画面設定関連処理"
    ''' <summary>
    ''' Form読み込み時処理
    ''' </summary>
    Private Sub frmMASTER002_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Validators are set up before the data is loaded and before Mode and the key buttons
            ' are changed.
            Call InputControl_SetUp()
            Program_ID = ProgramID
            ' The form always works in Edit mode because it edits one fixed row, with no key to
            ' enter.
            Mode = OperationMode.Edit

            '使わないファンクションキーは隠す
            F1Button.Visible = False
            F2Button.Visible = False
            F3Button.Visible = False
            F6Button.Visible = False
            F11Button.Text = "保存"

            ' The return value is ignored. An empty table just leaves the fields blank, and the
            ' next save inserts the row.
            Call DataSet()
            Call txtName.Focus()
        Catch ex As Exception
            Call Message.Show("000004", Err.Description)
            Call ThisSystem.ErrorCenter(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Formのコントロールの設定（医療機関名は必須）
    ''' </summary>
    Private Sub InputControl_SetUp()
        ' Cleared first so that running setup again does not register the same fields twice.
        Call Servants.Clear()

        Dim SHServant As DorvaVex.ShadowServant
        SHServant = New DorvaVex.ShadowServant(txtName, 60, InputType.Var)
        ' MaxLength matches the validator limit, so typing cannot exceed what the check allows.
        txtName.MaxLength = 60
        SHServant.AllowEmpty = False
        Call Servants.Add(SHServant)

        SHServant = New DorvaVex.ShadowServant(txtAdr, 200, InputType.Var)
        txtAdr.MaxLength = 200
        SHServant.AllowEmpty = True
        Call Servants.Add(SHServant)

        SHServant = New DorvaVex.ShadowServant(txtTel, 20, InputType.Var)
        txtTel.MaxLength = 20
        SHServant.AllowEmpty = True
        Call Servants.Add(SHServant)

        SHServant = New DorvaVex.ShadowServant(txtFax, 20, InputType.Var)
        txtFax.MaxLength = 20
        SHServant.AllowEmpty = True
        Call Servants.Add(SHServant)
    End Sub
#End Region

#Region "DB関連処理"
    ''' <summary>
    ''' 医療機関の行を画面に表示します。行がなければ空欄のままです。
    ''' </summary>
    ''' <returns>行があればTrue</returns>
    Private Function DataSet() As Boolean
        Dim Reader As OleDbDataReader
        ' There is no WHERE clause, and only the first row read is shown.
        Reader = DataBase.ExecuteReader(" SELECT * FROM TU01_SYSTEM_TABLE", ThisSystem.Connect())

        DataSet = Reader.Read()
        If DataSet Then
            ' Nz turns a DBNull column into an empty string before it reaches the text box.
            txtName.Text = Corundum.Nz(Reader.Item("IRYONM"), "")
            txtAdr.Text = Corundum.Nz(Reader.Item("IRYOADR"), "")
            txtTel.Text = Corundum.Nz(Reader.Item("IRYOTEL"), "")
            txtFax.Text = Corundum.Nz(Reader.Item("IRYOFAX"), "")
        Else
            ' With no row, the body panel is cleared so no earlier values remain on screen.
            Call CorundumWindows.ClearControls(pnlBody.Controls)
        End If
        Reader.Close()
    End Function

    ''' <summary>
    ''' 画面の内容を医療機関の行へ書き込みます。行がなければ追加します。
    ''' </summary>
    ''' <returns>成功時True</returns>
    Public Function DataUpdate() As Boolean
        Dim Connect As OleDbConnection = ThisSystem.Connect()
        Call Connect.Open()
        ' The UPDATE and any fallback INSERT run in one transaction, so they commit or roll back
        ' together.
        Dim trn As OleDbTransaction = Connect.BeginTransaction()

        Try
            ' There is no WHERE clause, so the update applies to every row in the table, which
            ' holds the single institution row.
            Dim cmd As New OleDbCommand("UPDATE TU01_SYSTEM_TABLE SET IRYONM = ?, IRYOADR = ?, IRYOTEL = ?, IRYOFAX = ?", Connect, trn)
            cmd.Parameters.AddWithValue("@IRYONM", txtName.Text)
            cmd.Parameters.AddWithValue("@IRYOADR", txtAdr.Text)
            cmd.Parameters.AddWithValue("@IRYOTEL", txtTel.Text)
            cmd.Parameters.AddWithValue("@IRYOFAX", txtFax.Text)
            ' Zero affected rows means the table is empty. The same command is reused for the
            ' INSERT, keeping its four positional parameters in the same column order.
            If cmd.ExecuteNonQuery() = 0 Then
                cmd.CommandText = "INSERT INTO TU01_SYSTEM_TABLE (IRYONM, IRYOADR, IRYOTEL, IRYOFAX) VALUES (?, ?, ?, ?)"
                cmd.ExecuteNonQuery()
            End If

            Call trn.Commit()
            Call Connect.Close()
            Call Connect.Dispose()
            Return True
        Catch ex As Exception
            Call Message.Show("000004", Err.Description)
            ' After the rollback the function returns the default False, so F11 shows no success
            ' message.
            Call trn.Rollback()
            Call ThisSystem.ErrorCenter(ex)
        End Try
    End Function
#End Region

#Region "ファンクション処理"
    ''' <summary>
    ''' F10 取消：保存していない変更を捨てて読み直します。
    ''' </summary>
    Private Sub frmMASTER002_F10Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F10Process
        If Message.Confirm("000006", "取消") = DialogResult.No Then Exit Sub
        ' Reloading from the table discards any unsaved edits on screen.
        Call DataSet()
        Call txtName.Focus()
    End Sub

    ''' <summary>
    ''' F11 保存
    ''' </summary>
    Private Sub frmMASTER002_F11Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F11Process
        Try
            ' Validation runs before the confirmation, so an empty name stops the save here.
            If Servants.IsValid = False Then
                Call Message.Show()
                Call Message.Focus()
                Exit Sub
            End If
            If Message.Confirm("000006", "保存") = DialogResult.No Then Exit Sub

            ' The success message 000014 is shown only when DataUpdate returned True.
            If DataUpdate() Then
                Call Message.Show("000014", "医療機関情報")
            End If
        Catch ex As Exception
            Call Message.Show("000004", Err.Description)
            Call ThisSystem.ErrorCenter(ex)
        End Try
    End Sub

    ''' <summary>
    ''' F12 終了
    ''' </summary>
    Private Sub frmMASTER002_F12Process(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.F12Process
        If Message.Confirm("000006", "終了") = DialogResult.No Then Exit Sub
        Call Me.Close()
        Call Me.Dispose()
    End Sub

    Private Sub Servants_GotError(ByVal sender As Object, ByVal e As DorvaVex.ShadowServantsGotErrorArgs) Handles Servants.GotError
        ' Shows the message that the failed validator set.
        Call Message.Show()
        Call Message.Focus()
    End Sub
#End Region

End Class
