Namespace IMEComp

    ''' <summary>
    ''' 変換されたフリガナ
    ''' </summary>
    Public Class ConvertedEventArgs
        Inherits EventArgs

        Public ReadOnly FuriganaString As String

        Public Sub New(ByVal FuriganaString As String)
            Me.FuriganaString = FuriganaString
        End Sub
    End Class

    ''' <summary>
    ''' テキストボックスに入力された文字からフリガナを取り出します。
    ''' Without a Windows IME, the reading of what is typed is the kana itself: each piece of kana
    ''' typed at the end of the box is raised in Converted as half-width katakana.
    ''' </summary>
    Public Class Furigana

        Private WithEvents Target As TextBox
        Private BeforeText As String

        Public Event Converted(ByVal sender As Object, ByVal e As ConvertedEventArgs)

        Public Sub New(ByVal Target As TextBox)
            Me.Target = Target
            BeforeText = Target.Text
        End Sub

        Private Sub Target_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Target.TextChanged
            Dim Added As String = ""
            If Target.Text.StartsWith(BeforeText) Then Added = Target.Text.Substring(BeforeText.Length)
            BeforeText = Target.Text

            Dim Kana As String = ""
            For Each c As Char In Added
                If (c >= "ぁ"c AndAlso c <= "ゖ"c) OrElse (c >= "ァ"c AndAlso c <= "ヺ"c) OrElse c = "ー"c Then Kana &= c
            Next
            If Kana <> "" Then
                RaiseEvent Converted(Target, New ConvertedEventArgs(StrConv(Kana, VbStrConv.Katakana Or VbStrConv.Narrow, 1041)))
            End If
        End Sub

    End Class

End Namespace
