Imports Xunit
Imports System.Data.OleDb
Imports DorvaVex
Imports IXTADOR

''' <summary>Library code on a database made anew for each test (TestDb.Reset runs ThisSystem.start).</summary>
Public Class DbTests

    ''' <summary>
    ''' xUnit builds a new instance for every test case, so this constructor is the per-test setup,
    ''' and rows added by one test (AddPatient, OPERATOR_T, HISSU_CK_T) are gone before the next.
    ''' </summary>
    Public Sub New()
        TestDb.Reset()
    End Sub

    ''' <summary>
    ''' Gives back an open connection that the caller owns; each test wraps it in Using so the
    ''' SQLite file is released when the test ends.
    ''' </summary>
    Private Shared Function Open() As OleDbConnection
        Dim cn As OleDbConnection = CType(ThisSystem.Connect(), OleDbConnection)
        cn.Open()
        Return cn
    End Function

    <Fact>
    Public Sub StartOpensAndConnectNamesTheIniDatabase()
        Assert.Equal(ConnectionState.Open, ThisSystem.cn.State)
        Using cn As OleDbConnection = Open()
            ' The string keeps the relative name read from the INI; the stub resolves it against
            ' the program folder only when it builds the SQLite path.
            Assert.Contains("Data Source=IRYO.mdb;", cn.ConnectionString)
            Assert.Equal(ConnectionState.Open, cn.State)
        End Using
    End Sub

    <Fact>
    Public Sub ExecuteReaderReadsAllRows()
        Dim names As New List(Of String)
        Using cn As IDbConnection = ThisSystem.Connect()
            Dim r As IDataReader = DataBase.ExecuteReader("SELECT WAREKIMEI FROM WAREKIH_T ORDER BY SEIREKI", cn)
            While r.Read() : names.Add(CStr(r(0))) : End While
            r.Close()
        End Using
        ' Ordering by SEIREKI puts the eras in start order, from the earliest to the latest.
        Assert.Equal({"明治", "大正", "昭和", "平成", "令和"}, names.ToArray())
    End Sub

    <Theory>
    <InlineData("WAREKIMEI||SEIREKI", "SEIREKI=20190501", "令和20190501")>
    <InlineData("WAREKIMEI", "SEIREKI=0", Nothing)>
    Public Sub ExecuteScalarColumnListJoinsColumns(ByVal columns As String, ByVal where As String, ByVal expected As String)
        Using cn As IDbConnection = ThisSystem.Connect()
            ' Columns joined with || give the era name followed by its start day, and a WHERE
            ' clause that matches no row yields Nothing, not an empty string.
            Assert.Equal(expected, DataBase.ExecuteScalar(columns, "WAREKIH_T", where, cn))
        End Using
    End Sub

    <Fact>
    Public Sub ExecuteScalarSqlJoinsFields()
        Using cn As IDbConnection = ThisSystem.Connect()
            Assert.Equal("000001I", DataBase.ExecuteScalar("SELECT Code, Kubun FROM MESSAGE_T WHERE Code='000001'", cn))
        End Using
    End Sub

    <Fact>
    Public Sub ExecuteReturnsRowsChanged()
        Using cn As IDbConnection = ThisSystem.Connect()
            ' The count is the number of rows changed; the test database holds three messages of
            ' kind E.
            Assert.Equal(3, DataBase.Execute("UPDATE MESSAGE_T SET Kubun='X' WHERE Kubun='E'", cn))
        End Using
    End Sub

    <Theory>
    <InlineData("SELECT 'a' & 'b'", "ab")>
    <InlineData("SELECT FORMAT(42,""0000000000"")", "0000000042")>
    <InlineData("SELECT Format(5,'000000')", "000005")>
    <InlineData("SELECT Mid('abcdef',2,3)", "bcd")>
    <InlineData("SELECT ""CODE""", "CODE")>
    Public Sub AccessSql(ByVal sql As String, ByVal expected As String)
        Using cn As OleDbConnection = Open()
            ' Each case covers one rewrite: & becomes ||, double-quoted text reaches the database
            ' as a literal (so it serves as a Format pattern or comes back as "CODE" instead of
            ' naming a column), and Format and Mid run the Visual Basic functions.
            Assert.Equal(expected, Convert.ToString(New OleDbCommand(sql, cn).ExecuteScalar()))
        End Using
    End Sub

    <Fact>
    Public Sub AccessSqlParameter()
        Using cn As OleDbConnection = Open()
            Dim cmd As New OleDbCommand("SELECT Message FROM MESSAGE_T WHERE Code = ?", cn)
            ' @Code is never used for matching; the value fills the single ? by its position.
            cmd.Parameters.AddWithValue("@Code", "000001")
            Assert.Equal("該当するデータがありません。", cmd.ExecuteScalar())
        End Using
    End Sub

    <Theory>
    <InlineData("000006", "保存", "保存してもよろしいですか？", "Q")>
    <InlineData("000004", "x", "エラーが発生しました。" & vbCrLf & "x", "E")>
    <InlineData("999999", "x", "コード999999は、メッセージマスタに登録されていません。", "E")>
    Public Sub MessageText(ByVal code As String, ByVal name As String, ByVal expected As String, ByVal kbn As String)
        ' The cases show the name coming first in the stored text (000006) or following a CrLf
        ' (000004), while a code missing from the table gives a fixed text that names the code,
        ' with kind E.
        Message.Code(name) = code
        Assert.Equal(expected, MessageBase.Message)
        Assert.Equal(kbn, Message.Kbn)
    End Sub

    <Theory>
    <InlineData("18680907", "")>
    <InlineData("19000101", "明治33年")>
    <InlineData("19200101", "大正9年")>
    <InlineData("1989/01/07", "昭和64年")>
    <InlineData("1989/01/08", "平成元年")>
    <InlineData("20000101", "平成12年")>
    <InlineData("20190501", "令和元年")>
    <InlineData("20200101", "令和2年")>
    Public Sub WarekiTakesLatestEraStart(ByVal day As String, ByVal expected As String)
        ' The era is the latest one starting on or before the day, and year 1 is written 元. For
        ' example, 20200101 falls in the era starting 20190501, giving 2020 - 2019 + 1 = 2. A day
        ' before Meiji gives "".
        Assert.Equal(expected, Master.GetWareki(day, IXTADOR.DateFormat.WarekiYY))
    End Sub

    <Theory>
    <InlineData("19980401", "平成", "10", "4", "1")>
    <InlineData("19980000", "平成", "10", "", "")>
    Public Sub SetYMD(ByVal ymd As String, ByVal wareki As String, ByVal yy As String, ByVal mm As String, ByVal dd As String)
        Dim w, y, m, d As String
        ' The four values come back through the arguments; a month or day of 00 leaves that part
        ' empty while the era and year still follow from the year.
        ThisSystem.fncSetYMD(ymd, w, y, m, d)
        Assert.Equal({wareki, yy, mm, dd}, {w, y, m, d})
    End Sub

    <Theory>
    <InlineData("1998/04/01", "平成10年  4月  1日")>
    <InlineData("19980015", "平成10年 　月 15日")>
    <InlineData("19980400", "平成10年  4月 　日")>
    <InlineData("19980000", "平成10年 　月 　日")>
    <InlineData("00000000", "　　　年 　月 　日")>
    Public Sub FreeDateDayList(ByVal value As String, ByVal expected As String)
        ' A zero month or day turns into a full-width space, a known one is right-aligned in two
        ' places, and 00000000 blanks the year as well.
        Assert.Equal(expected, ThisSystem.GetFreeDateDayListSt(value))
    End Sub

    <Fact>
    Public Sub SaibanInsertsCounterThenCountsUp()
        Dim m As New Master
        For n As Integer = 1 To 2
            Using cn As OleDbConnection = Open()
                ' Each pass opens its own connection and commits, so the second call sees the
                ' counter row that the first one inserted: 1, then 2.
                Dim tx As OleDbTransaction = cn.BeginTransaction()
                Assert.Equal(n, m.GetSaiban("P1", tx))
                tx.Commit()
            End Using
        Next
    End Sub

    <Fact>
    Public Sub AllowEmptyMapsFieldsOfOneProgram()
        TestDb.Scalar("INSERT INTO HISSU_CK_T VALUES ('P1','txtA','1'), ('P1','txtB','0'), ('P2','txtC','1')")
        ' Only the P1 rows are kept, keyed by field name with the stored flag as value, which is
        ' why the count is 2 and txtC is absent.
        Dim h As Hashtable = Master.GetAllowEmpty("P1")
        Assert.Equal(2, h.Count)
        Assert.Equal("1", h("txtA"))
        Assert.Equal("0", h("txtB"))
    End Sub

    <Fact>
    Public Sub LoginAdmin()
        Login.start(Login.AdminOpratorCD)
        Assert.False(Login.NoData)
        Assert.Equal("9", LoginInfo.OperatorKengen)
        Assert.True(LoginInfo.DoctorOutPut)
        Assert.True(LoginInfo.OperatorMsterOK)
        ' The code is a setting: another code written to the INI is the administrator's.
        CIni.WritePrivateProfileString("LOGIN", "AdminOpratorCD", "A1", ThisSystem.Ini.FileName)
        ' The Finally puts the default code back even when an assertion fails.
        Try
            Login.start("A1")
            Assert.False(Login.NoData)
        Finally
            CIni.WritePrivateProfileString("LOGIN", "AdminOpratorCD", "123456789", ThisSystem.Ini.FileName)
        End Try
    End Sub

    <Fact>
    Public Sub LoginOperatorRowComparesKengenWithIni()
        TestDb.Scalar("INSERT INTO OPERATOR_T VALUES ('OP1', ' 操作者 ', 'pw', '12')")
        ' The stored name has spaces at both ends, which Login trims; kengen 12 allows
        ' DoctorOutPut but not OperatorMsterOK.
        Login.start("OP1")
        Assert.False(Login.NoData)
        Assert.Equal("操作者", LoginInfo.OperatorName)
        Assert.True(LoginInfo.DoctorOutPut)
        Assert.False(LoginInfo.OperatorMsterOK)
    End Sub

    <Fact>
    Public Sub LoginUnknownCode()
        ' Clearing the flag first proves that start set it, not a value left over from an earlier
        ' call.
        Login.NoData = False
        Login.start("nobody")
        Assert.True(Login.NoData)
    End Sub

    <Fact>
    Public Sub LoginFileLocksUntilDeleted()
        ' The first check claims OP1, a second check fails while the claim is held, and after
        ' DelLogin the code can be claimed again.
        Assert.True(LoginFile.ChecktLogin("OP1"))
        Assert.False(LoginFile.ChecktLogin("OP1"))
        Assert.True(LoginFile.DelLogin("OP1"))
        Assert.True(LoginFile.ChecktLogin("OP1"))
    End Sub

    <Fact>
    Public Sub HopeStartFindsTables()
        ' Cleared so the assertions show that Start found the table names itself.
        HOPE.HOPE_DoctorTableName = Nothing
        HOPE.Start()
        Assert.Equal("TU04_DOCTOR_TABLE", HOPE.HOPE_DoctorTableName)
        Assert.Equal("TU01_SYSTEM_TABLE", HOPE.HOPE_SystemTableName)
    End Sub

    Private Shared Sub AddPatient()
        ' The birth date is stored as the number 19800415; DataSet reports it as 1980/04/15.
        TestDb.Scalar("INSERT INTO TK01_KANJYA VALUES ('K1', '山田 花子', 'ﾔﾏﾀﾞ ﾊﾅｺ', 2, 19800415, '100-0001', '東京都千代田区', '03-1111-2222', '')")
    End Sub

    <Fact>
    Public Sub HopeDataSetLoadsPatientDoctorAndClinic()
        AddPatient()
        HOPE.DataSet("K1", "1")
        Assert.Equal("山田 花子", HOPE_KANJA.NAME)
        Assert.Equal("1980/04/15", HOPE_KANJA.BIRTH)
        Assert.Equal("山田 太郎", HOPE_Doctor.DOCTOR_NAME)
        Assert.Equal("さくら内科クリニック", HOPE_HOSPITAL.IRYONM)
    End Sub

    <Theory>
    <InlineData("K1", True)>
    <InlineData("K2", False)>
    Public Sub HopeKanjaCodeCheck(ByVal code As String, ByVal found As Boolean)
        AddPatient()
        Assert.Equal(found, HOPE.KanjaCodeCheck(code))
    End Sub

    <Theory>
    <InlineData("1", True)>
    <InlineData("2", False)>
    Public Sub HopeDoctorCodeCheck(ByVal code As String, ByVal found As Boolean)
        Assert.Equal(found, HOPE.DoctorCodeCheck(code))
    End Sub

    <Fact>
    Public Sub IniReadsValuesAndJapanese()
        Assert.Equal("IRYO.mdb", ThisSystem.Ini.Read("ACCESS", "MDB_NAME"))
        Dim ini As New CIni With {.FileName = ThisSystem.Ini.FileName, .Section = "SYSTEM"}
        Assert.Equal("先生", ini.Read("SAKI_KEI1"))
    End Sub

    <Fact>
    Public Sub IniMissingKey()
        ' With False as the last argument a missing key reads as "default", whereas the instance
        ' Read gives "0".
        Assert.Equal("default", CIni.Read("SYSTEM", "NOPE", ThisSystem.Ini.FileName, False))
        Assert.Equal("0", ThisSystem.Ini.Read("SYSTEM", "NOPE"))
    End Sub

    <Fact>
    Public Sub ErrorLogLineGoesToIniFile()
        Dim file As String = IO.Path.Combine(TestDb.Folder, "IRYO_ERROR.log")
        ' Deleted first so that the file holds only the line written by this call.
        If IO.File.Exists(file) Then IO.File.Delete(file)
        ThisSystem.WriteErrorLog("a" & vbCrLf & "b")
        Dim text As String = IO.File.ReadAllText(file)
        ' The CrLf inside the message is written as <BR>, so the entry stays a single line ending
        ' in CrLf and naming the method that wrote it.
        Assert.Contains(", a<BR>b, IXTADOR.ThisSystem.WriteErrorLog, ", text)
        Assert.EndsWith(vbCrLf, text)
        Assert.Single(text.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries))
    End Sub

End Class
