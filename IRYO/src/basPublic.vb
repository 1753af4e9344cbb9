Option Strict On
Option Explicit On

Imports System.Data.OleDb

Imports DorvaVex
Imports IXTADOR

''' <summary>
''' Runs one SQL statement in a transaction on the shared connection, returning True only when
''' execution and commit both succeed.
''' </summary>
Module basPublic

    Public Function DataInsert(ByVal SQL As String) As Boolean
        On Error GoTo ERR_

        Dim cmd As OleDbCommand
        Dim t As OleDbTransaction = ThisSystem.cn.BeginTransaction
        cmd = New OleDbCommand

        'コマンドオブジェクトのプロパティの設定
        cmd.Connection = t.Connection
        cmd.Transaction = t

        cmd.CommandText = SQL

        'コマンドのテキストの実行
        cmd.ExecuteNonQuery()
        t.Commit()
        t.Dispose()

        DataInsert = True
        Exit Function
ERR_:
        ' On failure the error is cleared, nothing is committed, and False is returned.
        Err.Clear()
    End Function
End Module
