Imports IXTADOR

''' <summary>
''' The referral letter (診療情報提供書) of TEIKYO_T, as frmENTRY001's PrintSQL selects it.
''' </summary>
Public Class rptENTRY001

    ''' <summary>
    ''' Only the NoData handler sets this, so it turns True when the source yields no records.
    ''' </summary>
    Public ReportNodata As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Runs before each record is drawn: the dates are given in the Japanese era, as in rptENTRY002.
    ''' </summary>
    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.Format
        '生年月日
        txtBirthday.Text = ThisSystem.GetFreeDateDayListSt(CStr(Me.Fields("BIRTH").Value())) & "生"
        '年齢
        txtAge.Visible = Nz(Me.Fields("BIRTH").Value() <> 0, CStr(0))
        '記入日
        txtDate.Text = ThisSystem.GetFreeDateDayListSt(CStr(Me.Fields("KINYUBI").Value()))

        ' The watermark is decided per record and shows only while g_LNO is empty.
        lblSampe.Visible = (g_LNO = "")
    End Sub

    Private Sub rptENTRY001_NoData(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.NoData
        ReportNodata = True
    End Sub

End Class
