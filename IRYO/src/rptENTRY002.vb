' ActiveReports section report that formats each detail row by trimming the name, formatting the
' BIRTH and KINYUBI dates through ThisSystem and toggling the age and sample label. Its NoData
' handler sets a public flag that code can check after running.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports DorvaVex.Corundum
Imports IXTADOR

Public Class rptENTRY002

    ''' <summary>
    ''' Stays False unless the report's NoData event fires.
    ''' </summary>
    Public ReportNodata As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub PageHeader1_Format(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub GroupHeader1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format
    End Sub

    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.Format
        '名前
        txtName.Text = MidB(txtName.Text, 1, 36)
        '生年月日
        txtBirthday.Text = ThisSystem.GetFreeDateDayListSt(CStr(Me.Fields("BIRTH").Value())) & "生"
        '年齢
        txtAge.Visible = Nz(Me.Fields("BIRTH").Value() <> 0, CStr(0))
        ThisSystem.GetFreeDateDayListSt(CStr(Me.Fields("BIRTH").Value()))
        '記載日
        txtDate.Text = ThisSystem.GetFreeDateDayListSt(CStr(Me.Fields("KINYUBI").Value()))

        ' The sample label shows only while g_LNO is empty.
        lblSampe.Visible = (g_LNO = "")
    End Sub

    Private Sub rptENTRY002_NoData(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.NoData
        ReportNodata = True
    End Sub

End Class
