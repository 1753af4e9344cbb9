' Converts a Gregorian birth date held as an eight-digit number into Japanese-era fields, and
' switches the form's personal entry fields between editable and locked. The era combo box and
' year, month and day boxes declared here are filled by the conversion and are among the controls
' the lock method toggles.
Partial Class frmMain
    Inherits IXTADOR.FormBase2

    Friend WithEvents txtPost As System.Windows.Forms.TextBox
    Friend WithEvents txtKana As System.Windows.Forms.TextBox
    Friend WithEvents txtYY As System.Windows.Forms.TextBox
    Friend WithEvents cmb年号 As System.Windows.Forms.ComboBox
    Friend WithEvents txtDD As System.Windows.Forms.TextBox
    Friend WithEvents txtMM As System.Windows.Forms.TextBox

    Private Sub fncSirekiToWareki(ByVal lngBirth As Long)
        Dim cy As New System.Globalization.JapaneseCalendar()
        Dim ci As New System.Globalization.CultureInfo("ja-JP")
        ci.DateTimeFormat.Calendar = New System.Globalization.JapaneseCalendar()
        ' The number is formatted with slashes before parsing, so 19850412 becomes "1985/04/12"
        ' and then a date; a value without eight digits will not split into year, month and day
        ' this way.
        Dim dd As DateTime = CDate(Format(lngBirth, "####/##/##"))
        Dim arr As String() = {"明治", "大正", "昭和", "平成", "令和"}
        ' The array index is the era number minus one, so an era number of 1 selects 明治.
        Me.cmb年号.Text = arr(modPub.MWGetEra(dd) - 1)
        ' The "yy" pattern with the Japanese calendar culture gives the year within the era, not
        ' the Gregorian year.
        Me.txtYY.Text = modPub.MWDateTimeToString(dd, "yy", ci)
        Me.txtMM.Text = Format(dd, "MM")
        Me.txtDD.Text = Format(dd, "dd")
    End Sub

    ''' <summary>
    ''' An intKBN of 0 disables every listed field, and any other value enables them all.
    ''' </summary>
    Private Function fncKanjyaLock(ByVal intKBN As Integer) As Boolean
        If intKBN = 0 Then
            txtName.Enabled = False
            txtKana.Enabled = False
            rbtMen.Enabled = False
            rbtWoman.Enabled = False
            cmb年号.Enabled = False
            txtYY.Enabled = False
            txtMM.Enabled = False
            txtDD.Enabled = False
            txtPost.Enabled = False
            txtAddress.Enabled = False
            txtJob.Enabled = False
            txtTel.Enabled = False
        Else
            txtName.Enabled = True
            txtKana.Enabled = True
            rbtMen.Enabled = True
            rbtWoman.Enabled = True
            cmb年号.Enabled = True
            txtYY.Enabled = True
            txtMM.Enabled = True
            txtDD.Enabled = True
            txtPost.Enabled = True
            txtAddress.Enabled = True
            txtJob.Enabled = True
            txtTel.Enabled = True
        End If

    End Function


#Region "フェーズ列挙"
    Private Enum UIPhaseEnum
        ModeSelect
        Key
        Body
    End Enum
#End Region

End Class
