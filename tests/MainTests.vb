Imports System.Reflection
Imports Xunit

''' <summary>
''' The start (licence and trial) and the main screen's patient jobs, through frmMain's own code.
''' </summary>
Public Class MainTests

    ''' <summary>The main screen as the program opens it, its trial notice and licence screen answered.</summary>
    Private Shared Function OpenMain() As IRYO.frmMain
        ' Each test starts from a fresh database because loading the form reads the clinic, the
        ' doctors and the licence.
        TestDb.Reset()
        Dim frm As New IRYO.frmMain
        ' The trial notice and licence screen that start opens would otherwise block Show; Dialogs
        ' closes them.
        Using New Dialogs
            frm.Show()
            Application.DoEvents()
        End Using
        Return frm
    End Function

    Private Shared Sub ShowPatient(ByVal frm As IRYO.frmMain, ByVal code As String)
        frm.txtCode.Text = code
        ' Calls the number field's check handler as leaving the field would; this loads the
        ' patient, or clears the fields for a new number.
        Run(frm, "txtKanjaCode_Check", frm.txtCode, New DorvaVex.HyperCheckEventArgs(False, False))
    End Sub

    <Fact>
    Public Sub LicenceRowIsMadeOnceWithTodayAndKeptAfter()
        TestDb.Reset()
        Using d As New Dialogs
            ' The first call, with no licence row, creates the SYSLF2 row dated today and shows a
            ' message containing 試用版.
            Assert.True(IRYO.basLicense.fnc_g_LNOGET())
            Assert.Contains("試用版", d.Texts.Single())
        End Using
        Dim id = IRYO.modPub.g_IRNO
        Assert.Equal(Today, CDate(TestDb.Scalar("SELECT STdate FROM SYSLF2")))
        Using d As New Dialogs
            ' The second call finds the row, so it shows no message, keeps the same g_IRNO and
            ' adds no row.
            Assert.True(IRYO.basLicense.fnc_g_LNOGET())
            Assert.Empty(d.Texts)
        End Using
        Assert.Equal(id, IRYO.modPub.g_IRNO)
        Assert.Equal(1L, TestDb.Scalar("SELECT COUNT(*) FROM SYSLF2"))
    End Sub

    <Fact>
    Public Sub StartOpensTheLicenceScreenWhileNoLicenceIsRegistered()
        TestDb.Reset()
        Dim shown As New List(Of String)
        Using frm As New IRYO.frmMain
            ' Handle only records each modal form's name and returns False, so Dialogs still
            ' closes the form.
            Using New Dialogs(Handle:=Function(f)
                                          shown.Add(f.Name)
                                          Return False
                                      End Function)
                frm.Show()
                Application.DoEvents()
            End Using
        End Using
        Assert.Contains("frmLicense", shown)
    End Sub

    <Fact>
    Public Sub LicenceScreenRefusesAWrongNumber()
        TestDb.Reset()
        Using New Dialogs
            IRYO.basLicense.fnc_g_LNOGET()
        End Using
        Using frm As New IRYO.frmLicense
            Assert.False(frm.fncRegist("0000"))
            ' The wrong number is refused and LNO stays null. The row exists because fnc_g_LNOGET
            ' ran above.
            Assert.Equal(DBNull.Value, TestDb.Scalar("SELECT LNO FROM SYSLF2"))
        End Using
    End Sub

    <Fact>
    Public Sub TrialEndsAfter31Days()
        ' The trial still runs 31 days after its start date and has ended at 32.
        IRYO.modPub.g_LCNdate = Today.AddDays(-31)
        Assert.False(IRYO.frmLicense.TrialEnded())
        IRYO.modPub.g_LCNdate = Today.AddDays(-32)
        Assert.True(IRYO.frmLicense.TrialEnded())
    End Sub

    <Fact>
    Public Sub EraOfADateInEachEra()
        Dim ci As New Globalization.CultureInfo("ja-JP")
        ' One date from each era gives 1 to 5, and 1868 lies before them all, giving 0. With
        ' ja-JP, 1985 formats as year 60 and 2020 as a zero-padded 02.
        Assert.Equal({1, 2, 3, 4, 5}, {#1/1/1900#, #1/1/1920#, #4/12/1985#, #1/8/1989#, #5/1/2019#}.Select(Function(d) IRYO.modPub.MWGetEra(d)))
        Assert.Equal(0, IRYO.modPub.MWGetEra(#1/1/1868#))
        Assert.Equal("60", IRYO.modPub.MWDateTimeToString(#4/12/1985#, "yy", ci))
        Assert.Equal("02", IRYO.modPub.MWDateTimeToString(#4/1/2020#, "yy", ci))
    End Sub

    <Fact>
    Public Sub StartShowsTheClinicAndTheDoctors()
        Using frm = OpenMain()
            ' These values come from the seeded database that TestDb.Reset restores.
            Assert.Equal("さくら内科クリニック", frm.txtIryoNM.Text)
            Assert.Equal("山田 太郎", frm.cmbIryoDr.Text)
            Assert.Equal(1, frm.cmbIryoDr.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub MasterMenuClosingShowsTheClinicAndDoctorsAsTheyNowAre()
        Using frm = OpenMain()
            ' The tables are changed while the menu is still open and then the menu is cancelled.
            ' The asserts below pass only if the screen reads the clinic and doctors again after
            ' the menu closes.
            Using New Dialogs(Handle:=Function(f)
                                          If Not TypeOf f Is IRYO.frmIRYOMENU_SUB Then Return False
                                          TestDb.Scalar("UPDATE TU01_SYSTEM_TABLE SET IRYONM = 'みどり医院'")
                                          TestDb.Scalar("INSERT OR IGNORE INTO TU04_DOCTOR_TABLE VALUES (2, '佐藤 次郎', 'ｻﾄｳ ｼﾞﾛｳ')")
                                          f.DialogResult = DialogResult.Cancel
                                          Return True
                                      End Function)
                Run(frm, "frmMain_F11Process", frm.F11Button, EventArgs.Empty)
            End Using
            Assert.Equal("みどり医院", frm.txtIryoNM.Text)
            Assert.Equal({"山田 太郎", "佐藤 次郎"}, frm.cmbIryoDr.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub PatientIsShownByNumberWithTheirLetters()
        Using frm = OpenMain()
            TestDb.Scalar("INSERT INTO TK01_KANJYA VALUES ('1001', '佐藤 花子', 'ｻﾄｳ ﾊﾅｺ', 2, 19850412, '1000001', '東京都', '03-1111-2222', '会社員')")
            TestDb.Scalar("INSERT INTO TEIKYO_T (BUNSHO_NO, KANJYA_NO, KINYUBI, SAKI_NAME, SAKI_ISHI) VALUES (7, '1001', 20241001, '中央病院', '鈴木')")
            ShowPatient(frm, "1001")
            ' The birth date 19850412 is shown as era text, year 60 and zero-padded month and day.
            ' Sex 2 checks the woman button.
            Assert.Equal({"佐藤 花子", "ｻﾄｳ ﾊﾅｺ", "昭和", "60", "04", "12", "東京都", "会社員"},
                         {frm.txtName.Text, frm.txtKana.Text, frm.cmb年号.Text, frm.txtYY.Text, frm.txtMM.Text, frm.txtDD.Text, frm.txtAddress.Text, frm.txtJob.Text})
            Assert.True(frm.rbtWoman.Checked)
            ' The expected age uses Get_Age with today's date, so the test holds in any year.
            Assert.Equal(CStr(IXTADOR.Master.Get_Age(#4/12/1985#)), frm.txtAge.Text)
            Dim rows = CType(frm.dgBunsho.DataSource, DataSet).Tables("TableBunsho").Rows
            ' KINYUBI 20241001 is shown in the list as slashed text.
            Assert.Equal("2024/10/01", rows.Cast(Of DataRow).Single()("記入日"))
            Assert.Equal("中央病院", rows(0)("SAKI_NAME"))
        End Using
    End Sub

    <Fact>
    Public Sub NewPatientIsRegisteredAndFoundAgainThenEdited()
        Using frm = OpenMain()
            ShowPatient(frm, "2002")
            Assert.Equal("", frm.txtName.Text)
            frm.txtName.Text = "山田 一郎"
            frm.txtKana.Text = "ﾔﾏﾀﾞ ｲﾁﾛｳ"
            frm.rbtMen.Checked = True
            ' Era index 4 with year 10 is stored as 19980401, as asserted below. Month and day are
            ' padded to two digits.
            frm.cmb年号.SelectedIndex = 4
            frm.txtYY.Text = "10" : frm.txtMM.Text = "4" : frm.txtDD.Text = "1"
            Using d As New Dialogs
                Run(frm, "Button3_Click", frm.Button3, EventArgs.Empty)
                Assert.Contains("患者コード:2002", d.Texts.Single())
            End Using
            Assert.Equal(19980401L, TestDb.Scalar("SELECT TK01_BIRTH FROM TK01_KANJYA WHERE TK01_KANJYA_NO = '2002'"))

            Using New Dialogs
                ' Clearing the screen and loading the number again shows that the fields come from
                ' the saved row.
                Run(frm, "cmbClr_Click", frm.cmbClr, EventArgs.Empty)
            End Using
            ShowPatient(frm, "2002")
            Assert.Equal("山田 一郎", frm.txtName.Text)
            Assert.True(frm.rbtMen.Checked)

            frm.txtTel.Text = "03-9999-0000"
            Using New Dialogs
                Run(frm, "Button3_Click", frm.Button3, EventArgs.Empty)
            End Using
            Assert.Equal("03-9999-0000", TestDb.Scalar("SELECT TK01_TEL FROM TK01_KANJYA WHERE TK01_KANJYA_NO = '2002'"))
            ' The second save updates the same patient instead of adding one.
            Assert.Equal(1L, TestDb.Scalar("SELECT COUNT(*) FROM TK01_KANJYA"))
        End Using
    End Sub

    <Fact>
    Public Sub EmptyNameIsRefused()
        Using frm = OpenMain()
            ShowPatient(frm, "3003")
            ' The kana is filled in but the name is empty, so saving is refused with a message and
            ' nothing is written.
            frm.txtKana.Text = "ｱ"
            Using d As New Dialogs
                Run(frm, "Button3_Click", frm.Button3, EventArgs.Empty)
                Assert.Equal("省略できません", d.Texts.Single())
            End Using
            Assert.Equal(0L, TestDb.Scalar("SELECT COUNT(*) FROM TK01_KANJYA"))
        End Using
    End Sub

    <Fact>
    Public Sub PostcodeFillsTheAddressAndEraDateGivesTheAge()
        Using frm = OpenMain()
            ShowPatient(frm, "4004")
            frm.txtPost.Text = "100-0001"
            Run(frm, "txtYubin_Check", frm.txtPost, New DorvaVex.HyperCheckEventArgs(False, False))
            Assert.Equal("東京都千代田区千代田", frm.txtAddress.Text)
            frm.cmb年号.SelectedIndex = 3
            frm.txtYY.Text = "60" : frm.txtMM.Text = "4" : frm.txtDD.Text = "12"
            ' For a valid era date the leave handler returns True and fills in the age.
            Assert.True(CBool(Run(frm, "txtBirthDay_Leave")))
            Assert.Equal(CStr(IXTADOR.Master.Get_Age(#4/12/1985#)), frm.txtAge.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BackupCopiesTheDatabase()
        Using frm = OpenMain()
            Using d As New Dialogs(DialogResult.Yes)
                Run(frm, "frmENTRY001_F1Process", frm.F1Button, EventArgs.Empty)
                ' The second line of the last message, split on CrLf, is the backup's path. The
                ' backup must match IRYO.mdb byte for byte and is deleted afterwards.
                Dim file = d.Texts.Last().Split({vbCrLf}, StringSplitOptions.None)(1)
                Assert.True(IO.File.Exists(file))
                Assert.Equal(IO.File.ReadAllBytes(IO.Path.Combine(TestDb.Folder, "IRYO.mdb")), IO.File.ReadAllBytes(file))
                IO.File.Delete(file)
            End Using
        End Using
    End Sub

End Class
