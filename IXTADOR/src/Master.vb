' Master gathers shared helpers: a per-program numbering counter kept in BUNSHO_T under the
' reserved patient number SaibanKanja, age calculation, Japanese era formatting from WAREKIH_T,
' and required-field settings from HISSU_CK_T. Its GetName and Exists overrides always return ""
' and False. MasterBase assigns ThisSystem.Connect to each instance's Connection when it is
' constructed. GetSaiban has to run inside a caller's transaction, which both holds the counter's
' lock and covers its write.
Imports System.Data.OleDb
Imports DorvaVex.Corundum
Imports DorvaVex.DataBase

Public Class Master : Inherits MasterBase
    Public Const SaibanKanja As String = "9999999999"

    Public Overrides Function GetName(ByVal Kbn As String) As String
        Return ""
    End Function

    Public Overrides Function Exists(ByVal Kbn As String) As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the next number for PG_ID and stores it, so a stored 41 yields 42 and leaves 42 in
    ''' the row.
    ''' </summary>
    Public Function GetSaiban(ByVal PG_ID As String, ByVal Transaction As OleDbTransaction) As Integer
        Dim maxno As Integer
        Dim Sql As String
        Dim CMD As OleDbCommand

        Sql = "SELECT BUNSHO_NO FROM BUNSHO_T WHERE KANJYA_NO='9999999999' AND PROGRAM_ID = '" & Replace(PG_ID, "'", "''") & "'"

        ' This update changes nothing but takes the counter's write lock inside the transaction, so a
        ' second caller waits for this one and then reads the new number.
        CMD = New OleDbCommand("UPDATE BUNSHO_T SET BUNSHO_NO = BUNSHO_NO WHERE KANJYA_NO='9999999999' AND PROGRAM_ID = '" & Replace(PG_ID, "'", "''") & "'", Transaction.Connection, Transaction)
        CMD.ExecuteNonQuery()
        CMD.CommandText = Sql
        '現在の番号取得
        maxno = CMD.ExecuteScalar()

        Dim def_no As Integer = maxno + 1


        Dim SQLG As New DorvaVex.SQLGenerater("BUNSHO_T")
        SQLG("KANJYA_NO", VariantType.String) = SaibanKanja
        SQLG("PROGRAM_ID", VariantType.String) = PG_ID
        SQLG("BUNSHO_NO", VariantType.Long) = def_no

        Dim tmp As String = SQLG.GetUpdateCommand("KANJYA_NO='9999999999' AND PROGRAM_ID = '" & Replace(PG_ID, "'", "''") & "'")

        CMD = New OleDbCommand
        CMD.Connection = Transaction.Connection
        CMD.Transaction = Transaction
        CMD.CommandText = tmp

        Dim cnt As Integer = CMD.ExecuteNonQuery()    '挿入更新削除の場合

        ' No row was updated, so the counter row did not exist yet and is inserted with def_no.
        If cnt = 0 Then
            tmp = SQLG.GetInsertCommand
            CMD.CommandText = tmp
            CMD.ExecuteNonQuery()
        End If
        Return def_no

    End Function

    Public Shared Function Get_Age(ByVal BirthDate As Date, ByVal BaseDate As Date) As Integer

        Dim Ret As Integer

        Ret = DateDiff("yyyy", BirthDate, Now)


        ' Month-day strings are compared. With a birthday of 0315, a base date of 0314 and a year
        ' difference of 30, the else branch gives 29.
        If Format(BirthDate, "MMdd") <= Format(BaseDate, "MMdd") Then
            Ret = DateDiff("yyyy", BirthDate, BaseDate)
        Else
            ' The IIf keeps a base date in the birth year, earlier than the birthday, at 0 instead
            ' of -1.
            Ret = IIf(DateDiff("yyyy", BirthDate, BaseDate) = 0, 0, DateDiff("yyyy", BirthDate, BaseDate) - 1)
        End If

        Return Ret

    End Function

    Public Shared Function Get_Age(ByVal BirthDate As Date) As Integer

        ' The age is taken as of the current date and time.
        Return Get_Age(BirthDate, Now)

    End Function

    '---------------------------------------------------------------------------------------------------------
    ' 機能       : 和暦名を返します。
    '
    ' 返り値     : 和暦(String)
    '---------------------------------------------------------------------------------------------------------
    Public Shared Function GetWareki(ByVal BaseDate As System.DateTime, Optional ByVal DateType As DateFormat = DateFormat.WarekiYYOnry) As String
        Return GetWareki(BaseDate.ToString("yyyyMMdd"), DateType)
    End Function

    Public Shared Function GetWareki(ByVal BaseDate As String, Optional ByVal DateType As DateFormat = DateFormat.WarekiYYOnry) As String

        Dim Warekimei As String    '和暦
        Dim Seireki As String    '西暦
        Dim Nen As Integer

        BaseDate = Replace(BaseDate, "/", "")

        Dim Sql As String

        Sql = "SELECT "
        Sql = Sql & " WAREKIMEI, SEIREKI"
        Sql = Sql & " FROM WAREKIH_T "
        ' The latest era start on or before the date is picked, and CLng raises on a date that is
        ' not numeric.
        Sql = Sql & " WHERE SEIREKI <= " & CLng(Replace(BaseDate, "/", ""))
        Sql = Sql & " ORDER BY SEIREKI DESC"

        '和暦の取得
        Dim ObjReader2 As OleDbDataReader

        ObjReader2 = ExecuteReader(Sql, ThisSystem.Connect)
        ' A date earlier than every era in the table yields "".
        If ObjReader2.Read = False Then
            ObjReader2.Close()
            Return ""
        End If

        Warekimei = ObjReader2("WAREKIMEI")
        Seireki = ObjReader2("SEIREKI")

        ' For a date year on or after the start year, this equals year minus start year plus one,
        ' so a start in 2010 and a date in 2012 give |2009 - 2012| = 3.
        Nen = Math.Abs((CInt(Mid(Seireki, 1, 4)) - 1) - CInt(Mid(BaseDate, 1, 4)))

        ObjReader2.Close()

        ' WarekiOnry returns the era name only, WarekiYYOnry the year number, and WarekiYY era
        ' plus year plus 年. Any other format adds month and day, and the first year prints as 元
        ' throughout.
        If DateType = DateFormat.WarekiOnry Then
            Return Warekimei
        ElseIf DateType = DateFormat.WarekiYYOnry Then
            If Nen = 1 Then Return "元"
            Return Nen
        ElseIf DateType = DateFormat.WarekiYY Then
            If Nen = 1 Then Return (Warekimei & "元年")
            Return Warekimei & Nen & "年"
        Else
            If Nen = 1 Then Return Warekimei & "元年" & Mid(BaseDate, 5, 2) & "月" & Mid(BaseDate, 7, 2) & "日"
            Return Warekimei & CStr(Nen) & "年" & Mid(BaseDate, 5, 2) & "月" & Mid(BaseDate, 7, 2) & "日"
        End If

    End Function

    ''' <summary>
    ''' Maps each ALLOWEMPTY value of the program to its HISSU value. Hashtable.Add raises
    ''' ArgumentException if two rows share an ALLOWEMPTY value.
    ''' </summary>
    Public Shared Function GetAllowEmpty(ByVal Program_ID As String) As Hashtable
        Dim ret As New Hashtable

        Dim sql As String = "SELECT * FROM HISSU_CK_T WHERE PROGRAM_ID = '" & Replace(Program_ID, "'", "''") & "'"
        Dim reader As OleDb.OleDbDataReader = ExecuteReader(sql, ThisSystem.Connect)

        While reader.Read
            ret.Add(reader("ALLOWEMPTY"), reader("HISSU"))
        End While
        reader.Close()

        Return ret
    End Function

End Class

Public MustInherit Class MasterBase
    Private _Cn As OleDbConnection

    Public Sub New()
        ' Every instance starts with ThisSystem.Connect, and the Connection property can replace
        ' it later.
        Connection = ThisSystem.Connect
    End Sub


    Public MustOverride Function GetName(ByVal Code As String) As String

    Public MustOverride Function Exists(ByVal Code As String) As Boolean

    ''' <summary>
    ''' Without an override, this and GetDataSource return Nothing.
    ''' </summary>
    Public Overridable Function FixedWhere(ByVal Code As String) As String
    End Function

    Public Overridable Function GetDataSource() As System.Collections.IList
    End Function

    '接続
    Public Property Connection() As OleDbConnection
        Get
            Return _Cn
        End Get
        Set(ByVal Value As OleDbConnection)
            _Cn = Value
        End Set
    End Property

End Class
