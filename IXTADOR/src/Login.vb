' Login.start turns an operator code into the session data held in the shared LoginInfo fields,
' and NoData reports whether the code was found. The administrator code from the INI file skips
' the database and gets fixed rights; any other code is read from OPERATOR_T. LoginFile keeps one
' LOGIN_T row per signed-in operator. ChecktLogin/CheckLogin refuse a code that already has a row
' and otherwise insert one, while DelLogin removes it. Each wrapper overload opens
' ThisSystem.Connect, runs the transactional overload, then commits and disposes.
Imports System.Data.OleDb

Public Class Login
    '管理者ログインの場合
    Public Shared NoData As Boolean '入力されたコードの存在可否
    ' The administrator's code and password come from the LOGIN section of the INI file.
    Public Shared ReadOnly Property AdminOpratorCD() As String
        Get
            ' Each access calls CIni.Read again, and this class caches nothing.
            Return DorvaVex.CIni.Read("LOGIN", "AdminOpratorCD", ThisSystem.Ini.FileName)
        End Get
    End Property
    Public Shared ReadOnly Property AdminOpratorPwd() As String
        Get
            Return DorvaVex.CIni.Read("LOGIN", "AdminOpratorPwd", ThisSystem.Ini.FileName)
        End Get
    End Property

    Public Shared Sub start(ByVal OpratorCD As String)
        LoginInfo_Set(OpratorCD)
    End Sub

    'ログイン情報の取得
    Private Shared Sub LoginInfo_Set(ByVal OpratorCD As String)

        ' On an exception, NoData and LoginInfo keep whatever values they held before, because the
        ' Catch block sets neither.
        Try

            '管理者ログインの場合
            If OpratorCD = AdminOpratorCD Then


                ' The administrator has no OPERATOR_T row, so the name is the code itself, the
                ' rights value is the fixed 9 and the password comes from the INI file.
                LoginInfo.OperatorCD = OpratorCD
                LoginInfo.OperatorName = OpratorCD

                LoginInfo.OperatorKengen = 9
                LoginInfo.OperatorPassword = AdminOpratorPwd

                LoginInfo.DoctorOutPut = True
                LoginInfo.OperatorMsterOK = True
                NoData = False

                Exit Sub
            End If


            Dim ObjDataReader As OleDbDataReader
            Dim Sql As String


            Sql = "SELECT "
            Sql = Sql & " OP_NAME,"
            Sql = Sql & " PASSWORD,"
            Sql = Sql & " KENGEN"
            Sql = Sql & " FROM OPERATOR_T "
            ' Quotes are doubled, so a code O'X is sent as 'O''X'.
            Sql = Sql & " WHERE OP_CODE = '" & Replace(OpratorCD, "'", "''") & "'"

            ObjDataReader = DorvaVex.DataBase.ExecuteReader(Sql, ThisSystem.Connect)

            ' When no row is found, only NoData changes, and LoginInfo still holds the previous
            ' operator's values.
            If ObjDataReader.Read = False Then
                NoData = True
                ObjDataReader.Close()
                Exit Sub
            End If

            LoginInfo.OperatorCD = OpratorCD
            LoginInfo.OperatorName = Trim(ObjDataReader("OP_NAME").ToString)

            ' The whole KENGEN string is kept here, and the two lines below read its first and
            ' second characters separately.
            LoginInfo.OperatorKengen = Trim(ObjDataReader("KENGEN").ToString)
            LoginInfo.OperatorPassword = Trim(ObjDataReader("PASSWORD").ToString)

            ' Characters are compared as strings with the INI LOGIN/KENGEN value. For example,
            ' KENGEN "25" gives "5" > "3", which is True. A KENGEN shorter than two characters
            ' gives "", which is never greater than a non-empty INI value.
            LoginInfo.DoctorOutPut = (Mid(Trim(ObjDataReader("KENGEN").ToString), 2, 1) > DorvaVex.CIni.Read("LOGIN", "KENGEN", ThisSystem.Ini.FileName))
            ' The first KENGEN character "2" grants master maintenance, so "25" gives True and
            ' "15" gives False.
            LoginInfo.OperatorMsterOK = (Mid(Trim(ObjDataReader("KENGEN").ToString), 1, 1) = "2")

            NoData = False

            ObjDataReader.Close()
        Catch ex As Exception
            ' The exception is shown and passed to ErrorCenter but not rethrown, so start returns
            ' to its caller normally.
            Message.Show("000004", Err.Description)
            ThisSystem.ErrorCenter(ex)
        End Try

    End Sub

End Class

Public Class LoginInfo

    Public Shared OperatorCD As String
    Public Shared OperatorName As String
    Public Shared OperatorKengen As String
    Public Shared OperatorPassword As String
    Public Shared OperatorMsterOK As Boolean

    Private Shared _DoctorOutPut As Boolean
    Public Shared Property DoctorOutPut() As Boolean
        Get
            Return _DoctorOutPut
        End Get
        Set(ByVal Value As Boolean)
            _DoctorOutPut = Value
        End Set
    End Property

End Class

Public Class LoginFile

    '処理されたらロック
    Public Shared Function ChecktLogin(ByVal OP_CODE As String) As Boolean
        Dim cn As OleDbConnection
        Dim tx As OleDbTransaction
        Dim Ret As Boolean

        cn = ThisSystem.Connect
        cn.Open()
        ' Serializable isolation makes the existence check and the insert in CheckLogin act as one
        ' step against a concurrent login with the same code.
        tx = cn.BeginTransaction(IsolationLevel.Serializable)

        ' The commit runs whether Ret is True or False, so a refused login simply commits a
        ' transaction that wrote nothing.
        Ret = CheckLogin(OP_CODE, tx)
        tx.Commit() 'コミット
        tx.Dispose()
        cn.Close()
        cn.Dispose()
        Return Ret
    End Function

    '処理されたらロック
    Public Shared Function CheckLogin(ByVal OP_CODE As String, ByVal Transaction As OleDbTransaction) As Boolean
        Dim Sql As String = "SELECT * FROM LOGIN_T WHERE OP_CODE = '" & Replace(OP_CODE, "'", "''") & "'"
        Dim CMD As OleDbCommand
        Dim SQLG As DorvaVex.SQLGenerater
        Dim tmp As String

        '管理者には無効
        If OP_CODE = Login.AdminOpratorCD Then
            ' The administrator is always accepted and never gets a LOGIN_T row, so any number of
            ' administrator sessions may run.
            Return True
        End If

        Dim dr As System.Data.OleDb.OleDbDataReader
        ' The existence check runs inside the caller's transaction, on the same connection as the
        ' insert below.
        CMD = New OleDbCommand(Sql, Transaction.Connection, Transaction)
        dr = CMD.ExecuteReader()
        ' An existing row means the code is already signed in, so the method returns False and
        ' inserts nothing.
        If (dr.Read() = True) Then
            dr.Close()
            Return False
        Else
            dr.Close()
        End If

        SQLG = New DorvaVex.SQLGenerater("LOGIN_T")
        SQLG("OP_CODE", VariantType.String) = OP_CODE
        ' Server time is fetched through ThisSystem.Connect rather than the transaction's
        ' connection.
        Dim SvDate As Date = DorvaVex.DataBase.GetServerDateTime(ThisSystem.Connect)
        SQLG("JIKKO_H", VariantType.Long) = Format(SvDate, "yyyyMMdd") '実行年月日
        ' Stored as Long, so a time of 09:05:07 is written as 90507 with its leading zero dropped.
        SQLG("JIKKO_J", VariantType.Long) = Format(SvDate, "HHmmss") '実行時間
        tmp = SQLG.GetInsertCommand '挿入する場合

        CMD = New OleDbCommand
        CMD.Connection = Transaction.Connection
        CMD.Transaction = Transaction
        CMD.CommandText = tmp

        CMD.ExecuteNonQuery()    '挿入更新削除の場合

        ' True means a row was inserted, and it stays until DelLogin removes it.
        Return True

    End Function


    '処理されたら削除
    Public Shared Function DelLogin(ByVal OP_CODE As String) As Boolean
        Dim cn As OleDbConnection
        Dim tx As OleDbTransaction
        Dim Ret As Boolean

        cn = ThisSystem.Connect
        cn.Open()
        ' Default isolation is used here, because a delete needs no preceding check.
        tx = cn.BeginTransaction()

        Ret = DelLogin(OP_CODE, tx)
        tx.Commit() 'コミット
        tx.Dispose()
        cn.Close()
        cn.Dispose()
        Return Ret
    End Function

    '処理されたら削除
    Public Shared Function DelLogin(ByVal OP_CODE As String, ByVal Transaction As OleDbTransaction) As Boolean
        ' Every row for the code is deleted, and True is returned even when no row existed.
        Dim Sql As String = "DELETE FROM LOGIN_T WHERE OP_CODE = '" & Replace(OP_CODE, "'", "''") & "'"

        Dim CMD As New OleDbCommand
        CMD.Connection = Transaction.Connection
        CMD.Transaction = Transaction
        CMD.CommandText = Sql
        CMD.ExecuteNonQuery()    '挿入更新削除の場合

        Return True

    End Function


End Class
