''' <summary>
''' メインメニュー
''' </summary>
Public Class FrmMenu
    Friend ShityuKaju As FrmShityuKaju

    Private Sub btnShityuKaju_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShityuKaju.Click
        ' One screen instance is created and then reused, so its inputs remain after a return to
        ' the menu.
        If ShityuKaju Is Nothing Then
            ShityuKaju = New FrmShityuKaju
        End If
        ' The menu is hidden rather than closed, because closing it ends the program.
        Me.Hide()
        ShityuKaju.show(Me)
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
End Class
