''' <summary>
''' Checks the state right after the menu opens the support-load screen, going back to the menu and
''' exiting from it, and the version dialog. Each test starts from the screen as opened by
''' ScreenTest.
''' </summary>
Public Class StartTests
    Inherits ScreenTest

    <Fact>
    Public Sub MenuOpensScreenWithCablewayNameFromDataFile()
        ' The name comes from the data file loaded at start-up, not from the form.
        Assert.Equal("サンプル索道", frm.lblSakudoumei.Text)
        Assert.True(frm.Visible)
        ' Opening the screen hides the menu.
        Assert.False(FrmMenu1.Visible)
        Assert.True(frm.rdoKgf.Checked)
        Assert.Equal("", frm.txtNo.Text & frm.cmbType.Text & frm.txth2.Text)
    End Sub

    <Fact>
    Public Sub PreviousReturnsToMenuWhoseExitClosesIt()
        frm.btnPre.PerformClick()
        Assert.True(FrmMenu1.Visible)
        Assert.False(frm.Visible)
        ' Exit closes the main menu form, which disposes it.
        FrmMenu1.btnExit.PerformClick()
        Assert.True(FrmMenu1.IsDisposed)
    End Sub

    <Fact>
    Public Sub HelpShowsVersionDialog()
        ' ModalAnswer also catches ordinary modal forms, so Box can be checked for its type.
        Using answer As New ModalAnswer(DialogResult.OK)
            frm.tsmVersion.PerformClick()
            Assert.IsType(Of dlgVersion)(answer.Box)
            Assert.StartsWith("バージョン ", CType(answer.Box, dlgVersion).lblVersion.Text)
        End Using
    End Sub
End Class
