Imports System.Reflection
Imports Xunit

''' <summary>Patients from a Shift_JIS CSV file through frmImp's own import code.</summary>
Public Class ImportTests

    ''' <summary>
    ''' Writes the lines to a Shift_JIS CSV file and sets the form's private file path by
    ''' reflection. It then calls the private fncDataSet and returns its result. The form is shown
    ''' and events pumped first so that its load code has run.
    ''' </summary>
    Private Shared Function Import(ByVal ParamArray lines() As String) As Boolean
        Dim file As String = IO.Path.Combine(TestDb.Folder, "imp_test.csv")
        IO.File.WriteAllLines(file, lines, Text.Encoding.GetEncoding("Shift_JIS"))
        Using frm As New IRYO.frmImp
            frm.Show() : Application.DoEvents()
            GetType(IRYO.frmImp).GetField("fFullPath", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(frm, file)
            Return CBool(GetType(IRYO.frmImp).GetMethod("fncDataSet", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, Nothing))
        End Using
    End Function

    <Fact>
    Public Sub NewPatients()
        TestDb.Reset()
        ' The two rows differ on purpose: a zero-padded number against a plain one, sex as text
        ' against a code, and a slashed birth date against a plain one.
        Assert.True(Import("00123,山田　太郎,ﾔﾏﾀﾞ ﾀﾛｳ,男,1983/05/31,1000001,東京都  千代田区,03-1111-2222",
                           "124,鈴木　花子,ｽｽﾞｷ ﾊﾅｺ,2,19900102,1000002,大阪府,06-3333-4444"))
        ' Expected: leading zeros stripped from the number, 男 stored as 1, the date stored as
        ' digits and the double space in the address reduced to one.
        Assert.Equal("山田　太郎|1|19830531|東京都 千代田区", TestDb.Scalar("SELECT TK01_NAME || '|' || TK01_SEIBETSU || '|' || TK01_BIRTH || '|' || TK01_ADDRESS FROM TK01_KANJYA WHERE TK01_KANJYA_NO = '123'"))
        Assert.Equal("鈴木　花子|2|19900102", TestDb.Scalar("SELECT TK01_NAME || '|' || TK01_SEIBETSU || '|' || TK01_BIRTH FROM TK01_KANJYA WHERE TK01_KANJYA_NO = '124'"))
    End Sub

    <Fact>
    Public Sub UpdatesExistingPatient()
        TestDb.Reset()
        TestDb.Scalar("INSERT INTO TK01_KANJYA (TK01_KANJYA_NO, TK01_NAME, TK01_SEIBETSU, TK01_BIRTH) VALUES ('200', '旧名', 1, 19500101)")
        Assert.True(Import("200,新名,ｼﾝﾒｲ,女,,1000003,京都府,075-000-0000"))
        Assert.Equal(1L, TestDb.Scalar("SELECT COUNT(*) FROM TK01_KANJYA"))
        ' The existing row is overwritten rather than duplicated, 女 becomes 2, and the empty birth
        ' date field is stored as 19000101, not left at the old value.
        Assert.Equal("新名|2|19000101|京都府", TestDb.Scalar("SELECT TK01_NAME || '|' || TK01_SEIBETSU || '|' || TK01_BIRTH || '|' || TK01_ADDRESS FROM TK01_KANJYA WHERE TK01_KANJYA_NO = '200'"))
    End Sub

    <Fact>
    Public Sub SamePatientTwiceInOneFileKeepsTheLaterRow()
        TestDb.Reset()
        Assert.True(Import("300,先名,ｾﾝﾒｲ,1,19600101,1000004,奈良県,0742-00-0000",
                           "300,後名,ｺｳﾒｲ,2,19600101,1000004,奈良県,0742-00-0000"))
        ' group_concat over the whole table yields a single pair only when one row exists, so this
        ' checks both that the later row wins and that no second row was added.
        Assert.Equal("後名|2", TestDb.Scalar("SELECT group_concat(TK01_NAME || '|' || TK01_SEIBETSU) FROM TK01_KANJYA"))
    End Sub

End Class
