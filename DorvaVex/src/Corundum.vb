''' <summary>
''' Shared helpers for DBNull handling, numeric checks, combo box items and byte-based string
''' slicing. LenB, LeftB, MidB and RightB measure and cut strings in Shift_JIS bytes, where ASCII
''' takes one byte and Japanese full-width characters take two. LeftB and the three-argument MidB
''' both end in the two-argument MidB, which encodes the string, slices the bytes and decodes them
''' again. Positions are 1-based byte offsets.
''' </summary>
Public Module Corundum


    Public Function Nz(ByVal Value As Object, Optional ByVal V As String = "") As String

        ' Only DBNull maps to V; any other value, Nothing included, goes through CStr.
        If IsDBNull(Value) = False Then
            Return CStr(Value)
        Else
            Return V
        End If

    End Function

    Public Function ChopIf(ByVal str As String, ByVal Target As String) As String

    End Function

    Public Function IsDigit(ByVal Value As String) As Boolean

        ' Returns IsNumeric's verdict, so text such as "1.5" also counts. The False case relies on
        ' the function's default return value.
        If Microsoft.VisualBasic.IsNumeric(Value) = True Then
            IsDigit = True
        Else

        End If

    End Function

    Public Function IsWide(ByVal Value As String) As Boolean

    End Function

    Public Function LoadComboBox(ByVal Ctrl As System.Windows.Forms.ComboBox, _
                          ByVal DspFld As String, ByVal SetFld As String, ByVal tbl As System.Data.DataTable, _
                          ByRef BLN As Boolean)

        Dim caption As String = tbl.Columns(DspFld).Caption

    End Function

    Public Function GetItemData(ByVal Ctrl As System.Windows.Forms.ComboBox, ByRef selectIndex As Integer) As String

        Dim ret As String

        ' Returns the display text of the item at selectIndex, not a bound value. An index outside
        ' Items throws ArgumentOutOfRangeException.
        ret = Ctrl.Items(selectIndex).ToString
        Return ret
    End Function


    ''' <summary>
    ''' 指定した文字列のバイト数を求める
    ''' </summary>
    ''' <param name="stTarget">バイト数を調べる文字列</param> 
    Public Function LenB(ByVal stTarget As String) As Integer

        Dim br As Integer

        ' Example: "aあ" counts 3, one byte for a and two for あ.
        br = System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(stTarget)

        Return br

    End Function


    ''' <summary>
    ''' 文字列をバイト数分で左から検索して返します。
    ''' </summary>
    ''' <param name="stTarget">切り取り元の文字列</param>
    ''' <param name="iByteSize">検索する文字数</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function LeftB(ByVal stTarget As String, ByVal iByteSize As Integer) As String

        ' A byte count beyond the string's end returns the whole string, through the
        ' three-argument MidB's else branch.
        Return MidB(stTarget, 1, iByteSize)

    End Function


    ''' <summary>
    ''' 文字列をバイト数分で指定位置から検索して返します。
    ''' </summary>
    ''' <param name="stTarget">切り取り元の文字列</param>
    ''' <param name="iStart">開始位置</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function MidB(ByVal stTarget As String, ByVal iStart As Integer) As String

        Dim ae As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
        Dim msb As Byte()

        msb = ae.GetBytes(stTarget)

        ' Example: "aあb" is 4 bytes, so iStart 2 takes bytes 2 to 4 and gives "あb". iStart must
        ' lie between 1 and the byte length plus 1.
        Return ae.GetString(msb, iStart - 1, msb.Length - iStart + 1)


    End Function

    ''' <summary>
    ''' 文字列をバイト数分で指定位置から検索して返します。
    ''' </summary>
    ''' <param name="stTarget">切り取り元の文字列</param>
    ''' <param name="iStart">開始位置</param>
    ''' <param name="iByteSize">検索する文字数</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function MidB(ByVal stTarget As String, ByVal iStart As Integer, ByVal iByteSize As Integer) As String

        Dim ae As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
        Dim msb As Byte()

        msb = ae.GetBytes(stTarget)

        ' If the rest of the string from iStart fits in iByteSize bytes, that rest is returned.
        If LenB(stTarget) - iStart + 1 > iByteSize Then
            ' Example: "abcde" with iStart 2 and iByteSize 3 has 4 bytes left, which is more than
            ' 3, so bytes 2 to 4 give "bcd".
            Return ae.GetString(msb, iStart - 1, iByteSize)
        Else
            Return MidB(stTarget, iStart)
        End If


    End Function

    ''' <summary>
    ''' 文字列をバイト数分で右から検索して返します。
    ''' </summary>
    ''' <param name="stTarget">切り取り元の文字列</param>
    ''' <param name="iByteSize">検索する文字数</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function RightB(ByVal stTarget As String, ByVal iByteSize As Integer) As String
        Dim ae As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
        Dim msb As Byte()
        msb = ae.GetBytes(stTarget)
        ' Takes the last iByteSize bytes. iByteSize must not exceed the byte length, or the start
        ' index goes negative and GetString throws.
        Return ae.GetString(msb, msb.Length - iByteSize, iByteSize)
    End Function


    ''' <summary>
    ''' Windows Tempフォルダを返す
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>Windowsの一時フォルダパスを返す</remarks>
    Public Function WinTempFilePath() As String
        'テンポラリディレクトリ取得
        Return IO.Path.GetTempPath

    End Function
End Module
