' Builds OLE DB connections from INI settings and runs SQL over them. The shared field
' ThisDataBase picks which INI section and connection-string layout Connect uses, so it must be
' set before the first Connect. Connect returns an unopened connection, and Execute and
' ExecuteReader open it when needed. Both ExecuteScalar overloads go through ExecuteReader and
' join every column of the first row into one string.
Imports System.Data.OleDb
Public Class DataBase
    Public Shared ThisDataBase As DatabaseProduct
    Public Shared Function Connect(ByVal Ini As CIni, ByVal pwd As String) As System.Data.IDbConnection
        Try
            Dim Cn As New OleDbConnection
            Dim MDB As String
            Dim ConnectString As String
            Dim UserID As String
            Dim dataSource As String
            Dim provider As String
            Dim password As String
            Dim dataBaseName As String

            ' A ThisDataBase value with no matching Case, or any exception inside the Try, leaves
            ' the result as Nothing.
            Select Case ThisDataBase
                Case DatabaseProduct.Access
                    ' A missing MDB_NAME reads as the literal "default", which then becomes the
                    ' database file path.
                    MDB = CIni.Read("ACCESS", "MDB_NAME", Ini.FileName, False)
                    Cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & MDB & ";" & _
                                        "Jet OLEDB:Database Password=" & IIf(pwd = "", "", pwd)
                    Connect = Cn
                Case DatabaseProduct.ORACLE

                    provider = CIni.Read("OraDataBase", "ProviderName", Ini.FileName, False)
                    dataSource = CIni.Read("OraDataBase", "DataSource", Ini.FileName, False)
                    UserID = CIni.Read("OraDataBase", "UserID", Ini.FileName, False)
                    password = CIni.Read("OraDataBase", "Password", Ini.FileName, False)

                    ConnectString = "Provider=" & provider & ";User ID=" & UserID & ";Password=" & password _
                                  & ";Data Source=" & dataSource & ";Persist Security Info=False"
                    Cn.ConnectionString = ConnectString
                    Connect = Cn
                Case DatabaseProduct.SQLserver

                    ' The ServerName key goes to Data Source and the DatabaseName key goes to
                    ' Initial Catalog, whatever the variable names say.
                    dataBaseName = CIni.Read("SQLDB", "ServerName", Ini.FileName, False)
                    dataSource = CIni.Read("SQLDB", "DatabaseName", Ini.FileName, False)
                    UserID = CIni.Read("SQLDB", "UserID", Ini.FileName, False)
                    password = CIni.Read("SQLDB", "Password", Ini.FileName, False)

                    Cn.ConnectionString = "Provider=SQLOLEDB;Data Source=" & dataBaseName & ";Initial Catalog=" & dataSource & ";User ID=" & UserID & ";"

                    ' The INI password takes priority, and pwd is used only when it is empty. A
                    ' missing Password key reads as "default" rather than empty, so pwd is not
                    ' used in that case either.
                    If password = "" Then
                        Cn.ConnectionString = Cn.ConnectionString & "Password=" & pwd & ";"
                    Else
                        Cn.ConnectionString = Cn.ConnectionString & "Password=" & password & ";"
                    End If
                    Connect = Cn
            End Select
        Catch ex As Exception

        End Try

    End Function


    Public Shared Function GetServerDateTime(ByVal Cn As System.Data.IDbConnection) As Date

        ' Returns the local clock; Cn is never queried.
        Return Now

    End Function

    Public Shared Function Execute(ByVal SQL As String, ByVal Cn As System.Data.IDbConnection) As Integer

        Dim sqlCmd As IDbCommand = Cn.CreateCommand
        sqlCmd.CommandText = SQL
        ' Opens only a connection that is not already open, and leaves it open afterwards. The
        ' result is ExecuteNonQuery's count of affected rows.
        If Cn.State <> ConnectionState.Open Then Cn.Open()
        Execute = sqlCmd.ExecuteNonQuery()

    End Function

    Public Shared Function ExecuteReader(ByVal SQL As String, ByVal Cn As System.Data.IDbConnection) As IDataReader

        '----------------------
        'コマンドオブジェクト
        '----------------------
        On Error Resume Next

        Dim sqlCmd As OleDbCommand
        'SQL文の定義
        sqlCmd = New OleDbCommand
        sqlCmd = Cn.CreateCommand
        sqlCmd.CommandText = SQL
        ' The connection is always closed and reopened, so any reader still open on it can no
        ' longer be read after this call.
        If Cn.State = ConnectionState.Open Then
            Cn.Close()
        End If
        Cn.Open()

        '読み込み用SQL定義
        Dim dr As IDataReader
        Dim ro As Integer

        ' Under On Error Resume Next, a failing ExecuteReader leaves dr unassigned and sets Err.
        ' The loop tries up to six times with 50 ms pauses between tries. On the sixth failure,
        ' when ro is 5, it shows the error and returns dr, which is then Nothing.
        Do
            Err.Clear()
            dr = sqlCmd.ExecuteReader
            If Err.Number <> 0 Then
                If ro >= 5 Then
                    MsgBox(Err.Description, vbCritical)
                    Return dr
                End If
                Threading.Thread.Sleep(50)
                ro = ro + 1
            Else
                Exit Do
            End If
        Loop
        Return dr
    End Function

    Public Shared Function ExecuteScalar(ByVal ColumnName As String, ByVal TableName As String, ByVal Where As String, ByVal Cn As System.Data.IDbConnection) As Object

        On Error GoTo L0

        Dim i As Integer
        Dim RetStr As String
        RetStr = ""
        ExecuteScalar = Nothing

        Dim dr As OleDbDataReader

        Dim sql As String
        ' Example: ColumnName "CD||NAME" becomes "SELECT CD,NAME FROM ...". The replacement covers
        ' the whole statement, Where clause included.
        sql = "SELECT " & ColumnName & " FROM " & TableName & " WHERE " & Where
        sql = sql.Replace("||", ",")
        dr = ExecuteReader(sql, Cn)
        If dr.Read = False Then
            dr.Close()
            Return Nothing
        End If

        ' Every column of the first row is joined without a separator, so "01" and "ABC" give
        ' "01ABC". Any further rows are ignored.
        For i = 0 To dr.FieldCount - 1
            RetStr = RetStr & dr(i)
        Next
        dr.Close()
        ExecuteScalar = RetStr
        Exit Function
' Errors land here, including dr.Read on a Nothing reader from a failed ExecuteReader.
' ExecuteScalar is still Nothing at that point, so every failure returns Nothing.
L0:
        Return ExecuteScalar

    End Function

    ''' <summary>
    ''' Gives the same joined first-row result for a full SQL statement. This overload sets no error
    ''' handler, so a Nothing reader from a failed ExecuteReader throws at dr.Read, and the error
    ''' reaches the caller.
    ''' </summary>
    Public Shared Function ExecuteScalar(ByVal SQL As String, ByVal Cn As System.Data.IDbConnection) As Object

        Dim i As Integer
        Dim RetStr As String
        RetStr = ""
        ExecuteScalar = Nothing

        Dim dr As OleDbDataReader
        dr = ExecuteReader(SQL, Cn)
        If dr.Read = False Then
            dr.Close()
            ExecuteScalar = Nothing
            Exit Function
        End If
        For i = 0 To dr.FieldCount - 1
            RetStr = RetStr & dr(i)
        Next
        dr.Close()
        ExecuteScalar = RetStr

    End Function

    Public Shared Function TableSpace(ByVal Ini As CIni) As String

        ' A missing TableSpaceName key reads as "default".
        TableSpace = CIni.Read("OraDataBase", "TableSpaceName", Ini.FileName, False)

    End Function

End Class
