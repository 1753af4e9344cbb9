Imports Xunit
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Smoke
    <Fact>
    Public Sub StartPath()
        TestDb.Reset() : Assert.Equal(TestDb.Folder.TrimEnd("/"c), Application.StartupPath)
    End Sub
    <Fact>
    Public Sub StartAndMessage()
        TestDb.Reset()
        Assert.Equal("保存してもよろしいですか？", GetMsg())
    End Sub
End Class
Module M
    Function GetMsg() As String
        IXTADOR.Message.Code("保存") = "000006"
        Return DorvaVex.MessageBase.Message
    End Function
End Module
