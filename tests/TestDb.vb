Imports Mono.Data.Sqlite

''' <summary>
''' Gives each test a database made anew from the shipped schema (Data/IRYO.sql), next to the
''' test assembly, where ThisSystem.start finds IsJouhou.ini.
''' </summary>
Public Module TestDb

    <Runtime.InteropServices.DllImport("__Internal")>
    Private Function mono_runtime_set_main_args(ByVal argc As Integer, <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPArray, ArraySubType:=Runtime.InteropServices.UnmanagedType.LPStr)> ByVal argv() As String) As Integer
    End Function

    ''' <summary>
    ''' Under the test host, the program's folder (Application.StartupPath, ExecutablePath) is made
    ''' the test folder, where IRYO.exe and its INI files lie, as when the program runs.
    ''' </summary>
    Sub New()
        mono_runtime_set_main_args(1, {IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "IRYO.exe")})
    End Sub

    Public ReadOnly Property Folder As String
        Get
            Return AppDomain.CurrentDomain.BaseDirectory
        End Get
    End Property

    Public Sub Reset()
        Dim file As String = IO.Path.Combine(Folder, "IRYO.mdb")
        For Each f As String In {file, file & "-wal", file & "-shm"}
            If IO.File.Exists(f) Then IO.File.Delete(f)
        Next
        Using cn As New SqliteConnection("Data Source=" & file & ";Version=3;")
            cn.Open()
            Using cmd As New SqliteCommand(IO.File.ReadAllText(IO.Path.Combine(Folder, "Data", "IRYO.sql")), cn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        IXTADOR.ThisSystem.start()
    End Sub

    ''' <summary>Calls a form's own (private) method, as its events would.</summary>
    Public Function Run(ByVal o As Object, ByVal name As String, ParamArray args() As Object) As Object
        Return o.GetType().GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).Invoke(o, args)
    End Function

    ''' <summary>Runs a query straight on the database file, apart from the program's code.</summary>
    Public Function Scalar(ByVal sql As String) As Object
        Using cn As New SqliteConnection("Data Source=" & IO.Path.Combine(Folder, "IRYO.mdb") & ";Version=3;")
            cn.Open()
            Using cmd As New SqliteCommand(sql, cn)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

End Module
