''' <summary>
''' Shows a chooser for which document to produce and reports the choice through the shared
''' cPrintResalt.PrintResalt field. The caller sets p_KBN before the form loads. A value of 1 shows
''' three medical-document buttons; any other value shows four care-document buttons. Each button
''' stores a distinct ENUM_PKBN_RESALT value, cast to ENUM_PRINT_RESALT, and then closes and
''' disposes the form. The caller reads PrintResalt after the form closes.
''' </summary>
Public Class frmPkbn
    ''' <summary>
    ''' Load reads this only once, so a change after showing has no effect; values such as 0 or 2
    ''' both select the care layout.
    ''' </summary>
    Public p_KBN As Integer

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' The cast keeps the ENUM_PKBN_RESALT value's underlying number, so callers must compare
        ' PrintResalt against ENUM_PKBN_RESALT values.
        cPrintResalt.PrintResalt = CType(ENUM_PKBN_RESALT.RESALT_Cancel, ENUM_PRINT_RESALT)
        cPrintResalt.PrintResalt_SelectPrinter = ""
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub frmPkbn_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If p_KBN = 1 Then       '  医療
            Button1.Visible = True
            Button2.Visible = True
            Button3.Visible = True
            ' Hiding Button4 in the medical layout means RESALT_SYURUI4 cannot be chosen there.
            Button4.Visible = False

            Button1.Text = "診療情報提供書"
            Button2.Text = "診断書"
            Button3.Text = "返書"
        Else                    '  介護
            Button1.Visible = True
            Button2.Visible = True
            Button3.Visible = True
            Button4.Visible = True

            Button1.Text = "訪問リハ情報提供書"
            Button2.Text = "在宅療養計画書"
            Button3.Text = "居宅療養管理情報提供書"
            Button4.Text = "ケアプラン作成支援連絡票"
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' PrintResalt_SelectPrinter is left unchanged here, unlike on cancel, so it keeps whatever
        ' an earlier dialog stored.
        cPrintResalt.PrintResalt = CType(ENUM_PKBN_RESALT.RESALT_SYURUI1, ENUM_PRINT_RESALT)
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        cPrintResalt.PrintResalt = CType(ENUM_PKBN_RESALT.RESALT_SYURUI2, ENUM_PRINT_RESALT)
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        cPrintResalt.PrintResalt = CType(ENUM_PKBN_RESALT.RESALT_SYURUI3, ENUM_PRINT_RESALT)
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        cPrintResalt.PrintResalt = CType(ENUM_PKBN_RESALT.RESALT_SYURUI4, ENUM_PRINT_RESALT)
        Me.Close()
        Me.Dispose()
    End Sub
End Class
