' Builds user messages from codes stored in the MESSAGE_T table, shows them as message boxes or
' Yes/No prompts, and logs each shown message through Mw.ThisSystem.WriteErrorLog. A code passes
' through SetMessage, which fetches the template and its category with GetErrorMessage, fills %n%
' placeholders and turns <BR> tags into line breaks; the result goes into the inherited shared
' Message. GetErrorMessage also sets the shared Kbn, which Show(Code, ...) reads right after to
' pick the icon, so that order must stay. Focus returns input focus to the inherited shared
' Control.
Imports VB = Microsoft.VisualBasic
Imports DorvaVex

Imports System.Globalization.CultureInfo
Imports System.IO.Path
Imports System.Data.OleDb
Imports System

#Region "MESSAGEクラス"
''' <summary>
''' Message処理を行うクラスです。
''' あわせてErrorLogを出力します
''' </summary>
''' <remarks></remarks>
Public Class Message
    Inherits MessageBase


#Region "Static Members"

#Region "Method"
    ''' <summary>
    ''' Walks up from the stored control toward the form and selects the first TabPage it meets in
    ''' that page's TabControl, then stops, so only the innermost enclosing tab is switched. Nothing
    ''' happens when no control is stored.
    ''' </summary>
    Public Shared Sub Focus()

        Try
            If IsNothing(MessageBase.Control) Then
                Exit Sub
            End If

            Dim WkControl As Control

            WkControl = MessageBase.Control

            Dim Tab As TabControl

            While WkControl.Parent.Name <> MessageBase.Control.TopLevelControl.Name
                If TypeOf WkControl Is TabPage Then
                    Tab = WkControl.Parent
                    Tab.SelectedTab = WkControl
                    Exit While
                End If
                WkControl = WkControl.Parent
            End While
            MessageBase.Control.Focus()
            ' For a grid, the current cell comes from the shared Row and Col, which the caller
            ' must set beforehand; Clear does not reset them.
            If TypeOf MessageBase.Control Is DataGrid Then
                Dim WkFocus As DataGrid
                WkFocus = MessageBase.Control

                Dim Cell As DataGridCell
                Cell = New DataGridCell(Row, Col)

                WkFocus.CurrentCell = Cell
            End If
            If TypeOf MessageBase.Control Is TextBoxBase Then
                CType(MessageBase.Control, TextBoxBase).SelectAll()
            End If
        Catch ex As Exception
            Mw.ThisSystem.ErrorCenter(ex)
        End Try
    End Sub

    ''' <summary>
    ''' メッセージを初期化します
    ''' </summary>
    Public Shared Sub Clear()
        Message = ""
        Control = Nothing
        _Code = ""
    End Sub

    ''' <summary>
    ''' Logging comes first and any failure there is ignored, so the box still appears; its title is
    ''' the application's product name.
    ''' </summary>
    Public Shared Shadows Sub Show(ByVal Style As MsgBoxStyle)
        'ログ用にデータを登録
        Try
            Mw.ThisSystem.WriteErrorLog(MessageBase.Message)
        Catch ex As Exception

        End Try

        If Exists = True Then MsgBox(Message, Style, Application.ProductName)
    End Sub

    Public Shared Shadows Sub Show()
        Show(MsgBoxStyle.Information)
    End Sub

    Public Shared Shadows Sub Show(ByVal Code As String, ByVal ParamArray Names() As String)
        Try
            Message = SetMessage(Code, Names)

            Dim Style As MsgBoxStyle

            Select Case Kbn
                Case "E"
                    Style = MsgBoxStyle.Exclamation
                Case "I"
                    Style = MsgBoxStyle.Information
                Case "Q"
                    Style = MsgBoxStyle.Question
            End Select
            Show(Style)
        Catch ex As Exception
            Mw.ThisSystem.ErrorCenter(ex)
        End Try
    End Sub
    Public Shared Shadows Function Confirm() As DialogResult
        Return MessageBox.Show(Message, Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
    End Function

    Public Shared Shadows Function Confirm(ByVal Code As String, ByVal ParamArray Names() As String) As DialogResult
        Try
            Message = SetMessage(Code, Names)
            Return Confirm()
        Catch ex As Exception
            Mw.ThisSystem.ErrorCenter(ex)
        End Try
    End Function
#End Region


#Region "Properties"

    ''' <summary>
    ''' 最後に参照したか又はセットしたメッセージコード
    ''' </summary>
    Private Shared _Code As String

    ''' <summary>
    ''' 最後に参照したか又はセットしたメッセージ
    ''' </summary>
    Public Shared Property Code(ByVal ParamArray Names() As String) As String
        Get
            Return _Code
        End Get
        Set(ByVal Value As String)
            Try
                ' Setting Code(names) records the code and rebuilds Message with those names
                ' filling the placeholders; reading it only returns the last code set.
                _Code = Value
                Message = SetMessage(Value, Names)
            Catch ex As Exception
                Mw.ThisSystem.ErrorCenter(ex)
            End Try
        End Set
    End Property
#End Region

    Public Shared Row As Integer
    Public Shared Col As Integer
    ''' <summary>
    ''' Category letter of the last fetched message, set as a side effect of GetErrorMessage.
    ''' </summary>
    Public Shared Kbn As String

#Region "Support Method"
    Protected Friend Shared Shadows Function SetMessage(ByVal Code As String, ByVal Names() As String) As String
        Try
            Dim Name As String
            Dim i As Integer
            Dim Temp As String

            Temp = GetErrorMessage(Code)
            ' Names fill placeholders by position: the first replaces every %1%, the second every
            ' %2%. Leftover %1% to %50% are then erased, and the loop also stops after 50 steps,
            ' so a lone % cannot keep it running. Example: "%1% not found<BR>see %2%" with names
            ' {"File"} becomes "File not found", a line break, then "see ".
            For Each Name In Names
                i = i + 1
                Temp = Temp.Replace("%" & i & "%", Name)
            Next

            'エラーコードの識別を複数に対応するため
            i = 1
            While Temp.IndexOf("%") <> -1
                Temp = Temp.Replace("%" & i & "%", "")
                i = i + 1
                If i > 50 Then Exit While
            End While
            ' All four letter-case spellings of <BR> become CRLF; WriteErrorLog turns CRLF back
            ' into <BR> when it logs.
            Temp = Temp.Replace("<BR>", vbCrLf)
            Temp = Temp.Replace("<br>", vbCrLf)
            Temp = Temp.Replace("<Br>", vbCrLf)
            Temp = Temp.Replace("<bR>", vbCrLf)
            Return Temp
        Catch ex As Exception
            ThisSystem.ErrorCenter(ex)
        End Try
        Return ""
    End Function

    Private Shared Function GetErrorMessage(ByVal Code As String) As String

        Try
            Dim ORG_Message As String 'MWメッセージテーブルから取り出したそのままのデータ
            Dim WkErrorMessage As String
            Dim WkKbn As String

            ' One query returns text, marker and category joined into a single string, which is
            ' split on the marker below; single quotes in the code are doubled so the value stays
            ' inside its SQL literal.
            ORG_Message = DataBase.ExecuteScalar("Message || 'AndForGetErrorMessage' || Kubun", "MESSAGE_T", "Code='" & Replace(Code, "'", "''") & "'", ThisSystem.Connect())
            ' An empty result yields a fallback text naming the code, with category E, so Show
            ' displays an exclamation box.
            If ORG_Message = Nothing Then
                WkErrorMessage = "コード" & Code & "は、メッセージマスタに登録されていません。"
                WkKbn = "E"
            Else
                WkErrorMessage = ORG_Message.Substring(0, ORG_Message.IndexOf("AndForGetErrorMessage"))
                WkKbn = ORG_Message.Substring(ORG_Message.IndexOf("AndForGetErrorMessage") + Len("AndForGetErrorMessage"))
            End If
            Kbn = WkKbn
            Return WkErrorMessage
        Catch ex As Exception
            ThisSystem.ErrorCenter(ex)
        End Try
        Return MessageBase.Message
    End Function
#End Region


#End Region

End Class
#End Region
