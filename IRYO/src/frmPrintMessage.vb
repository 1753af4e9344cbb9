' Asks whether to print, make a PDF or cancel, with a printer picked from a combo box. The result
' and printer name go into the shared cPrintResalt fields, and the caller reads them after the
' form is disposed. Load restores the printer chosen last time and falls back to the system
' default printer when none was stored.
Imports System.Drawing.Printing
Public Class frmPrintMessage


    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        cPrintResalt.PrintResalt = ENUM_PRINT_RESALT.RESALT_Cancel
        ' Clearing the stored printer makes the next Load fall back to the default printer.
        cPrintResalt.PrintResalt_SelectPrinter = ""
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub cmdPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPDF.Click
        cPrintResalt.PrintResalt = ENUM_PRINT_RESALT.RESALT_PDF
        cPrintResalt.PrintResalt_SelectPrinter = Me.cboPrinter.Text
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        cPrintResalt.PrintResalt = ENUM_PRINT_RESALT.RESALT_Print
        cPrintResalt.PrintResalt_SelectPrinter = Me.cboPrinter.Text
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub frmPrintMessage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' プリンター取得
        Call DorvaVex.CorundumWindows.PrinterComboBox(Me.cboPrinter, True)

        ' 前回選択していたプリンタを設定
        Me.cboPrinter.Text = cPrintResalt.PrintResalt_SelectPrinter
        '既定のプリンタを設定
        If Len(Trim(Me.cboPrinter.Text)) = 0 Then
            ' A new PrintDocument's PrinterSettings starts on the system default printer.
            Dim objPrintDoc As New PrintDocument
            Me.cboPrinter.Text = objPrintDoc.PrinterSettings.PrinterName
        End If
    End Sub

End Class
