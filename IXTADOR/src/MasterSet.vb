Imports DorvaVex.Corundum
Imports DorvaVex.DataBase

Public Class HOPE

    Public Const FaxNo As String = "000-0000-0000"

    Private Const HOPE_iniName As String = "\HOPE.ini"
    Private Const IRYOKEY As String = "D 3"
    Public Shared HOPE_Ini As New DorvaVex.CIni

    '初期設定
    Public Shared Sub Start()
        ' Start must run before HOPE_DoctorTableName or HOPE_SystemTableName is read, since
        ' nothing else shown assigns them. It sets the ini path every time, while TableSpaceName
        ' and HOPE_Connect set it only when it is unset.
        HOPE_Ini.FileName = Application.StartupPath & HOPE_iniName

        ' Of the tables whose names match the prefix, the one that sorts last by name is taken, so
        ' a suffixed table such as TU04_DOCTOR_TABLE2 wins over the plain name.
        HOPE_DoctorTableName = ExecuteScalar("Select TNAME From Tab Where TNAME Like 'TU04_DOCTOR_TABLE%' Order By TNAME DESC", HOPE_Connect())
        ' Both lookups list tables through HOPE_Connect, while the record loaders below query
        ' through ThisSystem.Connect.
        HOPE_SystemTableName = ExecuteScalar("Select TNAME From Tab Where TNAME Like 'TU01_SYSTEM_TABLE%' Order By TNAME DESC", HOPE_Connect())
    End Sub

    '患者情報のセット
    Public Shared Sub DataSet(ByVal KANJA_No As String, ByVal DOCTOR_No As String)


        '患者情報の読み込み
        If Not HOPE_KANJA_Set(KANJA_No) Then
            ' A failed lookup, whether no row or a caught exception, clears the eight loaded
            ' patient fields, so the previous patient's data is not left behind.
            HOPE_KANJA.CODE = Nothing : HOPE_KANJA.KANA = Nothing : HOPE_KANJA.NAME = Nothing
            HOPE_KANJA.SEIBETSU = Nothing : HOPE_KANJA.BIRTH = Nothing : HOPE_KANJA.TEL = Nothing
            HOPE_KANJA.POST_NO = Nothing : HOPE_KANJA.ADDRESS = Nothing
        End If

        '医師情報の読み込み
        If Not HOPE_DOCTOR_Set(DOCTOR_No) Then
            ' The doctor fields are cleared on failure in the same way. The hospital loaders below
            ' have no such step, so after a failed read the earlier hospital values stay.
            HOPE_Doctor.DOCTOR_CODE = Nothing : HOPE_Doctor.DOCTOR_NAME = Nothing : HOPE_Doctor.SEISHIKI_DOCTOR_NAME = Nothing
        End If

        '個人医療機関情報の読み込み
        HOPE_HOSPITAL_Set()
        '共通用医療機関情報の読み込み
        HOPE_HOSPITAL2_Set()

    End Sub

    'テーブルスペースの名称を取得します。
    Public Shared Function TableSpaceName() As String
        ' With = Nothing, an empty FileName is also replaced here, while HOPE_Connect replaces
        ' only a null one.
        If HOPE_Ini.FileName = Nothing Then HOPE_Ini.FileName = Application.StartupPath & HOPE_iniName
        ' TableSpace reads from the same HOPE_Ini object that HOPE_Connect uses, so both depend on
        ' the same path.
        Return TableSpace(HOPE_Ini)
    End Function

    ''' <summary>
    ''' This is written by Start and is otherwise only read or written through the property.
    ''' </summary>
    Private Shared _HOPE_DoctorTableName As String
    Public Shared Property HOPE_DoctorTableName() As String
        Get
            Return _HOPE_DoctorTableName
        End Get
        Set(ByVal Value As String)
            _HOPE_DoctorTableName = Value
        End Set
    End Property

    Private Shared _HOPE_SystemTableName As String
    Public Shared Property HOPE_SystemTableName() As String
        Get
            Return _HOPE_SystemTableName
        End Get
        Set(ByVal Value As String)
            _HOPE_SystemTableName = Value
        End Set
    End Property

    '患者情報のセット
    Private Shared Function HOPE_KANJA_Set(ByVal KANJA_Code As String) As Boolean
        ' On an exception the message is shown and the error is passed on. The function then ends
        ' without a Return, so it yields False, and callers treat an error like an unknown code.
        Try
            Dim ObjDataReader As OleDb.OleDbDataReader
            Dim Sql As String

            Sql = "SELECT "
            Sql = Sql & " TK01_KANJYA_NO,"
            Sql = Sql & " TK01_KANA_NAME,"
            Sql = Sql & " TK01_NAME,"
            Sql = Sql & " TK01_SEIBETSU,"
            Sql = Sql & " TK01_BIRTH,"
            Sql = Sql & " TK01_TEL,"
            Sql = Sql & " TK01_POST_NO,"
            Sql = Sql & " TK01_ADDRESS"
            Sql = Sql & " FROM TK01_KANJYA "

            ' Quotes are doubled so that a code containing an apostrophe stays inside the literal.
            Sql = Sql & " WHERE TK01_KANJYA_NO = '" & Replace(KANJA_Code, "'", "''") & "'"

            ObjDataReader = ExecuteReader(Sql, ThisSystem.Connect)

            ' An unknown code returns False before any field is written, so the shared fields keep
            ' whatever they held before.
            If ObjDataReader.Read = False Then
                ObjDataReader.Close()
                Return False
            End If

            ' CODE takes the argument as passed rather than the TK01_KANJYA_NO column.
            HOPE_KANJA.CODE = KANJA_Code
            HOPE_KANJA.KANA = ObjDataReader("TK01_KANA_NAME").ToString
            HOPE_KANJA.NAME = ObjDataReader("TK01_NAME").ToString
            HOPE_KANJA.SEIBETSU = ObjDataReader("TK01_SEIBETSU").ToString
            ' A birth stored as an eight-digit number, such as 19800415, becomes 1980/04/15. A
            ' null is formatted from 0 instead of raising.
            HOPE_KANJA.BIRTH = Format(CInt(Nz(ObjDataReader("TK01_BIRTH"), 0)), "####/##/##")
            HOPE_KANJA.TEL = ObjDataReader("TK01_TEL").ToString
            HOPE_KANJA.POST_NO = ObjDataReader("TK01_POST_NO").ToString
            HOPE_KANJA.ADDRESS = ObjDataReader("TK01_ADDRESS").ToString

            ObjDataReader.Close()
            Return True
        Catch ex As Exception
            Message.Show("000004", Err.Description)
            ThisSystem.ErrorCenter(ex)
        End Try
    End Function

    '医師情報のセット
    Private Shared Function HOPE_DOCTOR_Set(ByVal Doctor_Code As String) As Boolean
        Try
            Dim ObjDataReader As OleDb.OleDbDataReader
            Dim Sql As String

            Sql = "SELECT "
            Sql = Sql & " TU04_DOCTOR_CODE,"
            Sql = Sql & " TU04_DOCTOR_NAME,"
            Sql = Sql & " TU04_DOCTOR_NAME"
            Sql = Sql & " FROM TU04_DOCTOR_TABLE"

            Sql = Sql & " WHERE TU04_DOCTOR_CODE = '" & Replace(Doctor_Code, "'", "''") & "'"

            ObjDataReader = ExecuteReader(Sql, ThisSystem.Connect)

            If ObjDataReader.Read = False Then
                ObjDataReader.Close()
                Return False
            End If

            ' As with the patient, the code stored is the argument itself.
            HOPE_Doctor.DOCTOR_CODE = Doctor_Code
            HOPE_Doctor.DOCTOR_NAME = ObjDataReader("TU04_DOCTOR_NAME").ToString
            ' Both names come from the same column, so the formal name always equals the display
            ' name.
            HOPE_Doctor.SEISHIKI_DOCTOR_NAME = ObjDataReader("TU04_DOCTOR_NAME").ToString

            ObjDataReader.Close()
            Return True
        Catch ex As Exception
            Message.Show("000004", Err.Description)
            ThisSystem.ErrorCenter(ex)
        End Try
    End Function

    '医療機関情報のセット
    Private Shared Function HOPE_HOSPITAL_Set() As Boolean
        Try
            Dim ObjDataReader As OleDb.OleDbDataReader
            Dim Sql As String

            Sql = "SELECT * FROM TU01_SYSTEM_TABLE"

            ' Like the other loaders, this reader is closed on both the empty and the success
            ' path. After an exception it is not closed here.
            ObjDataReader = ExecuteReader(Sql, ThisSystem.Connect)

            ' Only the first row is read. Any further rows in the table are ignored.
            If ObjDataReader.Read = False Then
                ObjDataReader.Close()
                Return False
            End If

            ' Appending "" turns a null column into an empty string, so these fields are never
            ' null after a successful read.
            HOPE_HOSPITAL.IRYOCODE = ObjDataReader("IRYOCODE") & ""
            HOPE_HOSPITAL.IRYONM = ObjDataReader("IRYONM") & ""
            HOPE_HOSPITAL.IRYOSHIMEI = ObjDataReader("IRYOSHIMEI") & ""
            HOPE_HOSPITAL.IRYOADR1 = ObjDataReader("IRYOADR1") & ""
            HOPE_HOSPITAL.IRYOADR2 = ObjDataReader("IRYOADR2") & ""

            ObjDataReader.Close()
            Return True
        Catch ex As Exception
            Message.Show("000004", Err.Description)
            ThisSystem.ErrorCenter(ex)
        End Try
    End Function

    '施設管理情報のセット
    Private Shared Function HOPE_HOSPITAL2_Set() As Boolean
        Try
            Dim ObjDataReader As OleDb.OleDbDataReader
            Dim Sql As String

            ' This runs apart from HOPE_HOSPITAL_Set, so IRYOKANRIMEI can load even when
            ' TU01_SYSTEM_TABLE has no row, and the reverse.
            Sql = " SELECT * FROM KIKAN_T2 "

            ObjDataReader = ExecuteReader(Sql, ThisSystem.Connect)

            If ObjDataReader.Read = False Then
                ObjDataReader.Close()
                Return False
            End If

            ' Nz turns a null KANRI_MEI into an empty string. Only the first row of KIKAN_T2 is
            ' used.
            HOPE_HOSPITAL.IRYOKANRIMEI = Nz(ObjDataReader("KANRI_MEI"), "")

            ObjDataReader.Close()
            Return True
        Catch ex As Exception
            Message.Show("000004", Err.Description)
            ThisSystem.ErrorCenter(ex)
        End Try
    End Function

    '接続
    Public Shared Function HOPE_Connect() As System.Data.IDbConnection
        If HOPE_Ini.FileName Is Nothing Then HOPE_Ini.FileName = Application.StartupPath & HOPE_iniName
        ' HOPE_Connect sets the path only while FileName is Nothing, so a path already set by
        ' Start is kept.
        Return Connect(HOPE_Ini, "")
    End Function

    '医師コードチェック
    Public Shared Function DoctorCodeCheck(ByVal Doctor_Code As String) As Boolean
        ' This check loads the doctor as a side effect. On success it overwrites the shared
        ' HOPE_Doctor fields. On failure, unlike DataSet, it does not clear them.
        Return HOPE_DOCTOR_Set(Doctor_Code)
    End Function

    '患者コードチェック
    Public Shared Function KanjaCodeCheck(ByVal Kanja_Code As String) As Boolean
        ' This check fills the shared HOPE_KANJA fields in the same way. A failed check leaves the
        ' earlier patient in place.
        Return HOPE_KANJA_Set(Kanja_Code)
    End Function

End Class

''' <summary>
''' These fields are shared process-wide, so only one patient is held at a time, and each successful
''' load overwrites them.
''' </summary>
Public Class HOPE_KANJA
    ''' <summary>
    ''' HOPE_KANJA_Set fills eight of these fields. FAX_NO, KEITAI_NO and SYOKUGYOU are not written
    ''' by it or by the clearing in DataSet.
    ''' </summary>
    Public Shared CODE As String
    Public Shared NAME As String
    Public Shared KANA As String
    Public Shared POST_NO As String
    Public Shared ADDRESS As String
    Public Shared TEL As String
    Public Shared FAX_NO As String
    Public Shared KEITAI_NO As String
    Public Shared SYOKUGYOU As String
    Public Shared SEIBETSU As String
    Public Shared BIRTH As String
End Class

''' <summary>
''' These fields are filled only by HOPE_DOCTOR_Set, whether through DataSet or DoctorCodeCheck.
''' DOCTOR_NAME and SEISHIKI_DOCTOR_NAME always end up equal.
''' </summary>
Public Class HOPE_Doctor
    Public Shared DOCTOR_CODE As String
    Public Shared DOCTOR_NAME As String
    Public Shared SEISHIKI_DOCTOR_NAME As String
End Class

''' <summary>
''' The first five fields come from the first row of TU01_SYSTEM_TABLE and IRYOKANRIMEI from
''' KIKAN_T2. IRYOTEL is assigned by neither loader.
''' </summary>
Public Class HOPE_HOSPITAL
    Public Shared IRYOCODE As String
    Public Shared IRYONM As String
    Public Shared IRYOSHIMEI As String
    Public Shared IRYOADR1 As String
    Public Shared IRYOADR2 As String
    Public Shared IRYOTEL As String
    Public Shared IRYOKANRIMEI As String
End Class

Public Class HOPE_DOC
    Public Shared FRM As Integer
    Public Shared KBN As Integer
    Public Shared PRT As Integer
End Class
