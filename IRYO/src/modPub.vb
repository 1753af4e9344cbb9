Option Explicit On

''' <summary>
''' プログラム共通の変数と関数
''' </summary>
Module modPub

#Region "ライセンス"
    Public g_strMACadr As String        '本機のMACアドレス
    Public g_strMACadrList As String    '本機のMACアドレスの一覧（/区切り）
    Public g_tblNM_SYSLF As String      'ライセンス情報のテーブル名
    Public g_LNO As String              'ライセンス番号
    Public g_IRNO As Integer            '本機のID
    Public g_LKBN As Integer            'ライセンス区分
    Public g_LCNdate As Date            '試用開始日
    Public g_COUNT As Integer
#End Region

#Region "画面間の受け渡し"
    Public g_init_Byomei As String
    Public g_init_Syoho As String
    Public g_init_K1 As String
    Public g_svKanid As String
    Public g_Mst As Integer             '定型文マスタの番号（1:病名 ～ 8:治療経過）
    Public g_Text As String             '定型文マスタへ渡す文、選ばれた文
#End Region

    ''' <summary>
    ''' 元号の開始日（明治、大正、昭和、平成、令和）
    ''' </summary>
    Private ReadOnly EraStart() As Date = {#9/8/1868#, #7/30/1912#, #12/25/1926#, #1/8/1989#, #5/1/2019#}

    ''' <summary>
    ''' 日付の元号の番号を返します。1:明治 2:大正 3:昭和 4:平成 5:令和、明治より前は0。
    ''' </summary>
    Public Function MWGetEra(ByVal dt As Date) As Integer
        ' Walks the start dates from newest to oldest and returns the first one at or before dt;
        ' e.g. 1989-01-07 is before both 令和 and 平成 (which starts 1989-01-08), so it gives 3 for
        ' 昭和.
        For i As Integer = EraStart.Length - 1 To 0 Step -1
            If dt >= EraStart(i) Then Return i + 1
        Next
        ' Dates before 1868-09-08 give 0.
        Return 0
    End Function

    ''' <summary>
    ''' DateTime.ToString の和暦対応版です。"yy" は元号の中の年（令和も）になります。
    ''' </summary>
    Public Function MWDateTimeToString(ByVal dt As Date, ByVal format As String, ByVal provider As IFormatProvider) As String
        Dim era As Integer = MWGetEra(dt)
        ' The era year is counted from the era's first calendar year, so 1989-01-07 gives 1989 -
        ' 1926 + 1 = 64 and 2019-05-01 gives 1, written "01". The digits go into the format as
        ' literal text, replacing each "yy". Era 0 leaves the format unchanged, so those dates
        ' print the Gregorian year.
        If era > 0 Then format = format.Replace("yy", (dt.Year - EraStart(era - 1).Year + 1).ToString("00"))
        Return dt.ToString(format, provider)
    End Function

    ''' <summary>
    ''' INIファイルに値を書き込みます。成功すれば0以外を返します。
    ''' </summary>
    Public Function g_fnc_INIWRITE(ByVal FileName As String, ByVal Section As String, ByVal Key As String, ByVal Value As String) As Integer
        ' The arguments reach CIni.WritePrivateProfileString in the order section, key, value,
        ' file name, not in this function's own order.
        Return DorvaVex.CIni.WritePrivateProfileString(Section, Key, Value, FileName)
    End Function

End Module
