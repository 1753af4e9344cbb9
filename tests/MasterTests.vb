Imports System.Reflection
Imports DorvaVex
Imports Xunit

''' <summary>
''' Masters (clinic, doctors, referral destinations, patients), the FormBase function keys and the
''' search dialogs, driven through the forms' own methods. No path here reaches a MsgBox.
''' </summary>
Public Class MasterTests

    ''' <summary>
    ''' Public and non-public instance members together, so the forms' Friend controls and private
    ''' handlers can all be reached by name.
    ''' </summary>
    Private Const Flags As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>A control (Friend WithEvents) or another member held in a property.</summary>
    Private Shared Function P(ByVal o As Object, ByVal name As String) As Object
        ' VB implements WithEvents variables as properties, hence GetProperty rather than
        ' GetField; a mistyped name makes GetProperty return Nothing, and the call then fails the
        ' test with a NullReferenceException.
        Return o.GetType().GetProperty(name, Flags).GetValue(o, Nothing)
    End Function

    ''' <summary>
    ''' A member that is not a Control throws InvalidCastException here rather than returning
    ''' Nothing.
    ''' </summary>
    Private Shared Function Txt(ByVal o As Object, ByVal name As String) As Control
        Return DirectCast(P(o, name), Control)
    End Function

    ''' <summary>Runs the code box's check as Enter does; True when it was refused.</summary>
    Private Shared Function Check(ByVal frm As Form, ByVal method As String, ByVal code As String, ByVal box As String) As Boolean
        ' The code goes into the box first, because the check handler reads the box's text as if
        ' the user had typed it.
        Txt(frm, box).Text = code
        ' The handler signals refusal through Cancel on these args, which is read back once the
        ' call returns.
        Dim e As New HyperCheckEventArgs(False, False)
        ' The box itself is passed as sender, as the servant does when Enter is pressed in it.
        Run(frm, method, Txt(frm, box), e)
        Return e.Cancel
    End Function

    ''' <summary>
    ''' The handler name is built from the form's Name minus its first three characters: for
    ''' frmMASTER004 and n = 1, Substring(3) gives "MASTER004", so the call is to
    ''' frmMASTER004_F1Process.
    ''' </summary>
    Private Shared Sub Key(ByVal frm As Form, ByVal n As Integer)
        Run(frm, "frm" & frm.Name.Substring(3) & "_F" & n & "Process", frm, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Show fires Load, and DoEvents drains the pending messages, so the form's boxes are filled
    ''' before the test reads them.
    ''' </summary>
    Private Shared Function Shown(Of T As {Form, New})() As T
        Dim frm As New T
        frm.Show() : Application.DoEvents()
        Return frm
    End Function

    ''' <summary>
    ''' Runs every check the form's ShadowServants holds; on failure the message goes to MessageBase
    ''' rather than a box, as ServantTests shows.
    ''' </summary>
    Private Shared Function Valid(ByVal frm As Form) As Boolean
        Return DirectCast(P(frm, "Servants"), ShadowServants).IsValid()
    End Function

    <Fact>
    Public Sub FunctionKeyRaisesItsButtonsEventOnlyWhenUsable()
        TestDb.Reset()
        Dim frm As IXTADOR.FormBase = Shown(Of IXTADOR.FormBase)()
        Dim n As Integer
        AddHandler frm.F7Process, Sub(s, e) n += 1
        Dim press = Sub() Run(frm, "ProcessKey", frm, New KeyEventArgs(Keys.F7))
        ' An enabled, visible F7 button lets the key through, so the handler counts once.
        press() : Assert.Equal(1, n)
        ' With the button disabled, the same key raises nothing and the count stays at 1.
        frm.F7Button.Enabled = False : press() : Assert.Equal(1, n)
        ' Re-enabling the button is not enough while IgnoreKey is set; the count still stays at 1.
        frm.F7Button.Enabled = True : frm.IgnoreKey = True : press() : Assert.Equal(1, n)
        frm.Close() : frm.Dispose()
    End Sub

    <Fact>
    Public Sub FormBase2KeyF11WaitsUntilItsButtonIsShown()
        ' No Reset here: the form is shown bare, with no master data read.
        Dim frm As IXTADOR.FormBase2 = Shown(Of IXTADOR.FormBase2)()
        Dim n As Integer
        AddHandler frm.F11Process, Sub(s, e) n += 1
        Run(frm, "ProcessKey", frm, New KeyEventArgs(Keys.F11))
        ' F11's button starts hidden on FormBase2, so the key is ignored until it is shown.
        Assert.Equal(0, n)
        frm.F11Button.Visible = True
        Run(frm, "ProcessKey", frm, New KeyEventArgs(Keys.F11))
        Assert.Equal(1, n)
        frm.Close() : frm.Dispose()
    End Sub

    <Fact>
    Public Sub ClinicMasterLoadsAndSavesTheClinicRow()
        TestDb.Reset()
        Dim frm As IRYO.frmMASTER002 = Shown(Of IRYO.frmMASTER002)()
        ' The name and FAX come from the clinic row that the schema script seeds.
        Assert.Equal("さくら内科クリニック", Txt(frm, "txtName").Text)
        Assert.Equal("03-0000-0001", Txt(frm, "txtFax").Text)
        Txt(frm, "txtAdr").Text = "大阪府大阪市北区1-2"
        ' DataUpdate writes the edited address back; the count check that follows shows it changed
        ' the one row instead of adding a second.
        Assert.True(frm.DataUpdate())
        Assert.Equal("大阪府大阪市北区1-2", TestDb.Scalar("SELECT IRYOADR FROM TU01_SYSTEM_TABLE"))
        Assert.Equal(1L, TestDb.Scalar("SELECT COUNT(*) FROM TU01_SYSTEM_TABLE"))
        Txt(frm, "txtName").Text = ""
        ' The clinic name is required, so clearing it makes validation fail.
        Assert.False(Valid(frm))
        frm.Close() : frm.Dispose()
    End Sub

    <Fact>
    Public Sub ClinicMasterAddsTheRowWhenThereIsNone()
        TestDb.Reset()
        ' With the table emptied, the form opens with no row, and DataUpdate has to insert one.
        TestDb.Scalar("DELETE FROM TU01_SYSTEM_TABLE")
        Dim frm As IRYO.frmMASTER002 = Shown(Of IRYO.frmMASTER002)()
        Txt(frm, "txtName").Text = "みどり医院"
        Assert.True(frm.DataUpdate())
        Assert.Equal("みどり医院", TestDb.Scalar("SELECT IRYONM FROM TU01_SYSTEM_TABLE"))
        frm.Close() : frm.Dispose()
    End Sub

    <Fact>
    Public Sub DoctorMasterRegistersFindsEditsAndDeletes()
        TestDb.Reset()
        Dim frm As IRYO.frmMASTER004 = Shown(Of IRYO.frmMASTER004)()
        ' F1 starts a new entry and proposes the next free code.
        Key(frm, 1)
        Assert.Equal("2", Txt(frm, "txtISI_Code").Text)      ' the seed doctor has code 1
        ' 901 is not in use, so it is accepted for the new doctor.
        Assert.False(Check(frm, "txtAiteiryo_Code_Check", "901", "txtISI_Code"))
        Txt(frm, "txtISI_Name").Text = "鈴木 一郎"
        ' A name alone is not enough; the kana box is required too.
        Assert.False(Valid(frm))
        Txt(frm, "txtISI_Kana").Text = "ｽｽﾞｷ ｲﾁﾛｳ"
        Assert.True(Valid(frm))
        Assert.True(frm.DataInsert())
        Key(frm, 1)
        ' The proposal is one past the highest code: after 901 was saved, F1 offers 902.
        Assert.Equal("902", Txt(frm, "txtISI_Code").Text)
        ' In new-entry mode a code that already exists is refused, and the refusal leaves its code
        ' in Message.Code.
        Assert.True(Check(frm, "txtAiteiryo_Code_Check", "901", "txtISI_Code"))
        Assert.Equal("000011", IXTADOR.Message.Code)

        ' F2 (edit) accepts an existing code and loads its row, which is how the kana saved
        ' earlier comes back.
        Key(frm, 2)
        Assert.False(Check(frm, "txtAiteiryo_Code_Check", "901", "txtISI_Code"))
        Assert.Equal("ｽｽﾞｷ ｲﾁﾛｳ", Txt(frm, "txtISI_Kana").Text)
        Txt(frm, "txtISI_Name").Text = "鈴木 一朗"
        ' In edit mode DataInsert saves over the existing row, so the name for code 901 changes.
        Assert.True(frm.DataInsert())
        Assert.Equal("鈴木 一朗", TestDb.Scalar("SELECT TU04_DOCTOR_NAME FROM TU04_DOCTOR_TABLE WHERE TU04_DOCTOR_CODE = 901"))

        ' F3 (delete) also needs an existing code before DataDelete can act.
        Key(frm, 3)
        Assert.False(Check(frm, "txtAiteiryo_Code_Check", "901", "txtISI_Code"))
        Assert.True(frm.DataDelete())
        Assert.Equal(0L, TestDb.Scalar("SELECT COUNT(*) FROM TU04_DOCTOR_TABLE WHERE TU04_DOCTOR_CODE = 901"))
        ' A code that is not there is refused, and the code box stays open for another try.
        Assert.True(Check(frm, "txtAiteiryo_Code_Check", "901", "txtISI_Code"))
        Assert.Equal("000001", IXTADOR.Message.Code)
        Assert.True(Txt(frm, "txtISI_Code").Enabled)
        frm.Close() : frm.Dispose()
    End Sub

    <Fact>
    Public Sub ReferralMasterRegistersFindsEditsAndDeletes()
        TestDb.Reset()
        Dim frm As IRYO.frmMASTER005 = Shown(Of IRYO.frmMASTER005)()
        ' ISHI_T starts empty after Reset, so the first proposed code is 1.
        Key(frm, 1)
        Assert.Equal("1", Txt(frm, "txtCode").Text)
        Assert.Equal("先生", Txt(frm, "cmbKEI1").Text)      ' SAKI_KEI1 of IsJouhou.ini
        ' Enter in the code box checks it and opens the body at the institution name.
        Dim sv As ShadowServants = DirectCast(P(frm, "Servants"), ShadowServants)
        ' The code box must hold focus so that the move to the next control shows in
        ' ActiveControl.
        Txt(frm, "txtCode").Focus()
        ' ObjKeyEnter runs first to mark the box as entered; the key event that follows then runs
        ' the check, in the same order ServantTests uses.
        sv.ObjKeyEnter(Txt(frm, "txtCode"), EventArgs.Empty)
        sv.ObjKeyEvent(Txt(frm, "txtCode"), New KeyEventArgs(Keys.Enter))
        ' Once the code passes, the code box is locked and focus moves into the body.
        Assert.False(Txt(frm, "txtCode").Enabled)
        Assert.Same(Txt(frm, "txtIryoName"), frm.ActiveControl)
        Assert.False(Valid(frm))                           ' 医療機関名 is required
        Txt(frm, "txtIryoName").Text = "中央病院"
        Txt(frm, "cmbSAKI_KA").Text = "循環器内科"          ' typed, not one of the list's items
        Assert.True(Valid(frm))
        ' Run reaches DataInsert by reflection and returns an Object, hence the CBool.
        Assert.True(CBool(Run(frm, "DataInsert")))
        ' The default honorific shown in the combo is stored as typed.
        Assert.Equal("先生", TestDb.Scalar("SELECT KEI1 FROM ISHI_T WHERE CODE = 1"))
        Key(frm, 1)
        Assert.Equal("", Txt(frm, "cmbSAKI_KA").Text)     ' the screen's clear empties the typed 科名
        ' Code 1 now exists, so new-entry mode refuses it.
        Assert.True(Check(frm, "txtAiteishi_Code_Check", "1", "txtCode"))
        Assert.Equal("000011", IXTADOR.Message.Code)

        Key(frm, 2)
        Assert.False(Check(frm, "txtAiteishi_Code_Check", "1", "txtCode"))
        ' Editing reloads the typed department name from the saved row, even though it is not one
        ' of the list's items.
        Assert.Equal("循環器内科", Txt(frm, "cmbSAKI_KA").Text)
        Txt(frm, "txtIshi").Text = "伊藤"
        Assert.True(CBool(Run(frm, "DataInsert")))
        Assert.Equal("伊藤", TestDb.Scalar("SELECT ISHI FROM ISHI_T WHERE CODE = 1"))

        Key(frm, 3)
        Assert.False(Check(frm, "txtAiteishi_Code_Check", "1", "txtCode"))
        ' After the delete, the table is empty again.
        Assert.True(CBool(Run(frm, "DataDelete")))
        Assert.Equal(0L, TestDb.Scalar("SELECT COUNT(*) FROM ISHI_T"))
        frm.Close() : frm.Dispose()
    End Sub

    <Fact>
    Public Sub PatientMasterRegistersFindsEditsAndDeletesWithTheLetters()
        TestDb.Reset()
        ' An address row for the post code, so the lookup on the form has something to find.
        TestDb.Scalar("INSERT INTO M_ADR VALUES ('5300001', '大阪府', '大阪市北区', '梅田')")
        Dim frm As IRYO.frmMASTER007 = Shown(Of IRYO.frmMASTER007)()
        Key(frm, 1)
        ' A ten-digit patient number that is not in use is accepted in new-entry mode.
        Assert.False(Check(frm, "txtAiteiryo_Code_Check", "0000000777", "txtCode"))
        Txt(frm, "txtName").Text = "さとう"                 ' typed kana fills the reading
        ' Half-width katakana: さとう becomes ｻﾄｳ.
        Assert.Equal("ｻﾄｳ", Txt(frm, "txtKana").Text)
        Txt(frm, "txtName").Text = "佐藤 花子"
        Txt(frm, "txtPost").Text = "530-0001"
        ' The check finds 530-0001 under M_ADR's 5300001 and joins the three parts: 大阪府 + 大阪市北区 +
        ' 梅田.
        Run(frm, "txtYubin_Check", frm, New HyperCheckEventArgs(False, False))
        Assert.Equal("大阪府大阪市北区梅田", Txt(frm, "txtAdr").Text)
        Assert.False(Valid(frm))                           ' 生年月日 is required
        Txt(frm, "txtBirth").Text = "1980/05/12"
        ' A sex must be chosen before the record is valid.
        DirectCast(P(frm, "rbtF"), RadioButton).Checked = True
        Assert.True(Valid(frm))
        Assert.True(frm.DataInsert())
        ' The birth date is stored as a yyyymmdd number: 1980/05/12 becomes 19800512.
        Assert.Equal(19800512L, TestDb.Scalar("SELECT TK01_BIRTH FROM TK01_KANJYA WHERE TK01_KANJYA_NO = '0000000777'"))
        Key(frm, 1)
        Assert.True(Check(frm, "txtAiteiryo_Code_Check", "0000000777", "txtCode"))
        Assert.Equal("000011", IXTADOR.Message.Code)

        Key(frm, 2)
        Assert.False(Check(frm, "txtAiteiryo_Code_Check", "0000000777", "txtCode"))
        Assert.True(DirectCast(P(frm, "rbtF"), RadioButton).Checked)
        ' Loading turns the stored 19800512 back into the slashed form.
        Assert.Equal("1980/05/12", Txt(frm, "txtBirth").Text)
        Txt(frm, "txtJOB").Text = "会社員"
        Assert.True(frm.DataInsert())
        Assert.Equal("会社員", TestDb.Scalar("SELECT TK01_JOB FROM TK01_KANJYA"))
        TestDb.Scalar("UPDATE TK01_KANJYA SET TK01_SEIBETSU = NULL")   ' stored with no sex: still found
        Key(frm, 2)
        ' The load runs under Dialogs, in case it raises a message box.
        Using New Dialogs
            Assert.False(Check(frm, "txtAiteiryo_Code_Check", "0000000777", "txtCode"))
        End Using
        ' A row with no stored sex still loads, with the male button checked.
        Assert.True(DirectCast(P(frm, "rbtM"), RadioButton).Checked)

        ' Two letters, one of them for another patient, and one diagnosis letter for this patient,
        ' to see what the delete removes.
        TestDb.Scalar("INSERT INTO TEIKYO_T (BUNSHO_NO, KANJYA_NO) VALUES (1, '0000000777'), (2, '0000000888')")
        TestDb.Scalar("INSERT INTO SINDAN_T (BUNSHO_NO, KANJYA_NO) VALUES (3, '0000000777')")
        Key(frm, 3)
        Assert.False(Check(frm, "txtAiteiryo_Code_Check", "0000000777", "txtCode"))
        Assert.True(frm.DataDelete())
        Assert.Equal(0L, TestDb.Scalar("SELECT COUNT(*) FROM TK01_KANJYA"))
        Assert.Equal(0L, TestDb.Scalar("SELECT COUNT(*) FROM SINDAN_T"))
        ' Only letter 2, the one for patient 0000000888, survives, so the sum of BUNSHO_NO is 2:
        ' the patient's letters in both tables go with the patient.
        Assert.Equal(2L, TestDb.Scalar("SELECT SUM(BUNSHO_NO) FROM TEIKYO_T"))
        frm.Close() : frm.Dispose()
    End Sub

    ''' <summary>
    ''' Opens a search dialog by its name as the program does; the user sets the filter, presses
    ''' 実行, clicks the grid's second row and takes it with F11, Enter or a double-click. Gives the
    ''' code that comes back through SeachRresult.
    ''' </summary>
    Private Shared Function Pick(ByVal dialog As String, ByVal grid As String, ByVal how As Keys, ByVal filter As Action(Of Form)) As String
        ' Set once handling begins, so later calls for the same dialog are claimed without
        ' repeating the steps.
        Dim busy As Boolean
        Using New Dialogs(Handle:=Function(dlg)
                                      ' Other forms, and the dialog before it is visible, are left
                                      ' to the default handling by returning False.
                                      If dlg.Name <> dialog OrElse Not dlg.Visible Then Return False
                                      If busy Then Return True
                                      busy = True
                                      Try
                                          filter(dlg)
                                          DirectCast(P(dlg, "btnFilter"), Button).PerformClick()
                                          ' Lets the filter's results reach the grid before a row
                                          ' is chosen.
                                          Application.DoEvents()
                                          Dim g = DirectCast(P(dlg, grid), System.Windows.Forms.DataGrid)
                                          ' Rows are zero-based, so 1 is the second row.
                                          g.CurrentRowIndex = 1
                                          Select Case how
                                              Case Keys.F11 : Raise(dlg, "OnKeyUp", New KeyEventArgs(Keys.F11))
                                              ' Hands the grid an Enter key message through
                                              ' PreProcessMessage, the way the keyboard would
                                              ' reach it.
                                              Case Keys.Enter : g.PreProcessMessage(System.Windows.Forms.Message.Create(g.Handle, &H100, New IntPtr(Keys.Enter), IntPtr.Zero))
                                              Case Else : Raise(g, "OnDoubleClick", EventArgs.Empty)
                                          End Select
                                      Finally
                                          ' Closes the dialog if the pick did not, so Start can
                                          ' return.
                                          If Not dlg.IsDisposed Then dlg.Close()
                                      End Try
                                      Return True
                                  End Function)
            ' Opened by name, with frmENTRY001 as the caller and an empty Collection.
            IXTADOR.SeachControl.Start(dialog, "frmENTRY001", New Collection)
        End Using
        ' A cancelled search yields Nothing instead of a stale code.
        Return If(IXTADOR.SeachRresult.SeachNotCancel, IXTADOR.SeachRresult.Code(), Nothing)
    End Function

    Private Shared Sub Raise(ByVal c As Control, ByVal method As String, ByVal e As EventArgs)
        ' OnKeyUp and OnDoubleClick are protected members of Control, so they are found on
        ' Control; invoking them on the instance still runs the dialog's overrides.
        GetType(Control).GetMethod(method, Flags).Invoke(c, {e})
    End Sub

    <Fact>
    Public Sub SearchDialogsFilterThroughTheirButtonAndHandBackTheRowPicked()
        TestDb.Reset()
        TestDb.Scalar("INSERT INTO TU04_DOCTOR_TABLE VALUES (11, '田中', 'ﾀﾅｶ'), (12, '中田', 'ﾅｶﾀ'), (13, '山本', 'ﾔﾏﾓﾄ')")
        TestDb.Scalar("INSERT INTO ISHI_T (CODE, IRYONAME) VALUES (1, '中央病院'), (2, '北病院'), (3, '中央クリニック')")
        TestDb.Scalar("INSERT INTO TK01_KANJYA (TK01_KANJYA_NO, TK01_NAME, TK01_KANA_NAME, TK01_SEIBETSU) VALUES ('1', 'A', 'ｻﾄｳ', 1), ('2', 'B', 'ｻﾄﾐ', 2), ('3', 'C', 'ｽｽﾞｷ', 2), ('4*', 'D', 'ｻﾄｳ', 2), ('5', 'E', 'ｻﾄﾔ', 2)")
        TestDb.Scalar("INSERT INTO KIKAN_T VALUES (7, '中央病院', 'ﾁｭｳｵｳ'), (8, '北病院', 'ｷﾀ')")
        TestDb.Scalar("INSERT INTO TEIKYO_T (BUNSHO_NO, KANJYA_NO, SHUUSEI_H, SHUUSEI_J) VALUES (1, '5', 20240101, 90000), (2, '5', 20240301, 90000), (3, '2', 20240201, 90000)")
        TestDb.Scalar("INSERT INTO SINDAN_T (BUNSHO_NO, KANJYA_NO, SHUUSEI_H, SHUUSEI_J) VALUES (4, '5', 20240101, 90000), (5, '5', 20240301, 90000), (6, '2', 20240201, 90000)")

        ' ﾀﾅｶ (11) and ﾅｶﾀ (12) both contain ﾅｶ, and ﾔﾏﾓﾄ does not; the second row is 12.
        Assert.Equal("12", Pick("frmDOC_Search", "dgDoctor", Keys.F11, Sub(f) Txt(f, "txtName").Text = "ﾅｶ"))
        ' 中央病院 (1) and 中央クリニック (3) match, and the second row is code 1, so the rows are not in
        ' code order.
        Assert.Equal("1", Pick("frmISHI_Search", "dgIshi", Keys.Enter, Sub(f) Txt(f, "txtName").Text = "中央"))
        ' ｽｽﾞｷ falls outside the kana filter and patient 1 outside the sex filter; the second row
        ' picked is 5.
        Assert.Equal("5", Pick("frmKANJA_Search", "dgKanja", Keys.None, Sub(f)
                                                                             Txt(f, "txtKANA").Text = "ｻﾄ"
                                                                             DirectCast(P(f, "rbtWomen"), RadioButton).Checked = True
                                                                         End Sub))
        ' An empty code lists both institutions, and the second row is 7.
        Assert.Equal("7", Pick("frmKIKAN_Search", "dgKikan", Keys.F11, Sub(f) Txt(f, "txtCode").Text = ""))
        ' Patient 5 has letters 1 and 2 in TEIKYO_T; the second row is letter 1, the one with the
        ' earlier SHUUSEI_H, and the number comes back padded to ten digits.
        Assert.Equal("0000000001", Pick("frmBUNSHO_Search", "dgBunsho", Keys.Enter, Sub(f) Txt(f, "txtKANJA").Text = "5"))
        ' Search2 reads SINDAN_T, where patient 5 has letters 4 and 5; the second row is 4.
        Assert.Equal("0000000004", Pick("frmBUNSHO_Search2", "dgBunsho", Keys.None, Sub(f) Txt(f, "txtKANJA").Text = "5"))

        ' A filter that matches nothing says so and leaves nothing to pick.
        Dim kikan As IRYO.frmKIKAN_Search = Shown(Of IRYO.frmKIKAN_Search)()
        kikan.txtCode.Text = "99"
        Using d As New Dialogs
            kikan.btnFilter.PerformClick()
            ' Exactly one message is shown, and it carries the no-data text.
            Assert.Equal("該当するデータがありません。", d.Texts.Single())
        End Using
        ' OK with nothing listed hands back no pick, so the result reads as cancelled.
        Run(kikan, "cmdOK_Click", kikan, EventArgs.Empty)
        Assert.False(IXTADOR.SeachRresult.SeachNotCancel)
    End Sub

    <Fact>
    Public Sub PatientSearchFindsANumberTypedWithSpaces()
        TestDb.Reset()
        TestDb.Scalar("INSERT INTO TK01_KANJYA (TK01_KANJYA_NO, TK01_NAME, TK01_KANA_NAME, TK01_SEIBETSU) VALUES ('3', 'C', 'ｽｽﾞｷ', 2), ('5', 'E', 'ｻﾄﾔ', 2)")
        Dim kanja As IRYO.frmKANJA_Search = Shown(Of IRYO.frmKANJA_Search)()
        ' The spaces are trimmed, so " 5 " matches only patient 5 and no message appears.
        kanja.txtCode.Text = " 5 "
        Using d As New Dialogs
            kanja.btnFilter.PerformClick()
            Assert.Empty(d.Texts)
        End Using
        Dim rows As DataRowCollection = DirectCast(kanja.dgKanja.DataSource, DataTable).Rows
        Assert.Equal(1, rows.Count)
        Assert.Equal("5", rows(0)("CODE"))
        kanja.Close() : kanja.Dispose()
    End Sub

    <Fact>
    Public Sub MasterMenuOpensTheClinicMaster()
        TestDb.Reset()
        Dim menu As IRYO.frmIRYOMENU_SUB = Shown(Of IRYO.frmIRYOMENU_SUB)()
        Dim seen As String = Nothing
        Using New Dialogs(Handle:=Function(f)
                                      ' Other forms are left alone; the clinic master is read and
                                      ' then closed so the click can return.
                                      If TypeOf f IsNot IRYO.frmMASTER002 Then Return False
                                      seen = Txt(f, "txtName").Text
                                      f.Close()
                                      Return True
                                  End Function)
            DirectCast(P(menu, "btnIRYO102"), Button).PerformClick()
        End Using
        Assert.Equal("さくら内科クリニック", seen)
        menu.Close() : menu.Dispose()
    End Sub

    <Fact>
    Public Sub KikanSearchOpensByItsNameAndHandsBackThePick()
        TestDb.Reset()
        TestDb.Scalar("INSERT INTO KIKAN_T VALUES (7, '中央病院', 'ﾁｭｳｵｳ'), (8, '北病院', 'ｷﾀ')")
        Using New Dialogs(Handle:=Function(dlg)
                                      If dlg.Name <> "frmKIKAN_Search" Then Return False
                                      Try
                                          Txt(dlg, "txtCode").Text = "8"
                                          ' ShowDisplay runs the filter query directly, without
                                          ' the filter button.
                                          Run(dlg, "ShowDisplay")
                                          Run(dlg, "cmdOK_Click", dlg, EventArgs.Empty)
                                      Finally
                                          If Not dlg.IsDisposed Then dlg.Close()
                                      End Try
                                      Return True
                                  End Function)
            ' Opened with only its name, without the caller and Collection that Pick passes.
            IXTADOR.SeachControl.Start("frmKIKAN_Search")
        End Using
        Assert.True(IXTADOR.SeachRresult.SeachNotCancel)
        Assert.Equal("8", IXTADOR.SeachRresult.Code())
        ' The pick hands back the chosen row's name as well as its code.
        Assert.Equal("北病院", IXTADOR.SeachRresult.Name)
    End Sub

End Class
