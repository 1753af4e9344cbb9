' Holds date-format and screen-mode constants and ThisSystem, the shared startup, connection,
' logging and date routines. start must run first: it points Ini at the program's INI file and
' PrinterIni at a per-computer file, selects the database product and opens the shared connection
' cn, while Connect builds connections from Ini for other callers. ErrorCenter logs through
' WriteErrorLog and then ends the process. The remaining helpers handle free dates, eight-digit
' yyyymmdd strings whose month or day may be 00 for unknown, turning them into display text,
' checked dates, day counts and era names from WAREKIH_T.
Imports System.Globalization.CultureInfo
Imports System.IO.Path
Imports System.Runtime.InteropServices
Imports System.Data.OleDb
Imports DorvaVex

#Region "Enum"
''' <summary>
''' 日付フォーマットの定数
''' </summary>
''' <remarks></remarks>
Public Enum DateFormat
    ''' <summary>
    ''' 和暦元号のみ
    ''' </summary>
    ''' <remarks></remarks>
    WarekiOnry

    ''' <summary>
    ''' 和暦年のみ
    ''' </summary>
    ''' <remarks></remarks>
    WarekiYYOnry

    ''' <summary>
    ''' 和暦元号と年
    ''' </summary>
    ''' <remarks></remarks>
    WarekiYY

    ''' <summary>
    ''' 和暦年月日
    ''' </summary>
    ''' <remarks></remarks>
    WarekiYMD

    ''' <summary>
    ''' Alias that shares WarekiYMD's value, so both names compare equal.
    ''' </summary>
    YMD_S = WarekiYMD

End Enum

Public Enum OperationMode
    ''' <summary>
    ''' 未定義
    ''' </summary>
    ''' <remarks></remarks>
    ModeNothing

    ''' <summary>
    ''' 新規追加
    ''' </summary>
    ''' <remarks></remarks>
    Add

    ''' <summary>
    ''' 修正
    ''' </summary>
    ''' <remarks></remarks>
    Edit

    ''' <summary>
    ''' 削除
    ''' </summary>
    ''' <remarks></remarks>
    Del

    ''' <summary>
    ''' コピー追加
    ''' </summary>
    ''' <remarks></remarks>
    CopyAdd

    ''' <summary>
    ''' 印刷モード
    ''' </summary>
    ''' <remarks></remarks>
    Print

    ''' <summary>
    ''' Implicit values continue after Print = 5, counting from ModeNothing = 0: Show is 6, Sample
    ''' 7, LookUp 8 and AddCancel 9.
    ''' </summary>
    Show

    Sample
    LookUp
    AddCancel

    '別名（画面ごとの呼び名）
    Modify = Edit
    ''' <summary>
    ''' The names below add no new values; each equals an earlier member, e.g. Delete = Del = 3. A
    ''' Select Case on either name matches both, and ToString on such a value may return any of its
    ''' names.
    ''' </summary>
    Delete = Del
    Browse = CopyAdd
    [New] = Add
    Copy = CopyAdd
    PRN = Print
    Insert = Add
    Update = Edit
    Normal = ModeNothing
    新規 = Add
    訂正 = Edit
    削除 = Del
    初期 = ModeNothing
    印刷 = Print
    Modefy = Edit
    NON_SELECT = ModeNothing
    ModeSelect = ModeNothing
    NewRegist = Add
    SearchRegist = Show
    ModelRegist = CopyAdd
    Disp = Edit

End Enum
#End Region

Public Class ThisSystem

    Private Declare Auto Function TerminateProcess Lib "kernel32" (ByVal hProcess As IntPtr, ByVal uExitCode As UInt32) As Int32
    Private Declare Auto Sub ExitProcess Lib "kernel32" (ByVal uExitCode As UInt32)

#Region "定数"
    ''' <summary>
    ''' INIファイル名
    ''' </summary>
    ''' <remarks></remarks>
    Private Const iniName As String = "\IsJouhou.ini"

    ''' <summary>
    ''' PrinterINIファイル名(デフォルト を パラメーター　に置き換える)
    ''' </summary>
    ''' <remarks></remarks>
    Private Const PrinteriniName As String = "Printer.ini"


    ''' <summary>
    ''' データベースのパスワード
    ''' </summary>
    ''' <remarks></remarks>
    Public Const dbPWD As String = "<DB_PASSWORD>"
#End Region

#Region "Member"
    ''' <summary>
    ''' Opened once by start; fncSetYMD does not use it but gets its own connection from Connect.
    ''' </summary>
    Public Shared cn As OleDb.OleDbConnection
#End Region

#Region "Properties"
    Public Shared Ini As New CIni
    Public Shared PrinterIni As New CIni
#End Region

#Region "Method"
    ''' <summary>
    ''' システムの起点を作成する
    ''' </summary>
    Public Shared Sub start()
        ' Ini must have its path before Connect is called below, since Connect reads its settings
        ' from Ini.
        Ini.FileName = System.Windows.Forms.Application.StartupPath & iniName
        PrinterIni.FileName = System.Windows.Forms.Application.StartupPath & "\" & System.Windows.Forms.SystemInformation.ComputerName & "_" & PrinteriniName
        DataBase.ThisDataBase = DorvaVex.DatabaseProduct.ms_JET    'データベースファイルはＭＤＢです

        cn = CType(ThisSystem.Connect(), OleDb.OleDbConnection)

        ' State 1 is ConnectionState.Open; closing first keeps the Open call below from failing on
        ' an already open connection.
        If cn.State = 1 Then cn.Close()
        cn.Open()

    End Sub

    ''' <summary>
    ''' コネクションを作成します
    ''' </summary>
    ''' <returns></returns>
    Public Shared Function Connect() As System.Data.IDbConnection
        Return DataBase.Connect(Ini, dbPWD)
    End Function

    ''' <summary>
    ''' テーブルスペース名を返します。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function TableSpaceName() As String
        ' Comparing a String with Nothing is also true for an empty string, so an unset or empty
        ' path gets the default, which lets this work before start.
        If ThisSystem.Ini.FileName = CType(Nothing, String) Then
            ThisSystem.Ini.FileName = System.Windows.Forms.Application.StartupPath & iniName
        End If
        Return DataBase.TableSpace(ThisSystem.Ini)
    End Function

    ''' <summary>
    ''' 想定外のエラー処理はここからコールされます。
    ''' </summary>
    ''' <param name="Ex"></param>
    Public Shared Sub ErrorCenter(ByVal Ex As Exception)
        ' Anything that goes wrong while logging is swallowed, and KillProcess runs after the Try,
        ' so every call ends the process with exit code 1. A Nothing exception logs a fixed text;
        ' otherwise the exception message is appended.
        Try
            Dim Description As String
            If IsNothing(Ex) Then
                Description = "想定外のエラーが発生したためシステムを強制終了します。エラーの内容は１行上のログを参照してください。"
            Else
                Description = "想定外のエラーが発生しました。エラーは１行上のログと重複している可能性がありますが、次の通りです。："
                Description = Description & Ex.Message
            End If
            WriteErrorLog(Description)
        Catch ex1 As Exception

        End Try
        KillProcess()
    End Sub

    ''' <summary>
    '''  終了する
    ''' </summary>
    Private Shared Sub KillProcess()
        ' The Integer 1 is converted to the string "1" and parsed back, giving exit code 1.
        ExitProcess(UInt32.Parse(1))
    End Sub

    ''' <summary>
    ''' エラーログをログ書き込みます
    ''' </summary>
    ''' <param name="Description"></param>
    ''' <remarks></remarks>
    Public Shared Sub WriteErrorLog(ByVal Description As String)
        WriteErrorLog(Description, "")
    End Sub

    ''' <summary>
    ''' エラーログをログ書き込みます
    ''' </summary>
    ''' <param name="Description"></param>
    ''' <param name="FileName">出力するファイル名を指定します。絶対パスで指定してください。空を指定すればiniファイルの値を参照して決定します。</param>
    ''' <remarks></remarks>
    Public Shared Sub WriteErrorLog(ByVal Description As String, ByVal FileName As String)
        ' An empty FileName takes the path from the ErrorLogFileName key of the SYSTEM section,
        ' where %APP% stands for the program folder, e.g. %APP%\err.log becomes
        ' StartupPath\err.log.
        Try
            Dim sData As String
            Dim strFileName As String
            If Len(FileName) = 0 Then
                strFileName = Ini.Read("SYSTEM", "ErrorLogFileName")
                If InStr(strFileName, "%APP%") <> 0 Then
                    strFileName = Replace(strFileName, "%APP%", System.Windows.Forms.Application.StartupPath)
                End If
            Else
                strFileName = FileName
            End If

            Dim file As System.IO.StreamWriter

            ' Once the log exceeds 2097152 bytes (2 MiB), any older _OLD copy is deleted and the
            ' log is copied to _OLD and removed. At most one backup remains, and this entry starts
            ' a new file.
            If System.IO.File.Exists(strFileName) = True Then
                If FileLen(strFileName) > 2097152 Then
                    If Len(Dir(strFileName & "_OLD")) > 0 Then
                        Kill(strFileName & "_OLD")
                    End If
                    FileCopy(strFileName, strFileName & "_OLD")
                    Kill(strFileName)
                End If
            End If

            ' Entry layout: timestamp, user name, description, then six callers as Type.Method,
            ' nearest first. Frame 1 is the method that called this overload, so a call through
            ' the one-argument overload shows that overload there.
            sData = Now.ToString("yyyy/MM/dd HH:mm:ss, ")
            sData &= Environment.UserName & ", "
            sData &= Description & ", "

            sData &= (New System.Diagnostics.StackFrame(1)).GetMethod.DeclaringType.FullName & "."
            sData &= (New System.Diagnostics.StackFrame(1)).GetMethod.Name & ", "
            sData &= (New System.Diagnostics.StackFrame(2)).GetMethod.DeclaringType.FullName & "."
            sData &= (New System.Diagnostics.StackFrame(2)).GetMethod.Name & ", "
            sData &= (New System.Diagnostics.StackFrame(3)).GetMethod.DeclaringType.FullName & "."
            sData &= (New System.Diagnostics.StackFrame(3)).GetMethod.Name & ", "
            sData &= (New System.Diagnostics.StackFrame(4)).GetMethod.DeclaringType.FullName & "."
            sData &= (New System.Diagnostics.StackFrame(4)).GetMethod.Name & ", "
            sData &= (New System.Diagnostics.StackFrame(5)).GetMethod.DeclaringType.FullName & "."
            sData &= (New System.Diagnostics.StackFrame(5)).GetMethod.Name & ", "
            sData &= (New System.Diagnostics.StackFrame(6)).GetMethod.DeclaringType.FullName & "."
            sData &= (New System.Diagnostics.StackFrame(6)).GetMethod.Name & ", "


            ' Line breaks inside the entry become <BR>, the reverse of Message.SetMessage, so each
            ' entry stays on one log line.
            sData = sData.Replace(vbCrLf, "<BR>")
            sData = sData & vbCrLf
            file = New System.IO.StreamWriter(strFileName, True)
            file.Write(sData)
            file.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' 指定したバイト数で強制改行します
    ''' </summary>
    ''' <param name="strData">変換対象文字列</param>
    ''' <param name="intBytes">半角の2倍で変換します。</param>
    ''' <returns>改行したい位置に"\r\n"を追加返します。</returns>
    Public Shared Function InsertCrLf(ByVal strData As String, ByVal intBytes As Integer) As String
        ' Adds each character's LenB width to a running count. It appends CRLF right after the
        ' character that brings the count to intBytes or more, then restarts at 0; a CR in the
        ' input also restarts it. With each character counting 1 and intBytes 4, ABCDE becomes
        ' ABCD, CRLF, E.
        Dim n As Integer
        Dim i As Integer
        Dim data As String = ""
        Dim char1 As String

        For n = 1 To Len(strData)
            char1 = CStr(Mid(strData, n, 1))
            data &= char1
            i = i + Corundum.LenB(char1)
            If i >= intBytes Then
                data &= vbCrLf
                i = 0
            End If
            If Asc(char1) = 13 Then
                i = 0
            End If
        Next
        Return data
    End Function

    ''' <summary>
    ''' 自由日付18990101～などを「年 月 日」といった文字列形式で返します
    ''' </summary>
    ''' <param name="Value"></param>
    ''' <returns>文字列</returns>
    ''' <remarks></remarks>
    Public Shared Function GetFreeDateDayListSt(ByVal Value As String) As String
        ' Slashes are dropped and the digits split as yyyy, mm and dd; all zeros give an empty
        ' template. A zero month or day prints blank and is replaced by 1 only to build a date for
        ' the era name. For example, 2019/05/00 takes the era year from 2019-05-01, then prints "
        ' 5月" and a blank day.
        Dim d As Date
        Dim m As Integer
        Dim d2 As Integer
        Dim y As Integer

        Dim s As String = Replace(Value, "/", "")
        If CDec(s) = 0 Then
            Return "　　　年 　月 　日"
        End If
        y = Left(s, 4)
        m = Mid(s, 5, 2)
        d2 = CType(Right(s, 2), Integer)
        If m = 0 And d2 = 0 Then
            d = DateSerial(y, 1, 1)
            Return Master.GetWareki(d, DateFormat.WarekiYY) & " 　月 　日"
        ElseIf m = 0 Then
            d = DateSerial(y, 1, d2)
            Return Master.GetWareki(d, DateFormat.WarekiYY) & " 　月 " & CType(d2.ToString, String).PadLeft(2) & "日"
        ElseIf d2 = 0 Then
            d = DateSerial(y, m, 1)
            Return Master.GetWareki(d, DateFormat.WarekiYY) & " " & CType(m.ToString, String).PadLeft(2) & "月 　日"
        Else
            d = DateSerial(y, m, d2)
            Return Master.GetWareki(d, DateFormat.WarekiYY) & " " & CType(m.ToString, String).PadLeft(2) & "月 " & CType(d2.ToString, String).PadLeft(2) & "日"
        End If
    End Function

    ''' <summary>
    ''' 自由日付180001～などを「年 月」といった文字列形式で返します
    ''' </summary>
    ''' <param name="Value"></param>
    ''' <returns>文字列</returns>
    ''' <remarks></remarks>
    Public Shared Function GetFreeYearMonthListSt(ByVal Value As String) As String
        ' Works like GetFreeDateDayListSt for yyyymm values; a zero month uses January for the era
        ' and prints a blank month.
        Dim d As Date
        Dim m As Integer
        Dim y As Integer

        Dim s As String = Replace(Value, "/", "")
        If CDec(s) = 0 Then
            Return "　　　年 　月"
        End If
        y = CType(Left(s, 4), Integer)
        m = CType(Mid(s, 5, 2), Integer)
        If m = 0 Then
            d = DateSerial(y, 1, 1)
            Return Master.GetWareki(d, DateFormat.WarekiYY) & " 　月"
        Else
            d = DateSerial(y, m, 1)
            Return Master.GetWareki(d, DateFormat.WarekiYY) & " " & CType(m.ToString, String).PadLeft(2) & "月"
        End If
    End Function

    ''' <summary>
    ''' 自由日付18990101～などを日付型に変換し「"yyyy/mm/dd"」といった文字列形式で返します
    ''' </summary>
    ''' <param name="FreeDate">変換対象文字列</param>
    ''' <returns>日付型に変換可能な"yyyy/mm/dd"文字列</returns>
    ''' <remarks></remarks>
    Protected Shared Function GetFreeDateCheckDate(ByVal FreeDate As String) As String
        Return GetFreeDateCheckDate(FreeDate, True)
    End Function

    ''' <summary>
    ''' 自由日付18990101～などを日付型に変換し「"yyyy/mm/dd"」といった文字列形式で返します
    ''' </summary>
    ''' <param name="FreeDate">変換対象文字列</param>
    ''' <param name="ZeroToOne">老人医療の資格情報は１月１日取得ではなく２月１日取得のため０をOKとする特殊オプション</param>
    ''' <returns>日付型に変換可能な"yyyy/mm/dd"文字列</returns>
    ''' <remarks>日付として認識できない場合、スプラッシュを含まない空文字を返します。</remarks>
    Protected Shared Function GetFreeDateCheckDate(ByVal FreeDate As String, ByVal ZeroToOne As Boolean) As String
        ' Returns "yyyy/MM/dd" only when the digits form a real date, otherwise an empty string;
        ' empty, non-digit and all-zero input return early. ZeroToOne turns a zero month or day
        ' into 1. With it, 20200200 gives 2020/02/01; without it, the result is empty, and
        ' 20230230 is empty either way.
        Dim d As Integer
        Dim m As Integer
        Dim y As Integer
        Dim s As String = Replace(FreeDate, "/", "")
        If Len(s) = 0 Then
            Return ""
        End If
        If Not Corundum.IsDigit(s) Then
            Return ""
        End If
        If CDec(s) = 0 Then
            Return ""
        End If
        y = CType(Left(s, 4), Integer)
        m = CType(Mid(s, 5, 2), Integer)
        d = CType(Right(s, 2), Integer)
        If ZeroToOne = True Then
            If m = 0 Then
                m = 1
            End If
            If d = 0 Then
                d = 1
            End If
        End If
        Dim adate As String = y.ToString("0000") & "/" & m.ToString("00") & "/" & d.ToString("00")
        If IsDate(adate) = True Then
            Return adate
        End If
        Return ""
    End Function

    ''' <summary>
    ''' 自由日付を2つ取り、日付差を求めます
    ''' </summary>
    ''' <param name="FreeDateFrom">開始自由日付型日付</param>
    ''' <param name="FreeDateTo">終了自由日付型日付</param>
    ''' <returns>日付の差分</returns>
    ''' <remarks></remarks>
    Public Shared Function GetDateDiff(ByVal FreeDateFrom As String, ByVal FreeDateTo As String) As Int64
        ' Both dates are checked without ZeroToOne, so a 00 month or day makes the result 0. The
        ' +1 counts both ends: 20240101 to 20240131 gives 30 + 1 = 31, the same day gives 1, and a
        ' reversed pair gives -30 + 1 = -29.
        Dim asDate1 As String = GetFreeDateCheckDate(FreeDateFrom, False)
        Dim asDate2 As String = GetFreeDateCheckDate(FreeDateTo, False)

        If Len(asDate1) = 0 Or Len(asDate2) = 0 Then
            Return 0
        End If
        'DateDiffは日付を減算した場合、１日別となる為　終了日から開始日を減算し１日の誤差を修正している
        Return DateDiff("d", asDate1, asDate2, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) + 1
    End Function

    ''' <summary>
    ''' 西暦年月日と和暦年月日を返す
    ''' </summary>
    ''' <param name="strYMD"></param>
    ''' <param name="strWAREKI"></param>
    ''' <param name="strYY"></param>
    ''' <param name="strMM"></param>
    ''' <param name="strDD"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function fncSetYMD(ByVal strYMD As String, _
    ByRef strWAREKI As String, _
    ByRef strYY As String, _
    ByRef strMM As String, _
    ByRef strDD As String) As String

        Dim strSeireki As String
        Dim strYMD_NEXT As String
        Dim adoRcs As OleDbDataReader
        Dim strSQL As String

        Dim YY As Integer
        Dim MM As Integer
        Dim DD As Integer

        '初期化
        strWAREKI = ""
        strYY = ""
        strMM = ""
        strDD = ""

        ' For strings, Case Is = Nothing also matches an empty string. Such input, "0", non-digits
        ' and all zeros return an empty string with every output left blank.
        Select Case strYMD
            Case Is = Nothing
                Return ""
            Case Is = "0"
                Return ""
            Case Else
                If Corundum.IsDigit(strYMD) = False Then
                    Return ""
                End If
                If CDec(strYMD) = 0 Then
                    Return ""
                End If

                YY = CType(Left(strYMD, 4), Integer)
                MM = CType(Mid(strYMD, 5, 2), Integer)
                DD = CType(Right(strYMD, 2), Integer)

                ' A zero month or day leaves its output blank but becomes 1 in the returned
                ' yyyymmdd. Non-zero values are stored without a leading zero, e.g. month 5 gives
                ' "5".
                If MM = 0 Then
                    strMM = ""
                    MM = 1
                Else
                    strMM = MM
                End If

                If DD = 0 Then
                    strDD = ""
                    DD = 1
                Else
                    strDD = DD
                End If

                strSeireki = YY.ToString("0000") & MM.ToString("00") & DD.ToString("00")

                ' Finds the latest era whose start date SEIREKI is on or before the date, by
                ' sorting in descending order and reading the first row.
                strSQL = "SELECT "
                strSQL = strSQL & " WAREKIMEI, SEIREKI"
                strSQL = strSQL & " FROM WAREKIH_T "
                strSQL = strSQL & " WHERE SEIREKI <= " & Replace(strSeireki, "/", "")
                strSQL = strSQL & " ORDER BY SEIREKI DESC"

                Dim con As System.Data.IDbConnection = Connect()
                adoRcs = CType(DataBase.ExecuteReader(strSQL, con), OleDbDataReader)
                If adoRcs.Read = False Then
                    adoRcs.Close()
                Else
                    strWAREKI = adoRcs.Item("WAREKIMEI")
                    strYMD_NEXT = adoRcs.Item("SEIREKI")

                    ' Era year = date year - (start year - 1): an era starting 19890108 and a date
                    ' in 1995 give |1989 - 1 - 1995| = 7. With no matching row, strWAREKI and
                    ' strYY stay blank, but the normalized date is still returned.
                    strYY = Math.Abs(CType(Mid(strYMD_NEXT, 1, 4), Integer) - 1 - CType(Mid(strSeireki, 1, 4), Integer))
                    adoRcs.Close()
                End If
                con.Close()
        End Select

        Return strSeireki
    End Function
#End Region

End Class
