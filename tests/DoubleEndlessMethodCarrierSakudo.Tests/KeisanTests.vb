''' <summary>
''' Runs the support-load calculation from the screen and compares the labels with worked results,
''' including unit switching and resetting. KeisanRuleTests calls the calculation module without any
''' form. It fills g_sShityuJoken directly, runs ShityuKeisanCGS or ShityuKeisanSI, and checks
''' single fields. Both classes rely on shared module state, which is why the helper clears the
''' previous CGS result before each run.
''' </summary>
Public Class KeisanTests
    Inherits ScreenTest

    <Fact>
    Public Sub CalcIntermediateSupportShowsWorkedExampleAndLocksInputs()
        Input(2, "5", "150", "250", "40.2", "-44.1")
        frm.btnNext.PerformClick()
        ' The order is Vs, Vsb, Hys, Hx, Hxb, then the unit. For an intermediate support, Hys is
        ' the SHYSC value.
        Assert.Equal("1361.76 376.83 97.73 324.37 986.83 [kgf]", Results())
        Assert.False(frm.txtS1.Enabled)
        Assert.True(frm.btnReSetting.Enabled AndAlso frm.btnPrint.Enabled AndAlso frm.btnAllPrint.Enabled)
    End Sub

    <Fact>
    Public Sub MenuCalcEndSupportInKnShowsWorkedExample()
        Input(1, "5", "150", "250", "40.2", "-44.1")
        ' Choosing kN before calculating makes the first display come from the SI result set.
        frm.rdoKn.PerformClick()
        frm.tsmCalc.PerformClick()
        Assert.Equal("12.63 2.98 0.76 3.19 9.69 [kN]", Results())
    End Sub

    <Fact>
    Public Sub MenuCalcWithEmptyFieldOnlyShowsMessage()
        Using answer As New ModalAnswer(DialogResult.OK)
            frm.tsmCalc.PerformClick()
            Assert.Equal("支柱番号が入力されていません。", answer.Text)
        End Using
        Assert.True(frm.txtNo.Enabled)
        ' Result labels stay empty when the calculation stops at a missing field.
        Assert.Equal("", frm.lblVs.Text)
    End Sub

    <Fact>
    Public Sub UnitSwitchReshowsSameResults()
        Input(2, "5", "150", "250", "40.2", "-44.1")
        frm.btnNext.PerformClick()
        frm.rdoKn.PerformClick()
        ' The kN values are the kgf ones times 9.80665/1000; for example, 1361.76 × 0.00980665 ≈
        ' 13.35.
        Assert.Equal("13.35 3.70 0.96 3.18 9.68 [kN]", Results())
        frm.rdoKgf.PerformClick()
        Assert.Equal("1361.76 376.83 97.73 324.37 986.83 [kgf]", Results())
    End Sub

    <Fact>
    Public Sub ResettingUnlocksInputsAndClearsResults()
        Input(2, "5", "150", "250", "40.2", "-44.1")
        frm.btnNext.PerformClick()
        frm.btnReSetting.PerformClick()
        Assert.True(frm.txtS1.Enabled AndAlso frm.btnNext.Enabled)
        Assert.False(frm.btnPrint.Enabled)
        ' With all five result labels emptied, joining them with the unit leaves five spaces
        ' before "[kgf]".
        Assert.Equal("     [kgf]", Results())
        ' Resetting keeps the inputs and only unlocks them.
        Assert.Equal("150", frm.txtS1.Text)
    End Sub
End Class

''' <summary>
''' No screen is needed here; the calculation reads and writes only the module's public structures.
''' </summary>
Public Class KeisanRuleTests
    Private Shared Function Keisan(ByVal type As Integer, ByVal sita As Double, ByVal s1 As Double, ByVal s2 As Double, ByVal h1 As Double, ByVal h2 As Double) As ModShityuKeisan.ShityuKekka
        g_sShityuJoken = New ModShityuKeisan.ShityuJoken With {.SNO = 1, .SS = type, .SSITA = sita, .SSW = s1, .SSO = s2, .SHW = h1, .SHO = h2}
        ' Clearing the old result means a field that is not recomputed would fail the assertions.
        g_sshityukekkaCGS = Nothing
        ShityuKeisanCGS()
        Return g_sshityukekkaCGS
    End Function

    'A neighbour higher than the support (negative h) takes load off it
    <Fact>
    Public Sub NegativeHeightDifferenceMeansHigherNeighbour()
        ' With h1 = -40.2 the short-side rope slopes upward, so Vs falls to 849.32, against
        ' 1361.76 for h1 = 40.2.
        Dim k = Keisan(2, 5, 150, 250, -40.2, 44.1)
        Assert.Equal(849.32, k.SVS, 2)
        Assert.Equal(33.93, k.SVSB, 2)
        Assert.Equal(11.72, k.SHYSC, 2)
    End Sub

    'The anchor rope of an end support is a straight line (no sag); θ = 0 leaves only the wind
    <Fact>
    Public Sub EndSupportAnchorIsStraightAndZeroAngleLeavesWindOnly()
        ' For an end support, the short-side rope uses the straight slope atan(20/30) with no sag
        ' term.
        Dim k = Keisan(1, 0, 30, 300, 20, 60)
        Assert.Equal(3305.38, k.SVS, 2)
        Assert.Equal(1653.12, k.SVSB, 2)
        Assert.Equal(410.82, k.SHYSE, 2)
        ' SHYSC is computed even for an end support; the screen and sheet simply show SHYSE
        ' instead.
        Assert.Equal(417.16, k.SHYSC, 2)
        ' θ = 0 makes the angle term zero, so Hx = 1.2 × 0.018 × (30 + 300)/2 × 16²/16 = 57.024,
        ' the wind term alone.
        Assert.Equal(1.2 * 16 * 0.018 * 165, k.SHX, 6)
        Assert.Equal(1.2 * 55 * 55 / 16 * 0.018 * 165, k.SHXB, 6)
    End Sub

    <Fact>
    Public Sub SiDoesNotNeedCgsFirst()
        g_sShityuJoken = New ModShityuKeisan.ShityuJoken With {.SNO = 1, .SS = 2, .SSITA = 5, .SSW = 150, .SSO = 250, .SHW = 40.2, .SHO = -44.1}
        g_sshityukekkaCGS = Nothing
        ' The SI routine runs the calculation itself, so it needs no earlier CGS run.
        ShityuKeisanSI()
        Assert.Equal(13.35, g_sShityuKekkaSI.SVS, 2)
        Assert.Equal(9.68, g_sShityuKekkaSI.SHXB, 2)
    End Sub
End Class
