Imports DorvaVex
Imports IXTADOR

''' <summary>
''' ライセンス登録画面：本機のIDと試用期間を示し、ライセンス番号を受け付けます。
''' 番号は MakeLicense_FNC(本機のID) と一致するときだけ受け付け、SYSLF2.LNO に（区分の１桁を付けて）保存します。
''' 試用期間が終わっていて正しい番号がなければ、閉じるとプログラムを終了します。
''' frmMain から SeachControl で名前で開かれます（Args はその受け渡し）。
''' </summary>
Public Class frmLicense
    Inherits System.Windows.Forms.Form

    Public Args As Collection

    ''' <summary>
    ''' 保存するライセンス区分（SYSLF2.LNO の最後の１桁）
    ''' </summary>
    Private Const LicenseKubun As Integer = 1

    Friend WithEvents lblID As New Label
    Friend WithEvents lblPeriod As New Label
    Friend WithEvents lblLicense As New Label
    Friend WithEvents txtLicense As New TextBox
    Friend WithEvents cmdOK As New Button
    Friend WithEvents cmdCancel As New Button

    Public Sub New()
        MyBase.New()
        Me.Font = New Font("ＭＳ ゴシック", 11.25!)
        Me.Name = "frmLicense"
        Me.Text = "ライセンス登録"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ClientSize = New Size(440, 170)
        lblID.SetBounds(12, 12, 416, 22)
        lblPeriod.SetBounds(12, 40, 416, 44)
        lblLicense.SetBounds(12, 92, 130, 22)
        lblLicense.Text = "ライセンス番号"
        txtLicense.SetBounds(146, 90, 282, 22)
        txtLicense.ImeMode = ImeMode.Disable
        cmdOK.SetBounds(222, 128, 100, 30)
        cmdOK.Text = "登録"
        cmdCancel.SetBounds(328, 128, 100, 30)
        cmdCancel.Text = "閉じる"
        Me.AcceptButton = cmdOK
        Me.CancelButton = cmdCancel
        Me.Controls.AddRange(New Control() {lblID, lblPeriod, lblLicense, txtLicense, cmdOK, cmdCancel})
    End Sub

    ''' <summary>
    ''' Runs before the form is shown, so both labels are filled from g_IRNO and g_LCNdate as they
    ''' stand when the form opens.
    ''' </summary>
    Private Sub frmLicense_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblID.Text = "本機のID：" & g_IRNO
        ' The start and end dates are both shown as yyyy/MM/dd, and the end is computed by
        ' TrialEnd rather than stored.
        lblPeriod.Text = "試用期間：" & g_LCNdate.ToString("yyyy/MM/dd") & " ～ " & TrialEnd().ToString("yyyy/MM/dd")
        If TrialEnded() Then lblPeriod.Text &= vbCrLf & "試用期間は終了しました。"
    End Sub

    ''' <summary>
    ''' 試用期間の最後の日（開始日から31日後、basLicense が知らせる使用期限日）
    ''' </summary>
    Public Shared Function TrialEnd() As Date
        ' DateAdd on the start date, so the result moves whenever g_LCNdate changes.
        Return DateAdd(DateInterval.Day, 31, g_LCNdate)
    End Function

    Public Shared Function TrialEnded() As Boolean
        ' Strictly greater, so the end day itself still counts as inside the trial, and it ends
        ' only once Today is later.
        Return Today > TrialEnd()
    End Function

    ''' <summary>
    ''' ライセンス番号が本機のものなら SYSLF2 に保存して True。違えば何も保存せず False。
    ''' </summary>
    Public Function fncRegist(ByVal strLNO As String) As Boolean
        ' Trimmed first so stray spaces do not make a correct number fail the comparison, and a
        ' blank entry is rejected before MakeLicense_FNC is called.
        strLNO = Trim(strLNO)
        If strLNO = "" OrElse strLNO <> MakeLicense_FNC(g_IRNO) Then Return False

        ' OleDb binds ? placeholders by position, not by name, so the two parameters must be added
        ' in the order LNO, then ID.
        Dim cmd As New OleDb.OleDbCommand("UPDATE " & g_tblNM_SYSLF & " SET LNO = ? WHERE ID = ?", ThisSystem.Connect())
        ' The class digit is appended to what is stored, so a number entered as 12345 is written
        ' as 123451.
        cmd.Parameters.AddWithValue("@LNO", strLNO & LicenseKubun)
        cmd.Parameters.AddWithValue("@ID", g_IRNO)
        cmd.Connection.Open()
        cmd.ExecuteNonQuery()
        cmd.Connection.Close()
        ' g_LNO keeps the number without the class digit, which is the form FormClosed compares
        ' against MakeLicense_FNC. It is set only after the update ran without throwing.
        g_LNO = strLNO
        g_LKBN = LicenseKubun
        Return True
    End Function

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Try
            If fncRegist(txtLicense.Text) Then
                MsgBox("ライセンスを登録しました。", MsgBoxStyle.Information)
                Me.Close()
            Else
                ' A wrong number leaves the form open with the text selected, ready to be typed
                ' over.
                MsgBox("ライセンス番号が正しくありません。", MsgBoxStyle.Exclamation)
                txtLicense.SelectAll()
                txtLicense.Focus()
            End If
        Catch ex As Exception
            ' A database error keeps the form open, and g_LNO stays unchanged.
            Message.Show("000004", Err.Description)
            ThisSystem.ErrorCenter(ex)
        End Try
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Closing here still goes through FormClosed, so after the trial it ends the program
        ' unless a valid number was registered.
        Me.Close()
    End Sub

    ''' <summary>
    ''' 試用期間が終わって正しいライセンスがなければ、プログラムはここで終わります。
    ''' </summary>
    Private Sub frmLicense_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' AndAlso means a missing or wrong number only ends the program once the trial is over.
        ' During the trial the form just closes.
        If g_LNO <> MakeLicense_FNC(g_IRNO) AndAlso TrialEnded() Then
            MsgBox("試用期間が終了しました。ライセンス番号を登録してください。", MsgBoxStyle.Critical)
            End
        End If
    End Sub

End Class
