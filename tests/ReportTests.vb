Imports System.Reflection
Imports Xunit

''' <summary>A saved letter through rptENTRY001 (the ActiveReports stand-in) and frmENTRY001's PDF output.</summary>
Public Class ReportTests

    ''' <summary>A saved letter: patient 山田　花子 born 1983-05-31, from さくら内科クリニック to 中央病院's 鈴木　一郎, with its course (BYOJO).</summary>
    Private Shared Sub SaveLetter(ByVal no As Integer)
        ' Each letter starts from a fresh database; birth date and KINYUBI are stored as yyyymmdd
        ' numbers.
        TestDb.Reset()
        TestDb.Scalar("INSERT INTO TEIKYO_T (BUNSHO_NO, KANJYA_NO, NAME, KANA, BIRTH, NENREI, SEIBETSU, ADDRESS, MOTO_NAME, MOTO_ISHI, TITLE1, SAKI_NAME, SAKI_ISHI, BYOMEI, BYOJO, KINYUBI) " &
                      "VALUES (" & no & ", '123', '山田　花子', 'ﾔﾏﾀﾞ ﾊﾅｺ', 19830531, 41, 2, '東京都港区', 'さくら内科クリニック', '佐藤　一郎', '紹介目的', '中央病院', '鈴木　一郎', '高血圧症', '降圧薬で安定', 20240401)")
    End Sub

    Private Shared Function RunReport(ByVal no As String) As IRYO.rptENTRY001
        Dim rpt As New IRYO.rptENTRY001
        Using frm As New IRYO.frmENTRY001
            ' Only PrintSQL's text is used; the form is disposed as soon as the query is built.
            rpt.DataSource.SQL = frm.PrintSQL(no)
        End Using
        ' The connection string comes from ThisSystem, which Reset has just started on the new
        ' file.
        rpt.DataSource.ConnectionString = IXTADOR.ThisSystem.Connect.ConnectionString
        rpt.Run(False)
        Return rpt
    End Function

    <Fact>
    Public Sub LetterGivesOnePage()
        SaveLetter(5)
        Dim rpt = RunReport("5")
        Assert.False(rpt.ReportNodata)
        Assert.Equal(1, rpt.Document.Pages.Count)
        ' The visible items' texts are joined with "|", so Contains checks the whole page at once.
        Dim texts = String.Join("|", rpt.Document.Pages(0).Items.Where(Function(i) i.Visible).Select(Function(i) i.Text))
        For Each s In {"中央病院", "鈴木　一郎", "降圧薬で安定"}
            Assert.Contains(s, texts)
        Next
    End Sub

    <Fact>
    Public Sub MissingLetterRaisesNoData()
        SaveLetter(5)
        Dim rpt = RunReport("6")
        ' Letter 6 does not exist, so no data is flagged and no pages are made.
        Assert.True(rpt.ReportNodata)
        Assert.Empty(rpt.Document.Pages)
    End Sub

    <Fact>
    Public Sub PdfHoldsTheLetter()
        SaveLetter(7)
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "IRYO001.pdf")
        ' An old file is removed, so the text read below can only come from this run.
        If IO.File.Exists(file) Then IO.File.Delete(file)
        Using frm As New IRYO.frmENTRY001
            ' txtBunsho is reached by reflection because it is not public.
            CType(GetType(IRYO.frmENTRY001).GetProperty("txtBunsho", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frm), TextBox).Text = "7"
            Assert.True(frm.PDFData())
        End Using
        ' The trailing "-" makes pdftotext write to standard output, which is read as UTF-8.
        Dim p As New Diagnostics.ProcessStartInfo("pdftotext", "-raw -enc UTF-8 """ & file & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8}
        Dim pdfText As String
        Using pr = Diagnostics.Process.Start(p)
            ' The output is read to the end before WaitForExit, so a full pipe cannot leave both
            ' sides waiting.
            pdfText = pr.StandardOutput.ReadToEnd()
            pr.WaitForExit()
        End Using
        ' pdftotext gives the full-width space (U+3000) as an ASCII space.
        For Each s In {"中央病院", "鈴木 一郎", "降圧薬で安定"}
            Assert.Contains(s, pdfText)
        Next
    End Sub

End Class
