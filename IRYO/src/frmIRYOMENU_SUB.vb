''' <summary>
''' A menu form whose buttons each open another form as a modal dialog, so the menu waits until that
''' dialog closes. F12 and the return button both end the menu by closing and disposing it.
''' </summary>
Public Class frmIRYOMENU_SUB
    Dim fFullPath As String

    Private WithEvents Servants As New DorvaVex.ShadowServants

    Private Sub frmIRYOMENU_SUB_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        'F12
        If e.KeyCode = Keys.F12 Then
            ' Passes Nothing as the event args, which the return handler never reads, so F12 acts
            ' exactly like clicking the button.
            Call cmdReturn_Click(sender, Nothing)
        End If
    End Sub

    '戻るボタン押下処理
    Private Sub cmdReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReturn.Click

        Close()
        ' Once disposed, this instance cannot be shown again; a caller must create a new menu.
        Dispose()


    End Sub

    Private Sub btnIRYO101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIRYO101.Click
        ' frmImp is the form's default instance, not a new object, and is not disposed here, so
        ' the same instance is reused on every click.
        frmImp.ShowInTaskbar = False
        frmImp.ShowDialog()
    End Sub

    '医療機関設定
    Private Sub btnIRYO102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIRYO102.Click
        Dim obj As New frmMASTER002

        obj.ShowInTaskbar = False
        obj.ShowDialog()
        ' A fresh instance is made per click, and Dispose is needed because a modal form is only
        ' hidden, not released, when it closes.
        obj.Dispose()
    End Sub

    Private Sub btnIRYO103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIRYO103.Click
        Dim obj As New frmMASTER007

        obj.ShowInTaskbar = False
        obj.ShowDialog()
        obj.Dispose()
    End Sub

    Private Sub btnIRYO104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIRYO104.Click
        Dim obj As New frmMASTER004

        obj.ShowInTaskbar = False
        obj.ShowDialog()
        obj.Dispose()
    End Sub

    Private Sub btnIRYO105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIRYO105.Click
        Dim obj As New frmMASTER005

        obj.ShowInTaskbar = False
        obj.ShowDialog()
        obj.Dispose()
    End Sub
End Class
