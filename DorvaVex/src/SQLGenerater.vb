''' <summary>
''' Collects column-value pairs for one table and builds INSERT or UPDATE text with the values
''' written inline. Each indexer assignment appends to three index-aligned lists: column names,
''' values and VarType codes. The build methods walk these lists with the shared cursor _Idx1, which
''' FInStr reads, so the cursor must be set before FInStr is asked. String and Date values are
''' quoted, and the rest are written as given.
''' </summary>
Public Class SQLGenerater

    Private _KEYS As New SQLGeneratorKeyCollection
    Private _KEYS2 As New SQLGeneratorKeyCollection
    Private _KEYS3 As New SQLGeneratorKeyCollection

    Public AllowKeyUpdate As Boolean

    Public Sub New(ByVal TableName As String)
        Me.TableName = TableName
        _KEYS.Clear()
        _KEYS2.Clear()
        _KEYS3.Clear()
    End Sub

#Region "Indexer"
#End Region

    Public ReadOnly Property IsKey(ByVal ItemName As String) As Boolean
        Get

        End Get
    End Property

    ''' <summary>
    ''' Shared by all instances; each build loop resets it to 0 and advances it once per entry.
    ''' </summary>
    Private Shared _Idx1 As Integer
    Public ReadOnly Property FInStr() As Boolean
        Get
            ' Gives False only for an empty string recorded as String, so Item("NAME") = "" gives
            ' False while Item("AGE") = 0 gives True.
            If _KEYS2(_Idx1) = "" And _KEYS3(_Idx1) = VariantType.String Then Return False
            Return True
        End Get
    End Property

    Private Shared _Item As String

    Default Property Item(ByVal ItemName As String) As Object
        Get
            Return _Item
        End Get

        Set(ByVal value As Object)
            ' Appends to all three lists in step so one index addresses name, value and type; a
            ' repeated name adds a second entry.
            _KEYS.Add(ItemName)
            _KEYS2.Add(value)
            _KEYS3.Add(VarType(value))
        End Set
    End Property


#Region "1.3.3」パラメクエリー生成処理修正"
#End Region


    Public TableName As String

#Region "Overloads Indecer 宣言"
    Default Property Item(ByVal ItemName As String, ByVal NeedPreFix As Boolean) As Object
        Get
            Return _Item
        End Get

        Set(ByVal value As Object)

        End Set
    End Property

    Default Property Item(ByVal ItemName As String, ByVal ValueType As VariantType) As String
        Get
            Return _Item
        End Get

        Set(ByVal value As String)
            ' Numeric types with an empty value add nothing, so Item("AGE", VariantType.Integer) =
            ' "" leaves the lists unchanged.
            If (ValueType = VariantType.Long Or ValueType = VariantType.Integer Or ValueType = VariantType.Short Or ValueType = VariantType.Byte Or ValueType = VariantType.Single Or ValueType = VariantType.Double Or ValueType = VariantType.Decimal Or ValueType = VariantType.Currency) And (value & "") = "" Then
            Else
                Item(ItemName) = value
                ' Replaces the String code that VarType gave the text, so "5" typed as Integer is
                ' later written unquoted.
                _KEYS3(_KEYS3.Count - 1) = ValueType
            End If
        End Set
    End Property

#End Region

    Public ReadOnly Property Keys() As SQLGeneratorKeyCollection
        Get
            Return _KEYS
        End Get
    End Property

    Public ReadOnly Property Where As String
        Get
            Return ""
        End Get
    End Property

    ''' <summary>
    ''' Empties all three lists together so they stay aligned; TableName is kept.
    ''' </summary>
    Public Sub Clear()
        _KEYS.Clear()
        _KEYS2.Clear()
        _KEYS3.Clear()
    End Sub

    Public Function GetDeleteCommand() As String

    End Function

    Public Function GetInsertCommand() As String
        Dim SQLCombinedText As String = ""
        Dim SQLPartialText As String

        GetInsertCommand = " INSERT INTO "
        GetInsertCommand += TableName

        _Idx1 = 0
        ' Empty String entries are left out of both the column list and the value list, which
        ' keeps the two in step.
        For Each SQLPartialText In _KEYS
            If SQLCombinedText <> "" And FInStr Then SQLCombinedText += ", "
            If FInStr Then SQLCombinedText += SQLPartialText
            _Idx1 += 1
        Next
        GetInsertCommand += " (" & SQLCombinedText & ") VALUES "
        SQLCombinedText = ""

        _Idx1 = 0
        ' With table T, NAME="" and AGE=5, the first loop yields (AGE) and this loop yields (5),
        ' giving " INSERT INTO T (AGE) VALUES (5)".
        For Each SQLPartialText In _KEYS2
            If SQLCombinedText <> "" And FInStr Then SQLCombinedText += ", "
            If _KEYS3(_Idx1) = VariantType.String Or _KEYS3(_Idx1) = VariantType.Date Then
                If FInStr Then SQLCombinedText += QuoteText(SQLPartialText)
            Else
                SQLCombinedText += SQLPartialText
            End If
            _Idx1 += 1
        Next
        GetInsertCommand += "(" & SQLCombinedText & ")"
    End Function

    Public Function GetUpdateCommand(Optional ByVal Where As String = "") As String
        Dim SQLCombinedText As String = ""

        GetUpdateCommand = " UPDATE "


        GetUpdateCommand += TableName & " SET "

        _Idx1 = 0
        ' Every key is written here; an empty String value becomes =Null, so NAME="" and AGE=5
        ' give "NAME=Null, AGE=5".
        For Each _Key As String In _KEYS
            If SQLCombinedText <> "" Then SQLCombinedText += ", "
            If _KEYS3(_Idx1) = VariantType.String Or _KEYS3(_Idx1) = VariantType.Date Then
                If FInStr Then SQLCombinedText = SQLCombinedText & _KEYS(_Idx1) & "=" & QuoteText(_KEYS2(_Idx1)) Else SQLCombinedText = SQLCombinedText & _KEYS(_Idx1) & "=Null"
            Else
                SQLCombinedText = SQLCombinedText & _KEYS(_Idx1) & "=" & _KEYS2(_Idx1)
            End If
            _Idx1 += 1
        Next
        GetUpdateCommand += SQLCombinedText

        ' An empty Where adds no WHERE clause.
        If Where <> "" Then GetUpdateCommand += " WHERE " & Where

    End Function


    Public Function GetUpsertCommand(Optional ByVal Where As String = "") As String

    End Function

    Public Shared Function FixComma(ByVal Value) As Decimal

    End Function

    Public Shared Function FixForbidden(ByVal Value As String) As String

    End Function

    ''' <summary>
    ''' Wraps the value in single quotes and doubles any inside it, so O'Neil becomes 'O''Neil'.
    ''' </summary>
    Private Shared Function QuoteText(ByVal Value As Object) As String
        Return "'" & Convert.ToString(Value).Replace("'", "''") & "'"
    End Function

End Class

''' <summary>
''' An ArrayList subclass used for all three parallel lists, holding names, values and type codes
''' alike.
''' </summary>
Public Class SQLGeneratorKeyCollection

    Inherits System.Collections.ArrayList

    Public ReadOnly Property NeedPrefix(ByVal Index As Integer) As Boolean
        Get

        End Get
    End Property

End Class
