' Reads values from Windows INI files through the Win32 profile-string API. Instance reads use the
' file in Fname, exposed as FileName. The one-argument Read also uses the section held in Section,
' so both must be set before calling it. The shared overloads take the file path as an argument
' and need no instance. Every read fills a 256-character buffer, so a longer value comes back cut
' short.
Imports System.Windows.Forms
Imports System.Text
Imports System.Runtime.InteropServices
Public Class CIni
#Region "書出し関数"
    <DllImport("KERNEL32.DLL")> _
Public Shared Function WritePrivateProfileString( _
   ByVal lpAppName As String, _
   ByVal lpKeyName As String, _
   ByVal lpString As String, _
   ByVal lpFileName As String) As Integer
    End Function

    'lpAppNameはジャンル(PATH等)、lpKeyNameはキー(C:\)をあらわす
    'いずれも文字列。

    '書き込み完了したらintが返って来る。
    'でも エラーがあってもかえってくるので注意が必要

#End Region
#Region "読出し関数"
    ''' <summary>
    ''' CharSet.Auto selects the Unicode entry point on current Windows, matching the .NET string
    ''' and StringBuilder arguments.
    ''' </summary>
    <DllImport("KERNEL32.DLL", CharSet:=CharSet.Auto)> _
Public Shared Function GetPrivateProfileString( _
    ByVal lpAppName As String, _
    ByVal lpKeyName As String, _
    ByVal lpDefault As String, _
    ByVal lpReturnedString As StringBuilder, _
    ByVal nSize As Integer, _
    ByVal lpFileName As String) As Integer
    End Function
    'キーの中身を lpReturnedString で返す。


#End Region


    '**************************************************************************
    ' Class Attribure
    '**************************************************************************
    Public Fname As String
    '**************************************************************************
    ' Property
    '**************************************************************************
    Public Property FileName() As String
        Get
            FileName = Fname
        End Get
        Set(ByVal Value As String)
            Fname = Value
        End Set
    End Property

    Public Function Read(ByVal ItemName As String) As String
        ' Delegates to the two-argument overload, using the section stored in Section.
        Read = Read(Section, ItemName)
    End Function

    Public Function Read(ByVal SectionName As String , ByVal ItemName As String) As String
        Dim stBuff As New StringBuilder()
        ' Capacity is also passed as nSize, so the API writes at most 255 characters plus its
        ' terminating null.
        stBuff.Capacity = 256

        ' The default here is 0, converted to a string, while the shared overloads use "default".
        ' A caller that tests for a missing key must know which overload it called.
        GetPrivateProfileString(SectionName, ItemName, 0, stBuff, stBuff.Capacity, FileName)
        Read = stBuff.ToString

    End Function

    Public Shared Function Read(ByVal SectionName As String , ByVal ItemName As String , ByVal IniName As String) As String
        Read = Read(SectionName, ItemName, IniName, False)
    End Function

    Public Shared Function Read(ByVal SectionName As String , ByVal ItemName As String , ByVal IniName As String, ByVal MustExists As Boolean) As String
        Dim stBuff As New StringBuilder()
        
        stBuff.Capacity = 256
        ' A missing section, key or file yields the literal text "default". DataBase puts such a
        ' value straight into its connection strings.
        GetPrivateProfileString(SectionName, ItemName, "default", stBuff, stBuff.Capacity, IniName)
        Read = stBuff.ToString

    End Function

    Default Public Overloads Property ReadValue(ByVal ItemName As String) As String
        Get
        End Get
        Set(ByVal Value As String)
        End Set
    End Property
    Default Public Overloads Property ReadValue(ByVal ItemName As String , ByVal RequestType As VariantType) As Object
        Get
            ReadValue = Nothing
        End Get
        Set(ByVal Value As Object)
        End Set
    End Property
    Default Public Overloads Property ReadValue(ByVal SectionName As String , ByVal ItemName As String) As String
        Get
        End Get
        Set(ByVal Value As String)
        End Set
    End Property
    Default Public Overloads Property ReadValue(ByVal SectionName As String , ByVal ItemName As String , ByVal RequestType As VariantType) As Object
        Get
            ReadValue = Nothing
        End Get
        Set(ByVal Value As Object)
        End Set
    End Property

    ''' <summary>
    ''' Holds the section that Read(ItemName) reads from.
    ''' </summary>
    Private _Section As String
    Public Property Section() As String
        Get
            Section = _Section
        End Get
        Set(ByVal Value As String)
            _Section = Value
        End Set
    End Property
End Class
