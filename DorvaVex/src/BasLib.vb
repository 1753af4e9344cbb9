''' <summary>
''' Declares option enums: input kinds for entry fields, a date layout, a database product and a
''' length unit. InputType has nine core values, 0 to 8, and every other member is an alias equal to
''' one of them, so screen-specific names compare equal to their core value.
''' </summary>
Public Enum InputType As Integer
    All = 0                         '不制限
    Digit = 1                       '整数のみ(符号付き)
    Currency = 2                    '通貨表現
    AlphabetDigit = 3               '半角英数数
    DateDay = 4                     '日付
    YearMonth = 5                   '年月
    Number = 6                      '数値
    FreeDateDay = 7
    FreeYearManth = 8
    '別名（画面ごとの呼び名）
    YM1 = DateDay
    SEIREKI = FreeYearManth
    WAREKI = FreeDateDay
    YMD1 = Number
    [Default] = All
    Text = All
    None = All
    Var = All
    User = All
    NoConvert = All
    EUCData = All
    KatakanaHalf = All
    全角 = All
    半角英数字 = AlphabetDigit
    Int = Number
    Numeric = Number
    HalfNumeric = Number
    NumData = Number
    SeirekiYMD = DateDay
    P_Date = DateDay
    FromToMonth = FreeYearManth
End Enum
'日付型分け　yyyy-MM-dd　
Public Enum DateFormatType As Integer
    YYYY_MM_DD = 0                    '0：yyyy-MM-dd
End Enum
Public Enum DatabaseProduct As Integer
    SQLServer = 0
    Access = 1
    Oracle = 2
    MySQL = 3
    ''' <summary>
    ''' ms_JET is an alias with the same value as Access.
    ''' </summary>
    ms_JET = Access
End Enum
Public Enum LengthType
    Strings = 0
    Bytes = 1
End Enum
