Imports System.Reflection
Imports Xunit

''' <summary>
''' Referral letters: the letter screen (frmENTRY001) in its three modes, its save, the stock phrase
''' master (frmMST), the destination master entry, the letter search and the main screen's delete.
''' </summary>
Public Class LetterTests

    ''' <summary>The letter screen as the main screen opens it (g_Mode, g_BnNO) for patient 1001.</summary>
    Private Shared Function OpenLetter(ByVal mode As Integer, Optional ByVal no As String = "") As IRYO.frmENTRY001
        ' The letter screen takes the patient and the mode from the main screen's default
        ' instance, so these fields are set before the letter form is created.
        Dim main = IRYO.My.MyProject.Forms.frmMain
        main.txtCode.Text = "1001"
        main.txtName.Text = "佐藤 花子"
        main.g_Mode = mode
        main.g_BnNO = no
        Dim frm As New IRYO.frmENTRY001
        ' Show followed by DoEvents lets the form's load code run; the mode, the letter number and
        ' the fields checked below come from that code.
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    Private Shared Function Count() As Long
        ' Used to tell whether a save added a row or rewrote an existing one.
        Return CLng(TestDb.Scalar("SELECT COUNT(*) FROM TEIKYO_T"))
    End Function

    <Fact>
    Public Sub NewLetterTakesTheNextNumberAndWritesTheFields()
        TestDb.Reset()
        ' BUNSHO_T holds the last number given out for TEIKYO, so a stored 41 makes the new letter
        ' 42.
        TestDb.Scalar("INSERT INTO BUNSHO_T VALUES ('9999999999', 'TEIKYO', 41)")
        Using frm = OpenLetter(1)
            Assert.Equal(IXTADOR.OperationMode.Add, frm.Mode)
            frm.txtBYOMEI.Text = "高血圧症"
            frm.txtSAKI_NAME.Text = "中央病院"
            Assert.True(frm.DataInsert())
            ' After a successful save the new number is shown zero-padded to ten digits.
            Assert.Equal("0000000042", frm.txtBunsho.Text)
        End Using
        Assert.Equal(42L, TestDb.Scalar("SELECT BUNSHO_NO FROM BUNSHO_T"))
        ' The patient number and name come from the main screen fields set in OpenLetter. The
        ' title is filled in by the form itself.
        Assert.Equal("1001|佐藤 花子|診療情報提供書|高血圧症|中央病院", TestDb.Scalar("SELECT KANJYA_NO || '|' || NAME || '|' || TITLE2 || '|' || BYOMEI || '|' || SAKI_NAME FROM TEIKYO_T WHERE BUNSHO_NO = 42"))
        Assert.Equal(CLng(Today.ToString("yyyyMMdd")), TestDb.Scalar("SELECT KINYUBI FROM TEIKYO_T"))
    End Sub

    <Fact>
    Public Sub EditLoadsTheLetterAndUpdatesTheSameRow()
        TestDb.Reset()
        ' KINYUBI is stored as a yyyyMMdd number and is expected back in the date picker as 15
        ' March 2024.
        TestDb.Scalar("INSERT INTO TEIKYO_T (BUNSHO_NO, KANJYA_NO, BYOMEI, KINYUBI) VALUES (5, '1001', '糖尿病', 20240315)")
        Using frm = OpenLetter(2, "5")
            Assert.Equal("0000000005", frm.txtBunsho.Text)
            Assert.Equal("糖尿病", frm.txtBYOMEI.Text)
            Assert.Equal(#3/15/2024#, frm.txtKinyubi.Value.Date)
            frm.txtBYOMEI.Text = "糖尿病 高血圧症"
            Assert.True(frm.DataInsert())
        End Using
        ' Editing keeps a single row and the original written date, while the changed disease name
        ' is stored.
        Assert.Equal(1L, Count())
        Assert.Equal("糖尿病 高血圧症|20240315", TestDb.Scalar("SELECT BYOMEI || '|' || KINYUBI FROM TEIKYO_T WHERE BUNSHO_NO = 5"))
    End Sub

    <Fact>
    Public Sub CopyMakesANewLetterDatedToday()
        TestDb.Reset()
        ' With the counter at 5 the copy takes number 6. The source number goes to txtCopyBunsho,
        ' and txtBunsho stays empty until the save.
        TestDb.Scalar("INSERT INTO BUNSHO_T VALUES ('9999999999', 'TEIKYO', 5)")
        TestDb.Scalar("INSERT INTO TEIKYO_T (BUNSHO_NO, KANJYA_NO, BYOMEI, KINYUBI) VALUES (5, '1001', '糖尿病', 20240315)")
        Using frm = OpenLetter(3, "5")
            Assert.Equal("0000000005", frm.txtCopyBunsho.Text)
            Assert.Equal("", frm.txtBunsho.Text)
            Assert.True(frm.DataInsert())
            Assert.Equal("0000000006", frm.txtBunsho.Text)
        End Using
        Assert.Equal(2L, Count())
        ' The copy keeps the source's content, but its date is replaced by today's.
        Assert.Equal("糖尿病|" & Today.ToString("yyyyMMdd"), TestDb.Scalar("SELECT BYOMEI || '|' || KINYUBI FROM TEIKYO_T WHERE BUNSHO_NO = 6"))
    End Sub

    ''' <summary>
    ''' F11 as the user saves: the save dialog answered 保存のみ, the saved message answered. The
    ''' destination's titles go back to the settings, and a second save of the same letter keeps it one.
    ''' </summary>
    <Fact>
    Public Sub SaveOnlyTwiceKeepsOneLetterAndStoresTheTitles()
        TestDb.Reset()
        ' The test writes to the real settings file, so the old SAKI_KEI1 value is read first and
        ' written back in Finally, even when an assertion fails.
        Dim ini = IXTADOR.ThisSystem.Ini.FileName
        Dim kept = DorvaVex.CIni.Read("SYSTEM", "SAKI_KEI1", ini, False)
        Try
            Using frm = OpenLetter(1), d As Dialogs = SaveDialogs()
                frm.cmbKEI1.Text = "御机下"
                ' The handler is called by name, as the F11 key would call it. The save dialog is
                ' answered by SaveDialogs, and any message box by Dialogs' default OK.
                Run(frm, "frmENTRY001_F11Process", frm.F11Button, EventArgs.Empty)
                Run(frm, "frmENTRY001_F11Process", frm.F11Button, EventArgs.Empty)
                ' Each save ends with one message box, so two saves give two texts. The second
                ' text still names letter 1, so the repeat saved over the same letter.
                Assert.Equal(2, d.Texts.Count)
                Assert.Contains("文書番号:0000000001", d.Texts(1))
            End Using
            Assert.Equal(1L, Count())
            Assert.Equal("御机下", DorvaVex.CIni.Read("SYSTEM", "SAKI_KEI1", ini, False))
        Finally
            IRYO.modPub.g_fnc_INIWRITE(ini, "SYSTEM", "SAKI_KEI1", kept)
        End Try
    End Sub

    <Fact>
    Public Sub SaveDialogCancelSavesNothing()
        TestDb.Reset()
        Using frm = OpenLetter(1), d As Dialogs = SaveDialogs(cancel:=True)
            ' Cancelling the save dialog means no message box follows and no row is written.
            Run(frm, "frmENTRY001_F11Process", frm.F11Button, EventArgs.Empty)
            Assert.Empty(d.Texts)
        End Using
        Assert.Equal(0L, Count())
    End Sub

    <Fact>
    Public Sub StockPhraseIsRegisteredListedPickedAndReordered()
        TestDb.Reset()
        ' One phrase already holds sequence 1, so the registered one is expected to get 2.
        TestDb.Scalar("INSERT INTO M_病名 VALUES (1, '糖尿病')")
        IRYO.modPub.g_Mst = 1
        ' The phrase contains a line break, which is stored as $ and given back as a line break
        ' when the phrase is picked.
        IRYO.modPub.g_Text = "高血圧症" & Environment.NewLine & "(本態性)"
        Dim frm As New IRYO.frmMST
        frm.Show()
        Application.DoEvents()
        Using d As New Dialogs
            Run(frm, "cmdUpd_Click", frm.cmdUpd, EventArgs.Empty)
            Assert.Equal("マスタへの登録が完了しました。", d.Texts.Single())
        End Using
        Assert.Equal({"糖尿病", "高血圧症$(本態性)"}, frm.lstMST.Items.Cast(Of String)())
        Assert.Equal(2L, TestDb.Scalar("SELECT 連番 FROM M_病名 WHERE 内容 = '高血圧症$(本態性)'"))

        ' Moved to the top (as a drag does), then picked by a double-click: the list is written back in
        ' its new order and the phrase comes back with its line break.
        frm.lstMST.Items.Insert(0, frm.lstMST.Items(1))
        ' After the Insert there are three items: the moved copy at 0 and the original at 2.
        ' Removing index 2 leaves the two phrases in swapped order.
        frm.lstMST.Items.RemoveAt(2)
        frm.lstMST.SelectedIndex = 0
        Run(frm, "lstMST_DoubleClick", frm.lstMST, EventArgs.Empty)
        Assert.Equal("高血圧症" & Environment.NewLine & "(本態性)", IRYO.modPub.g_Text)
        ' Sequence 2 now holds the phrase that was registered first, so the double-click rewrote
        ' the table in the list's new order.
        Assert.Equal("糖尿病", TestDb.Scalar("SELECT 内容 FROM M_病名 WHERE 連番 = 2"))

        ' A column that refuses an over-long entry fails the rewrite on close: the table keeps its rows.
        TestDb.Scalar("CREATE TRIGGER 長さ BEFORE INSERT ON M_病名 WHEN length(NEW.内容) > 255 BEGIN SELECT RAISE(ABORT, '255'); END")
        frm = New IRYO.frmMST
        frm.Show()
        ' The trigger aborts any insert longer than 255 characters, and this 300-character item
        ' makes the rewrite on close throw. A count of 2 means the existing rows survived the
        ' failed rewrite.
        frm.lstMST.Items.Add(New String("あ"c, 300))
        Assert.ThrowsAny(Of Exception)(Sub() frm.Close())
        Assert.Equal(2L, TestDb.Scalar("SELECT COUNT(*) FROM M_病名"))
    End Sub

    <Fact>
    Public Sub DestinationIsRegisteredWithTheNextCode()
        TestDb.Reset()
        ' The highest existing code is 4, so the new destination is expected at 5.
        TestDb.Scalar("INSERT INTO ISHI_T (CODE, IRYONAME) VALUES (4, '東病院')")
        Using frm As New IRYO.frmENTRY001
            ' The private method is called without showing the form. Its arguments are name,
            ' department, doctor and the two titles, in the order checked below.
            Assert.True(CBool(Run(frm, "fncInsSyokaiMST", "中央病院", "内科", "鈴木", "先生", "御侍史")))
        End Using
        Assert.Equal("中央病院|内科|鈴木|先生|御侍史", TestDb.Scalar("SELECT IRYONAME || '|' || KA || '|' || ISHI || '|' || KEI1 || '|' || KEI2 FROM ISHI_T WHERE CODE = 5"))
        Assert.Equal(CLng(Today.ToString("yyyyMMdd")), TestDb.Scalar("SELECT TOUROKU_H FROM ISHI_T WHERE CODE = 5"))
    End Sub

    ''' <summary>F6's search screens for letters (TEIKYO_T) and certificates (SINDAN_T) hand back the newest one's number.</summary>
    <Fact>
    Public Sub SearchHandsBackTheNumberOfTheNewestLetter()
        TestDb.Reset()
        For Each t In {"TEIKYO_T", "SINDAN_T"}
            ' Both tables get two letters for one patient. Number 8 has the later SHUUSEI_H but
            ' the smaller SHUUSEI_J, so "newest" goes by date before time.
            TestDb.Scalar("INSERT INTO " & t & " (BUNSHO_NO, KANJYA_NO, NAME, SHUUSEI_H, SHUUSEI_J) VALUES (3, '1001', 'A', 20240101, 90000), (8, '1001', 'A', 20240102, 80000)")
        Next
        For Each frm As Form In {New IRYO.frmBUNSHO_Search, New IRYO.frmBUNSHO_Search2}
            ' The search result is shared static state and is cleared on each pass, so the second
            ' form's result cannot be read from the first.
            IXTADOR.SeachControl.RresultClear()
            IXTADOR.SeachControl.Owner = "frmENTRY001"
            frm.Show()
            Application.DoEvents()
            ' OK is pressed without the user choosing a row. The assertion expects the row first
            ' offered after load, letter 8.
            Run(frm, "cmdOK_Click", frm, EventArgs.Empty)
            Assert.True(IXTADOR.SeachRresult.SeachNotCancel)
            Assert.Equal("0000000008", IXTADOR.SeachRresult.Code("文書番号"))
        Next
    End Sub

    <Fact>
    Public Sub MainScreenDeletesTheSelectedLetter()
        TestDb.Reset()
        TestDb.Scalar("INSERT INTO TK01_KANJYA (TK01_KANJYA_NO, TK01_NAME) VALUES ('1001', '佐藤 花子')")
        ' Letter 9 belongs to another patient and must survive the delete.
        TestDb.Scalar("INSERT INTO TEIKYO_T (BUNSHO_NO, KANJYA_NO, KINYUBI) VALUES (7, '1001', 20241001), (9, '1002', 20241001)")
        Dim frm As New IRYO.frmMain
        ' The start's trial and licence dialogs are answered while the form shows.
        Using New Dialogs
            frm.Show()
            Application.DoEvents()
        End Using
        frm.txtCode.Text = "1001"
        ' Loads patient 1001 and their letter list, so letter 7 is the one the delete acts on.
        Run(frm, "fncDispKanjya")
        Using d As New Dialogs(DialogResult.Yes)
            Run(frm, "cmdDel_Click", frm.cmdDel, EventArgs.Empty)
            ' Two message boxes are expected, each answered Yes.
            Assert.Equal(2, d.Texts.Count)
        End Using
        frm.Dispose()
        Assert.Equal(9L, TestDb.Scalar("SELECT BUNSHO_NO FROM TEIKYO_T"))
    End Sub

    ''' <summary>Answers the save dialog (frmUpdateMessage) with 保存のみ, or キャンセル.</summary>
    Private Shared Function SaveDialogs(Optional ByVal cancel As Boolean = False) As Dialogs
        ' Handle returns True only for the save dialog, which it closes with its own button. Every
        ' other modal form is left to Dialogs' default answer.
        Return New Dialogs(Handle:=Function(f)
                                       Dim frm = TryCast(f, IRYO.frmUpdateMessage)
                                       If frm IsNot Nothing Then If cancel Then frm.cmdCancel.PerformClick() Else frm.cmdUpdate.PerformClick()
                                       Return frm IsNot Nothing
                                   End Function)
    End Function

End Class
