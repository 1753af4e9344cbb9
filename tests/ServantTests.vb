Imports Xunit
Imports DorvaVex
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>DorvaVex.ShadowServants on TextBoxes of a form, as the program's screens use them.</summary>
Public Class ServantTests

    ''' <summary>Form with one TextBox holding text; its servant (Length, InputType) is added to a fresh collection.</summary>
    Private Shared Function Servants(ByVal text As String, ByVal length As Integer, ByVal type As InputType) As ShadowServants
        Dim f As New Form
        Dim tb As New TextBox With {.Name = "txt1", .Text = text}
        f.Controls.Add(tb)
        Dim s As New ShadowServants
        ' The servant holds the maximum length and the input type that the check enforces.
        s.Add(New ShadowServant(tb, length, type))
        Return s
    End Function

    Private Shared Function Check(ByVal text As String, ByVal length As Integer, ByVal type As InputType) As String
        ' The message is cleared first, so the result reflects only this check: "OK" when valid,
        ' otherwise the message left behind.
        MessageBase.Message = ""
        Return If(Servants(text, length, type).IsValid(), "OK", MessageBase.Message)
    End Function

    <Fact>
    Public Sub EmptyRequiredFieldStopsAtThatControl()
        Dim f As New Form
        Dim a As New TextBox With {.Name = "a", .Text = "x"}
        Dim b As New TextBox With {.Name = "b"}
        f.Controls.AddRange({a, b})
        Dim s As New ShadowServants
        s.Add(New ShadowServant(a, 10))
        s.Add(New ShadowServant(b, 10))
        Assert.False(s.IsValid())
        Assert.Equal("省略できません", MessageBase.Message)
        ' Checking stops at the first failing servant in order, and the failure names that
        ' control.
        Assert.Same(b, MessageBase.Control)
    End Sub

    <Fact>
    Public Sub LengthCountsShiftJisBytes()
        ' In Shift-JIS, A is 1 byte and あ and い are 2 each, 5 in all: this fits a limit of 5 but
        ' fails one of 4.
        Assert.Equal("OK", Check("Aあい", 5, InputType.All))
        Assert.Equal("4バイト以内で入力してください", Check("Aあい", 4, InputType.All))
    End Sub

    <Theory>
    <InlineData("2019/5/1", "OK")>
    <InlineData("2019/02/30", "日付で入力してください")>
    <InlineData("1868/09/07", "入力した日付が古過ぎます")>
    <InlineData("R1/05/01", "OK")>
    Public Sub DateDay(ByVal text As String, ByVal expected As String)
        ' A date must exist (February 30 does not), must not be too old, and may be given as an
        ' era date.
        Assert.Equal(expected, Check(text, 10, InputType.YM1))
    End Sub

    <Theory>
    <InlineData("2019/05", "OK")>
    <InlineData("2019/00", "OK")>
    <InlineData("H31/04", "OK")>
    <InlineData("2019/13", "年月の入力形式が適切ではありません")>
    <InlineData("201905", "年月の入力形式が適切ではありません")>
    Public Sub FreeYearMonth(ByVal text As String, ByVal expected As String)
        ' Month 00 passes while 13 fails, and the slash between year and month is required.
        Assert.Equal(expected, Check(text, 7, InputType.SEIREKI))
    End Sub

    <Fact>
    Public Sub ReiwaDateReadsAsHeisei()
        Dim s As New ShadowServants
        Assert.True(s.MWIsDate("R1/05/01"))
        ' R1/05/01 reads as May 1, 2019.
        Assert.Equal(#5/1/2019#, s.MWCDate("R1/05/01"))
    End Sub

    <Theory>
    <InlineData("123", "OK")>
    <InlineData("１２３", "数値で入力してください")>
    <InlineData("12a", "数値で入力してください")>
    Public Sub NumberTakesHalfWidthDigitsOnly(ByVal text As String, ByVal expected As String)
        ' Full-width digits and letters are both refused.
        Assert.Equal(expected, Check(text, 10, InputType.YMD1))
    End Sub

    <Fact>
    Public Sub EnterKeyCancelledByHyperCheckRaisesGotError()
        Dim s As ShadowServants = Servants("abc", 10, InputType.All)
        Dim tb As Control = s(0).MasterControl
        ' The check runs on Enter only when EnterCheck is set; this handler always cancels.
        s(0).EnterCheck = True
        s(0).HyperCheckEvent = Sub(sender As Object, e As HyperCheckEventArgs) e.Cancel = True
        Dim failed As Control = Nothing
        AddHandler s.GotError, Sub(sender As Object, e As ShadowServantsGotErrorArgs) failed = e.Control
        s.ObjKeyEnter(tb, EventArgs.Empty)
        s.ObjKeyEvent(tb, New KeyEventArgs(Keys.Tab))
        ' Tab does not run the check, so no error is raised.
        Assert.Null(failed)
        s.ObjKeyEvent(tb, New KeyEventArgs(Keys.Enter))
        ' Enter runs the check, and its cancel is reported through GotError with the box as the
        ' failing control.
        Assert.Same(tb, failed)
    End Sub

End Class
