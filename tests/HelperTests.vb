Imports Xunit
Imports DorvaVex
Imports IXTADOR

''' <summary>Helpers that need no database: SQL text, Shift_JIS byte functions, control clearing, dates.</summary>
Public Class HelperTests

    Private Shared Function Generator() As SQLGenerater
        Dim g As New SQLGenerater("T")
        g("A", VariantType.String) = "O'Brien"
        g("B", VariantType.String) = ""
        g("C", VariantType.Long) = "5"
        Return g
    End Function

    <Fact>
    Public Sub InsertQuotesTextAndLeavesOutEmptyText()
        ' The apostrophe is expected doubled, and column B is left out of the insert altogether
        ' because its value is empty text.
        Assert.Equal(" INSERT INTO T (A, C) VALUES ('O''Brien', 5)", Generator().GetInsertCommand())
    End Sub

    <Fact>
    Public Sub UpdateSetsEmptyTextToNull()
        ' The update keeps B but writes it as Null, and the argument is appended unchanged after
        ' WHERE.
        Assert.Equal(" UPDATE T SET A='O''Brien', B=Null, C=5 WHERE ID=1", Generator().GetUpdateCommand("ID=1"))
    End Sub

    <Fact>
    Public Sub ByteFunctionsCountFullWidthAsTwo()
        ' LenB counts a full-width character as two bytes, so "Aあ" gives 1 + 2 = 3. MidB starts at
        ' a byte position and cuts a length that runs past the end at the end, which is how
        ' MidB("ABCDE", 3, 10) gives "CDE".
        Assert.Equal(3, LenB("Aあ"))
        Assert.Equal("Aあ", LeftB("Aあい", 3))
        Assert.Equal("あ", MidB("Aあい", 2, 2))
        Assert.Equal("あい", MidB("Aあい", 2))
        Assert.Equal("DE", MidB("ABCDE", 4, 3))
        Assert.Equal("CDE", MidB("ABCDE", 3, 10))
        Assert.Equal("い", RightB("Aあい", 2))
    End Sub

    <Fact>
    Public Sub ClearControlsReachesNestedControls()
        Dim f As New Form
        Dim p As New Panel
        Dim top As New TextBox With {.Text = "a"}
        Dim inner As New TextBox With {.Text = "b"}
        Dim chk As New CheckBox With {.Checked = True}
        p.Controls.AddRange({inner, chk})
        f.Controls.AddRange({top, p})
        ' Only the form's top-level collection is passed, so the nested TextBox and CheckBox are
        ' cleared only if ClearControls goes down into the panel.
        CorundumWindows.ClearControls(f.Controls)
        Assert.Equal("", top.Text)
        Assert.Equal("", inner.Text)
        Assert.False(chk.Checked)
    End Sub

    <Fact>
    Public Sub InsertCrLfBreaksByBytesAndRestartsAtCr()
        ' With a width of 3 bytes, "aあ" (1 + 2) fills the first line and "いb" the second. In the
        ' second case an existing CrLf restarts the count, and a trailing CrLf is added.
        Assert.Equal("aあ" & vbCrLf & "いb" & vbCrLf, ThisSystem.InsertCrLf("aあいb", 3))
        Assert.Equal("ab" & vbCrLf & "cde" & vbCrLf, ThisSystem.InsertCrLf("ab" & vbCrLf & "cde", 4))
    End Sub

    <Fact>
    Public Sub DateDiffCountsBothEndsAndZeroForPartialDates()
        ' Both end days are counted, so 1 to 3 January gives 3, and slashed and plain dates are
        ' both accepted. A day of 00 gives 0.
        Assert.Equal(3L, ThisSystem.GetDateDiff("2001/01/01", "20010103"))
        Assert.Equal(0L, ThisSystem.GetDateDiff("20010100", "20010103"))
    End Sub

    <Fact>
    Public Sub AgeBeforeBirthdayIsOneLess()
        Assert.Equal(39, Master.Get_Age(#12/1/1980#, #11/30/2020#))
        Assert.Equal(40, Master.Get_Age(#12/1/1980#, #12/1/2020#))
    End Sub

    <Fact>
    Public Sub LeapDayBirthAgesOnFirstMarch()
        ' A 29 February birthday gains its year on 1 March in a non-leap year, not on 28 February.
        Assert.Equal(20, Master.Get_Age(#2/29/2000#, #2/28/2021#))
        Assert.Equal(21, Master.Get_Age(#2/29/2000#, #3/1/2021#))
    End Sub

End Class
