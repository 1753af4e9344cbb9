''' <summary>
''' 保存確認：印刷確認（frmPrintMessage）に「保存のみ」を加え、保存のみ・保存＋印刷・保存＋PDF・キャンセルと
''' プリンタを選びます。答えは cUpdateResalt に入ります。
''' </summary>
Public Class frmUpdateMessage
    Inherits frmPrintMessage

    Friend WithEvents cmdUpdate As New System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()
        ' Cancel is the starting answer, so if the dialog closes without any of the four buttons
        ' being clicked, cUpdateResalt still reports cancel.
        cUpdateResalt.UpdateResalt = ENUM_UPDATE_RESALT.RESALT_UpdateCancel

        Me.Text = "保存確認"
        Me.ClientSize = New System.Drawing.Size(418, 70)
        Me.cboPrinter.Size = New System.Drawing.Size(322, 20)
        ' The four buttons sit on one row at x = 2, 105, 210 and 315, and the new button copies
        ' cmdPrint's size and font so the row matches.
        Me.cmdUpdate.Location = New System.Drawing.Point(2, 35)
        Me.cmdUpdate.Size = Me.cmdPrint.Size
        Me.cmdUpdate.Font = Me.cmdPrint.Font
        Me.cmdUpdate.Text = "保存のみ"
        Me.cmdPrint.Location = New System.Drawing.Point(105, 35)
        Me.cmdPrint.Text = "保存+印刷"
        Me.cmdPDF.Location = New System.Drawing.Point(210, 35)
        Me.cmdPDF.Text = "保存+PDF"
        Me.cmdCancel.Location = New System.Drawing.Point(315, 35)
        ' cmdUpdate is created in this class rather than by the base form, so it appears only once
        ' it is added to Controls here.
        Me.Controls.Add(Me.cmdUpdate)
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        ' The printer list of frmPrintMessage starts from the printer the caller set before ShowDialog.
        cPrintResalt.PrintResalt_SelectPrinter = cUpdateResalt.UpdateResalt_SelectPrinter
        MyBase.OnLoad(e)
    End Sub

    ''' <summary>
    ''' One handler serves all four buttons: it maps the sender to an answer and stores the printer,
    ''' but it closes the form itself only for 保存のみ.
    ''' </summary>
    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click, cmdPrint.Click, cmdPDF.Click, cmdCancel.Click
        If sender Is cmdUpdate Then
            cUpdateResalt.UpdateResalt = ENUM_UPDATE_RESALT.RESALT_UpdateOnly
        ElseIf sender Is cmdPrint Then
            cUpdateResalt.UpdateResalt = ENUM_UPDATE_RESALT.RESALT_UpdatePrint
        ElseIf sender Is cmdPDF Then
            cUpdateResalt.UpdateResalt = ENUM_UPDATE_RESALT.RESALT_UpdatePDF
        Else
            cUpdateResalt.UpdateResalt = ENUM_UPDATE_RESALT.RESALT_UpdateCancel
        End If
        ' The combo's text is stored for every button, cancel included, so the caller can pass the
        ' same printer into the next OnLoad.
        cUpdateResalt.UpdateResalt_SelectPrinter = Me.cboPrinter.Text
        If sender Is cmdUpdate Then
            Me.Close()
        End If
    End Sub

End Class
