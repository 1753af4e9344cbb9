' Keeps a list of ShadowServant rules and validates the text of their controls, either while the
' user types or all at once. Add stores a rule and hooks its control's Enter and KeyDown events.
' Enter records the control in BeforeControl. An Enter key press then runs the empty check,
' fncInpCheck and the rule's HyperCheckEvent, and either moves focus on or shows a message box and
' reselects the text. IsValid runs the same checks over the rules in list order and stops at the
' first failure. Date input is normalized by ISIS_cvtYMD and cvtYMD, and text with a Reiwa marker
' is rewritten as a Heisei date by fncGengouReplace before CDate or IsDate sees it.
Option Explicit On
Imports System.Text
Public Class ShadowServants
    Inherits System.Collections.CollectionBase

    ''' <summary>
    ''' Raised from ObjKeyEvent when a HyperCheckEvent cancels, with the collection as sender, and
    ''' from ServantOf with the control as sender.
    ''' </summary>
    Public Event GotError(ByVal sender As Object, ByVal e As ShadowServantsGotErrorArgs)
    ''' <summary>
    ''' ObjKeyEvent finds its rule by this control's Name rather than by its own sender, so Enter
    ''' must have fired on a registered control before its KeyDown is handled.
    ''' </summary>
    Public BeforeControl As Control
    ''' <summary>
    ''' cvtYMD also compares its part counter with pc_WAREKI, so 0 doubles as the index of the first
    ''' date part.
    ''' </summary>
    Private Const pc_WAREKI = 0
    Private Const pc_SEIREKI = 1

    ''' <summary>
    ''' MWCDate, MWIsDate and fncGengouReplace treat text as an era date when any of these markers
    ''' appears anywhere in it; Contains is case-sensitive, which is why both "R" and "r" are
    ''' listed.
    ''' </summary>
    Private Const pcGG01 As String = "R"
    Private Const pcGG02 As String = "令和"
    Private Const pcGG03 As String = "令"
    Private Const pcGG04 As String = "r"

    Public Function ObjKeyEnter(ByVal sender As Control, ByVal e As System.EventArgs) As Boolean
        Dim oServant As ShadowServant
        ' Remembers the control just entered so that the following KeyDown can find its rule.
        BeforeControl = sender
        oServant = Me.Item(BeforeControl.Name)

        If oServant Is Nothing Then
            Exit Function
        End If

    End Function
    '----------------------------------------------
    ' コントロール固有関連処理
    ' 機能     : キーイベント(KeyDown)
    ' 返り値   : True:成功
    ' 機能説明 : キーイベント
    ' 備考     : 
    '---------------------------------------------- 
    Public Function ObjKeyEvent(ByVal sender As Control, ByVal e As System.Windows.Forms.KeyEventArgs) As Boolean
        Dim oServant As ShadowServant
        Dim pcCharRet As String
        ' Returns the first rule whose control has this name, or Nothing, in which case the key is
        ' ignored.
        oServant = Me.Item(BeforeControl.Name)

        '旧フォームに一致する定義がない場合
        If oServant Is Nothing Then
            Exit Function
        End If

        '[Enter]キーが押された場合
        If oServant.EnterCheck And e.KeyCode = Keys.Enter Then
            ' Only an Enter press on a rule with EnterCheck set is checked; all other keys pass
            ' through untouched.
            Dim sWork As String

            '無効入力
            If oServant.AllowEmpty = False AndAlso BeforeControl.Text & "" = "" Then
                ' Concatenating "" turns a Nothing Text into an empty string before the
                ' comparison.
                pcCharRet = "省略できません"
                GoTo ErrorExit
            End If
            ' Format and byte-length rules apply only to text boxes; other controls get only the
            ' empty check and the callback.
            If TypeOf BeforeControl Is TextBoxBase Then
                sWork = ""
                If fncInpCheck(BeforeControl.Text, oServant.InputType, oServant.Length, sWork) = False Then
                    pcCharRet = sWork
                    GoTo ErrorExit
                End If
            End If

            Dim HyperArgs As HyperCheckEventArgs

            ' New args are made on every press, so a Cancel from an earlier press does not carry
            ' over.
            HyperArgs = New HyperCheckEventArgs(False, False)
            If oServant.HyperCheckEvent Is Nothing = False Then
                oServant.HyperCheckEvent(oServant.MasterControl, HyperArgs)

                If HyperArgs.Cancel = True Then
                    ' A cancelled callback raises GotError and returns without a message box or a
                    ' focus move, which leaves the reaction to the event handler.
                    Dim GotArgs As New ShadowServantsGotErrorArgs
                    GotArgs.Control = sender
                    RaiseEvent GotError(Me, GotArgs)
                    Exit Function
                End If
            End If

            ' Moves forward to the next tab stop among nested controls of the parent, wrapping
            ' around after the last one.
            ' チェック処理がフォーカスを移した場合（コード入力→ボディ等）は、そこからさらに進めない
            If BeforeControl Is oServant.MasterControl Then BeforeControl.Parent.SelectNextControl(BeforeControl, True, True, True, True)
        End If
        ' The success path returns here, so ErrorExit runs only after a GoTo.
        Exit Function

ErrorExit:
        '[エラー表示]
        MsgBox(pcCharRet, MsgBoxStyle.Information, BeforeControl.Parent.ProductName)
        ' After the message, focus goes back to the failing control and a text box's contents are
        ' selected so the user can type over them.
        BeforeControl.Focus()
        '選択状態
        If TypeOf BeforeControl Is TextBoxBase Then
            CType(BeforeControl, TextBoxBase).SelectAll()
        End If

    End Function

    ''' <summary>
    ''' Returns False at the first failing rule in list order and True for an empty list. Empty and
    ''' format failures set MessageBase.Message and Control, while a callback Cancel leaves
    ''' MessageBase as it was. EnterCheck plays no part here.
    ''' </summary>
    Public Function IsValid() As Boolean
        Dim HyperArgs As HyperCheckEventArgs
        ' One args object serves every callback; reusing it does no harm because the loop ends at
        ' the first Cancel.
        HyperArgs = New HyperCheckEventArgs(False, False)
        Dim intI As Integer
        Dim flgResults As Boolean = False
        For intI = 0 To List.Count - 1

            Dim sValue As String

            sValue = Me.Item(intI).MasterControl.Text & ""
            Dim pcCharRet As String
            If Me.Item(intI).AllowEmpty = False AndAlso sValue = "" Then
                MessageBase.Message = "省略できません"
                MessageBase.Control = Me.Item(intI).MasterControl
                GoTo Error_notFound
            End If
            If TypeOf Me.Item(intI).MasterControl Is TextBoxBase Then
                pcCharRet = ""
                If fncInpCheck(sValue, Me.Item(intI).InputType, Me.Item(intI).Length, pcCharRet) = False Then
                    MessageBase.Message = pcCharRet
                    MessageBase.Control = Me.Item(intI).MasterControl
                    GoTo Error_notFound
                End If
            End If


            If Me.Item(intI).HyperCheckEvent Is Nothing = False Then
                Me.Item(intI).HyperCheckEvent(Me.Item(intI).MasterControl, HyperArgs)
                If HyperArgs.Cancel = True Then
                    GoTo Error_notFound
                End If
            End If

        Next
        ' Reached only when no rule failed; every failure jumps past this line with flgResults
        ' still False.
        flgResults = True
Error_notFound:
        IsValid = flgResults
    End Function

    '----------------------------------------------
    ' コントロール固有関連処理
    ' 機能     : 日付読み替え
    ' 返り値   : True:成功
    ' 機能説明 : 和暦表記の読み替え
    ' 備考     : 
    '----------------------------------------------
    Private Function ISIS_cvtYMD(ByVal strYMD As String) As String

        ' Trims the input, and blank input gives "". When the leading unit taken by Corundum.LeftB
        ' is M, T, S, H or R in either case, it is kept in upper case in front of the rest, which
        ' is normalized as an era date; any other input is normalized as a Western date.
        Dim strYMDWk As String

        ISIS_cvtYMD = ""

        strYMDWk = Trim(strYMD)
        If strYMDWk = "" Then Exit Function

        Select Case UCase$(Corundum.LeftB(strYMDWk, 1))
            Case "M", "T", "S", "H", "R"
                ISIS_cvtYMD = UCase$(Corundum.LeftB(strYMDWk, 1)) & cvtYMD(Corundum.MidB(strYMDWk, 2), pc_WAREKI)
            Case Else
                ISIS_cvtYMD = cvtYMD(strYMDWk, pc_SEIREKI)
        End Select

    End Function
    '----------------------------------------------
    ' コントロール固有関連処理
    ' 機能     : 日付書式変更
    ' 返り値   : True:成功
    ' 機能説明 : 日付書式の変更
    ' 備考     : 
    '----------------------------------------------
    Private Function cvtYMD(ByVal strYMD As String, ByVal cvtKey As Integer) As String
        ' Turns dots and hyphens into slashes, splits on slashes and rebuilds the parts. A numeric
        ' first part is padded to four digits for pc_SEIREKI or two for pc_WAREKI, later numeric
        ' parts get two digits behind a slash, and non-numeric parts are kept as typed. For
        ' example "2019.4.1" with pc_SEIREKI gives "2019/04/01".
        Dim intCount As Integer = 0
        Dim word As String
        Dim strWk As String
        Dim intWk As Long
        Dim sKey() As String

        '-   二重スラッシュ、二重ハイフンの処理
        strWk = Replace(Trim(strYMD), ".", "/")
        strWk = Replace(strWk, "-", "/")


        cvtYMD = ""
        '-   連番キーから日付を取り出す
        sKey = strWk.Split("/")

        For Each word In sKey

            word = Trim(word)
            ' An empty part adds nothing at position 0 and a bare slash later on, while the
            ' counter still advances: "2019//1" gives "2019//01" and "/4/1" gives "/04/01".
            If word = "" Then
                GoTo Cont_ymd
            End If

            If IsNumeric(word) = True Then
                intWk = CLng(word)
                If intCount = pc_WAREKI Then
                    If cvtKey = pc_SEIREKI Then
                        ' "0000" sets only a minimum width, so a longer year keeps all its digits.
                        cvtYMD = Format$(intWk, "0000")
                    Else
                        cvtYMD = Format$(intWk, "00")
                    End If
                Else
                    cvtYMD = cvtYMD & "/" & Format$(intWk, "00")
                End If
            Else
                If intCount = pc_WAREKI Then
                    cvtYMD = cvtYMD & word
                Else
                    cvtYMD = cvtYMD & "/" & word
                End If
            End If
            GoTo Cont_ymd2
Cont_ymd:
            If intCount <> pc_WAREKI Then cvtYMD = cvtYMD & "/"
Cont_ymd2:
            intCount += 1
        Next
    End Function
    '----------------------------------------------
    ' コントロール固有関連処理
    ' 機能     : 入力チェック処理
    ' 返り値   : True:成功
    ' 機能説明 : 
    ' 備考     : 
    '----------------------------------------------
    Private Function fncInpCheck(ByVal strText As String, _
                                ByVal Inptype As InputType, _
                                ByVal intLenth As Integer, _
                                ByRef refMsg As String) As Boolean

        ' Returns True with an empty refMsg when strText passes the rule for Inptype and fits in
        ' intLenth Shift-JIS bytes; otherwise it returns False with the message in refMsg. Empty
        ' text skips the format rules and goes straight to the length check, and "不詳" is accepted
        ' by the three date types before any length check.
        Dim sFlg As String
        Dim pcTO As Long
        Dim pcLenB As Long
        Dim pcMME As Date

        ' Runtime errors do not throw here; the year-month and date branches read Err.Number after
        ' MWCDate to turn a failed conversion into a format message.
        On Error Resume Next
        fncInpCheck = False
        refMsg = ""

        If strText & "" = "" Then
            GoTo Cont_inpCheck
        End If

        Select Case Inptype
            ' YM1 accepts any string MWIsDate takes after normalization, with no fixed length.
            Case InputType.YM1
                If strText = "不詳" Then
                    fncInpCheck = True
                    Exit Function
                End If

                strText = ISIS_cvtYMD(strText)

                If MWIsDate(strText) = False Then
                    refMsg = "日付で入力してください"
                    Exit Function
                End If
                ' Both sides are eight-digit yyyyMMdd strings, so string order matches date order.
                If Format$(MWCDate(strText), "yyyyMMdd") < "18680908" Then
                    refMsg = "入力した日付が古過ぎます"
                    Exit Function
                End If
            Case InputType.SEIREKI
                If strText = "不詳" Then
                    fncInpCheck = True
                    Exit Function
                End If

                strText = ISIS_cvtYMD(strText)

                ' SEIREKI is a year-month. For ASCII input a 7-unit result such as "2019/04" gives
                ' sFlg 5, and a 6-unit result that starts with an era letter, such as "H31/04",
                ' gives sFlg 4; sFlg is the length of the year and its slash.
                Select Case Corundum.LenB(strText)
                    Case 7
                        sFlg = 5
                    Case 6
                        '和暦補完
                        Select Case UCase$(Corundum.LeftB(strText, 1))
                            Case "M", "T", "S", "H", "R"
                                sFlg = 4
                            Case Else
                                refMsg = "年月の入力形式が適切ではありません"
                                Exit Function
                        End Select
                    Case Else
                        refMsg = "年月の入力形式が適切ではありません"
                        Exit Function
                End Select

                strText = Replace(strText, ".", "/")
                strText = Replace(strText, "-", "/")
                ' A month of 00 becomes 01, so "2019/00" becomes "2019/01"; "/01" is then added so
                ' that MWCDate parses a full date.
                If Corundum.RightB(strText, 2) = "00" Then strText = Left(strText, CInt(sFlg)) & "01"
                pcMME = MWCDate(strText & "/01")
                If Err.Number Then
                    '年月の入力形式が適切ではありません
                    refMsg = "年月の入力形式が適切ではありません"
                    Exit Function
                End If
                If Format$(pcMME, "yyyyMMdd") < "18680908" Then
                    '18680908入力した日付が古過ぎます
                    refMsg = "入力した日付が古過ぎます"
                    Exit Function
                End If
            Case InputType.WAREKI
                If strText = "不詳" Then
                    fncInpCheck = True
                    Exit Function
                End If

                strText = ISIS_cvtYMD(strText)

                ' WAREKI is a full date: 10 units such as "2019/04/01" give sFlg 5, and 9 units
                ' that start with an era letter, such as "H31/04/01", give sFlg 4.
                Select Case Corundum.LenB(strText)
                    Case 10
                        sFlg = 5
                    Case 9
                        Select Case UCase$(Corundum.LeftB(strText, 1))
                            Case "M", "T", "S", "H", "R"
                                sFlg = 4
                            Case Else
                                refMsg = "年月の入力形式が適切ではありません"
                                Exit Function
                        End Select
                    Case Else
                        refMsg = "年月の入力形式が適切ではありません"
                        Exit Function 
                End Select

                strText = Replace(strText, ".", "/")
                strText = Replace(strText, "-", "/")

                ' "2019/00/00" becomes "2019/01/01". Otherwise a day of 00 alone is replaced by
                ' keeping sFlg + 3 characters, so "H31/04/00" becomes "H31/04/01".
                If Corundum.RightB(strText, 5) = "00/00" Then strText = Corundum.LeftB(strText, CInt(sFlg)) & "01/01"
                If Corundum.RightB(strText, 2) = "00" Then strText = Left(strText, CInt(sFlg) + 3) & "01"
                pcMME = MWCDate(strText)
                If Err.Number Then
                    '年月の入力形式が適切ではありません
                    refMsg = "年月の入力形式が適切ではありません"
                    Exit Function
                End If
                If Format$(pcMME, "yyyyMMdd") < "18680908" Then
                    '18680908入力した日付が古過ぎます
                    refMsg = "入力した日付が古過ぎます"
                    Exit Function
                End If
            Case InputType.YMD1
                ' YMD1 needs a numeric string whose character count equals its byte count in the
                ' system default encoding, so characters that encode to more than one byte are
                ' rejected.
                If Not IsNumeric(strText) Then
                    '数値で入力してください
                    refMsg = "数値で入力してください"
                    Exit Function
                End If
                pcLenB = Len(strText)
                pcTO = System.Text.Encoding.Default.GetByteCount(strText)
                If pcLenB <> pcTO Then
                    '数値で入力してください
                    refMsg = "数値で入力してください"
                    Exit Function
                End If
        End Select
Cont_inpCheck:
        '桁数チェック
        If System.Text.Encoding.GetEncoding(932).GetByteCount(strText) > intLenth Then
            '指定された長さ%s以内で入力してください
            refMsg = intLenth & "バイト以内で入力してください"
            Exit Function
        End If

        fncInpCheck = True

    End Function

    ''' <summary>
    ''' Registers the control with no rule: it may be empty and has no length limit.
    ''' </summary>
    Public Function Add(ByVal MasterControl As Control) As Integer
        Dim oServant As New ShadowServant(MasterControl)
        oServant.AllowEmpty = True
        oServant.Length = Integer.MaxValue
        Return Add(oServant)
    End Function
    Public Function Add(ByVal MasterControl As Control, ByVal Length As Integer) As Integer
        ' Rules added with a length start with AllowEmpty False, so empty text is rejected; only
        ' Add(Control) allows it.
        Return Add(New ShadowServant(MasterControl, Length))
    End Function
    Public Function Add(ByVal MasterControl As Control, ByVal Length As Integer, ByVal InputType As InputType) As Integer
        Return Add(New ShadowServant(MasterControl, Length, InputType))
    End Function

    Public Function Add(ByVal MasterControl As Control, ByVal Length As Integer, ByVal InputType As InputType, ByVal CheckEvent As HyperCheckEventHandler)
        Return Add(New ShadowServant(MasterControl, Length, InputType, CheckEvent))
    End Function
    Public Function Add(ByVal MasterControl As Control, ByVal Length As Integer, ByVal InputType As InputType, ByVal CheckEvent As HyperCheckEventHandler, ByVal CheckedLeaveEvent As HyperCheckedLeaveEventHandler)
        Return Add(New ShadowServant(MasterControl, Length, InputType, CheckEvent, CheckedLeaveEvent))
    End Function

    '追加
    Public Function Add(ByVal Value As ShadowServant) As Integer
        ' Adding a rule for a control that is already registered attaches a second pair of
        ' handlers, so its key presses are checked twice, and name lookups keep returning the
        ' first rule.
        List.Add(Value)
        AddHandler Value.MasterControl.KeyDown, AddressOf ObjKeyEvent
        AddHandler Value.MasterControl.Enter, AddressOf ObjKeyEnter
    End Function
    Default Public Property Item(ByVal Index As Integer) As ShadowServant
        Get
            Return CType(List(Index), ShadowServant)
        End Get
        Set(ByVal Value As ShadowServant)
            List(Index) = Value
        End Set
    End Property

    Default Public ReadOnly Property Item(ByVal ItemName As String) As ShadowServant
        Get
            ' Linear search in list order: the first matching name wins, and Nothing is returned
            ' when none matches.
            For intI As Integer = 0 To List.Count - 1
                If Me.Item(intI).MasterControl.Name = ItemName Then
                    Return Me.Item(intI)
                End If
            Next
            Return Nothing
        End Get
    End Property
    Public Overridable Function ServantOf(ByVal MasterControl As Control) As ShadowServant

        ' Raises GotError with the control both as sender and in e.Control, then returns Nothing,
        ' so callers must handle a Nothing result.
        Dim e As New ShadowServantsGotErrorArgs
        Dim oServant As ShadowServant = Nothing
        e.Control = MasterControl
        RaiseEvent GotError(MasterControl, e)
        Return oServant
    End Function


    Public Shared Function MWCDate(ByVal obj As Object) As DateTime
        ''***********************************************************
        ''機能      : 和暦対応関数(CDate)
        ''名前      : MWCDate
        ''書式      : MWCDate(obj)
        ''戻り値    : DateTime
        ''機能説明  : CDate関数に和暦表記にも対応した処理を追加した関数
        ''備考      :  
        ''注意　　　:
        ''***********************************************************
        Dim sobj As String

        ' Nothing gives DateTime.MinValue. Text with an era marker is rewritten by
        ' fncGengouReplace before CDate, and any other input goes to CDate unchanged. CDate throws
        ' on text it cannot parse, and fncInpCheck absorbs that through On Error Resume Next.
        If obj Is Nothing Then
            MWCDate = System.DateTime.MinValue
            Exit Function
        End If

        sobj = obj.ToString()

        ''@和暦の判定@
        If sobj.Contains(pcGG01) Or sobj.Contains(pcGG02) Or sobj.Contains(pcGG03) Or sobj.Contains(pcGG04) Then

            ''文字列変換（和暦→西暦）@
            sobj = fncGengouReplace(sobj)

            MWCDate = CDate(sobj)
        Else

            ''@和暦以外@

            MWCDate = CDate(obj)
        End If

    End Function
    Public Function MWIsDate(ByVal obj As Object) As Boolean
        ''***********************************************************
        ''機能      : 和暦対応関数(IsDate)
        ''名前      : MWIsDate
        ''書式      : MWIsDate(obj)
        ''戻り値    : Boolean
        ''機能説明  : IsDate関数に和暦表記にも対応した処理を追加した関数
        ''備考      :  
        ''注意　　　:
        ''***********************************************************
        Dim sobj As String

        ' Uses the same marker test and rewrite as MWCDate but answers with IsDate, so unparseable
        ' text gives False instead of an exception.
        If obj Is Nothing Then
            MWIsDate = False
            Exit Function
        End If

        sobj = obj.ToString()

        ''@和暦の判定@
        If sobj.Contains(pcGG01) Or sobj.Contains(pcGG02) Or sobj.Contains(pcGG03) Or sobj.Contains(pcGG04) Then

            ''文字列変換（和暦→西暦）@
            sobj = fncGengouReplace(sobj)
            MWIsDate = IsDate(sobj)
        Else

            ''@和暦以外@

            MWIsDate = IsDate(obj)
        End If


    End Function
    Private Shared Function fncGengouReplace(ByVal vDate As String) As String
        ''***********************************************************
        ''機能      : 和暦表記（元号部分）を平成に転換
        ''名前      : fncGengouReplace
        ''書式      : fncGengouReplace(vDate As String) As String
        ''戻り値    : 転換後の文字列
        ''機能説明  : vDateより和暦表記（元号部分）を平成に転換した文字列を返す
        ''          : vDateが和暦表記でない場合は、そのままの文字列を返す
        ''備考      :  
        ''注意　　　:
        ''***********************************************************
        Dim strTmpDate As String
        Dim strDateNum As String
        Dim strDateHead As String
        Dim strTmpNum As String
        Dim intPos As Integer

        ' Full-width digits become ASCII. The text before the first digit run is the head and the
        ' run is the year, which gets 30 added while each era marker in the head is swapped for
        ' its Heisei form: "R1/05/01" becomes "H31/05/01".
        strTmpDate = vDate
        fncGengouReplace = vDate

        '@日付変換が行われているかどうかのチェック@
        If strTmpDate.Contains(pcGG01) Or strTmpDate.Contains(pcGG02) Or strTmpDate.Contains(pcGG03) Or strTmpDate.Contains(pcGG04) Then
            ''@全角→半角変換@
            strTmpDate = Replace(strTmpDate, "０", "0")
            strTmpDate = Replace(strTmpDate, "１", "1")
            strTmpDate = Replace(strTmpDate, "２", "2")
            strTmpDate = Replace(strTmpDate, "３", "3")
            strTmpDate = Replace(strTmpDate, "４", "4")
            strTmpDate = Replace(strTmpDate, "５", "5")
            strTmpDate = Replace(strTmpDate, "６", "6")
            strTmpDate = Replace(strTmpDate, "７", "7")
            strTmpDate = Replace(strTmpDate, "８", "8")
            strTmpDate = Replace(strTmpDate, "９", "9")

            strDateNum = ""             '年の数値
            strDateHead = ""            '日付の頭部分（元号）

            '3）元号と年の部分を取り出す
            Dim isNum As Boolean = False
            ' The scan stops at the first non-digit after a digit, and everything before the first
            ' digit, spaces included, forms the head.
            Dim posLen As Integer = Len(strTmpDate)
            For intPos = 0 To posLen - 1
                strTmpNum = strTmpDate.Substring(intPos, 1)
                If IsNumeric(strTmpNum) Then
                    isNum = True
                    strDateNum &= strTmpNum
                Else
                    If isNum = True Then
                        Exit For
                    End If
                    strDateHead &= strTmpNum
                End If
            Next

            '4）年に30を加え、元号を平成に置換する
            '5）戻り値にセットする
            Dim intDateNum As Integer = CInt("0" & strDateNum)
            intDateNum += 30
            If intDateNum > 999 Or intDateNum < 1 Then intDateNum = 1

            Dim strDateHeadAfter As String = strDateHead
            strDateHeadAfter = Replace(strDateHeadAfter, "R", "H")
            ' "令和" is replaced before "令" so that its first character is not turned into "平" on
            ' its own.
            strDateHeadAfter = Replace(strDateHeadAfter, pcGG02, "平成")
            strDateHeadAfter = Replace(strDateHeadAfter, pcGG03, "平")
            strDateHeadAfter = Replace(strDateHeadAfter, pcGG04, "h")
            ' The head is rewritten only when both a head and a year were found, and Replace swaps
            ' every occurrence of head plus year in the text.
            If Not strDateHead = "" And Not strDateNum = "" Then fncGengouReplace = Replace(strTmpDate, strDateHead & strDateNum, strDateHeadAfter & intDateNum)
        End If

    End Function
End Class

''' <summary>
''' Carries the control whose check was cancelled, or the one passed to ServantOf, to GotError
''' handlers.
''' </summary>
Public Class ShadowServantsGotErrorArgs
    Inherits EventArgs

    Public Control As Control

End Class
