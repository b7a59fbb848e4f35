''' <summary>
''' Exercises the support-load screen's input handling: required-field and range messages, the exit,
''' clear-all and main-menu prompts, the clipboard menu items and the help panel. CheckScope and
''' scope_KeyPress are also called directly with single values. Every test starts from a freshly
''' opened screen supplied by ScreenTest. A ModalAnswer must be alive before the click that raises a
''' box, because the box blocks until the answer's timer closes it.
''' </summary>
Public Class InputTests
    Inherits ScreenTest

    <Fact>
    Public Sub CalcNamesFirstEmptyFieldAndFocusesIt()
        ' S2 and h2 are both left empty, but only S2 is named, so the check stops at the first
        ' empty field in screen order.
        Input(2, "5", "150", "", "40.2", "")
        Using answer As New ModalAnswer(DialogResult.OK)
            frm.btnNext.PerformClick()
            Assert.Equal("長径間側径間長が入力されていません。", answer.Text)
        End Using
        ' After the message, focus moves to the missing field so it can be filled in.
        Assert.Same(frm.txtS2, frm.ActiveControl)
        Assert.True(frm.txtS2.Enabled)
    End Sub

    <Fact>
    Public Sub CloseAsksAndNoStays()
        Using answer As New ModalAnswer(DialogResult.No)
            ' Closing the form raises the exit prompt, and answering No cancels the close.
            frm.Close()
            Assert.Equal("プログラムを終了しますか？", answer.Text)
        End Using
        Assert.True(frm.Visible)
    End Sub

    'Application.Exit leaves later modal loops of its AppDomain broken, so this runs in its own
    <Fact>
    Public Sub ExitYesEndsProgram()
        ' The new domain gets the current setup so it loads the same assemblies; its static state,
        ' including FrmMenu1, is separate from this one's.
        Dim domain As AppDomain = AppDomain.CreateDomain("exit", Nothing, AppDomain.CurrentDomain.SetupInformation)
        domain.DoCallBack(AddressOf ExitYes)
        ' Form objects cannot cross domains, so the outcome comes back as a Boolean stored with
        ' SetData.
        Assert.Equal(True, domain.GetData("ended"))
        AppDomain.Unload(domain)
    End Sub

    Private Shared Sub ExitYes()
        Dim screen As FrmShityuKaju = OpenScreen()
        Using New ModalAnswer(DialogResult.Yes)
            screen.tsmExit.PerformClick()
        End Using
        ' Exit counts as ended only if both the screen and the menu were disposed.
        AppDomain.CurrentDomain.SetData("ended", screen.IsDisposed AndAlso FrmMenu1.IsDisposed)
    End Sub

    <Fact>
    Public Sub AllClearYesEmptiesInputsNoKeepsThem()
        Input(2, "5", "150", "250", "40.2", "-44.1")
        Using New ModalAnswer(DialogResult.No)
            frm.tsmAllInputClear.PerformClick()
        End Using
        ' Answering No must leave every value in place; one field is enough to show it.
        Assert.Equal("5", frm.txtAngle.Text)
        Using New ModalAnswer(DialogResult.Yes)
            frm.tsmAllInputClear.PerformClick()
        End Using
        Assert.Equal("", frm.txtNo.Text & frm.txtAngle.Text & frm.txtS1.Text & frm.txtS2.Text & frm.txth1.Text & frm.txth2.Text)
        ' Clearing also deselects the support type, which leaves index -1.
        Assert.Equal(-1, frm.cmbType.SelectedIndex)
    End Sub

    <Fact>
    Public Sub MainMenuYesGoesToMenuNoStays()
        Using answer As New ModalAnswer(DialogResult.No)
            frm.btnMain.PerformClick()
            Assert.Equal("メインメニューへ戻りますか？", answer.Text)
        End Using
        ' No keeps the screen open; Yes hides it and shows the menu again.
        Assert.True(frm.Visible)
        Using New ModalAnswer(DialogResult.Yes)
            frm.btnMain.PerformClick()
        End Using
        Assert.False(frm.Visible)
        Assert.True(FrmMenu1.Visible)
    End Sub

    <Fact>
    Public Sub CutCopyPasteOnFocusedTextBox()
        frm.txtS1.Text = "150"
        ' The menu items act on the focused box, so each step focuses a box before copying,
        ' cutting or pasting.
        frm.txtS1.Focus()
        frm.txtS1.SelectAll()
        frm.tsmStrCopy.PerformClick()
        frm.txtS2.Focus()
        frm.tsmStrPaste.PerformClick()
        Assert.Equal("150", frm.txtS2.Text)
        frm.txtS1.Focus()
        frm.txtS1.Text = "123"
        frm.txtS1.SelectAll()
        frm.tsmStrCut.PerformClick()
        Assert.Equal("", frm.txtS1.Text)
        frm.txth1.Focus()
        frm.tsmStrPaste.PerformClick()
        Assert.Equal("123", frm.txth1.Text)
    End Sub

    <Fact>
    Public Sub MessagePanelShowsHelpWithRangeAndUnitMessage()
        ' The help panel is not exposed as a field, so it is looked up by name through all nested
        ' containers.
        Dim message As Control = frm.Controls.Find("rtxtMessage", True)(0)
        frm.txtNo.Focus()
        Assert.Contains("【入力可能範囲：1～17】", message.Text)
        frm.txth2.Focus()
        ' The range text comes from each box's scope, so decimals show as given, e.g. "-200.0".
        Assert.Contains("【入力可能範囲：-200.0～200.0】", message.Text)
        ' OnMouseEnter is protected, so reflection raises it to simulate hovering over the kN
        ' option.
        GetType(Control).GetMethod("OnMouseEnter", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm.rdoKn, {EventArgs.Empty})
        Assert.Contains("SI単位系[kN]で表示(印刷)する。", message.Text)
    End Sub

    <Fact>
    Public Sub OutOfRangeValueKeepsFocusWithRangeMessage()
        frm.txtNo.Focus()
        ' Setting Text does not go through KeyPress, so an out-of-range value can be entered
        ' directly.
        frm.txtNo.Text = "18"
        Using answer As New ModalAnswer(DialogResult.OK)
            ' Moving focus raises Validating on txtNo: 18 is above 17, so the message appears and
            ' focus stays.
            frm.txtAngle.Focus()
            Assert.Equal("支柱番号は 1～17 の範囲で入力してください。", answer.Text)
        End Using
        Assert.Same(frm.txtNo, frm.ActiveControl)
        frm.txtNo.Text = ""
        ' An empty box passes CheckScope, so after clearing it focus is allowed to move.
        frm.txtAngle.Focus()
        Assert.Same(frm.txtAngle, frm.ActiveControl)
    End Sub

    ''' <summary>
    ''' Bounds are inclusive on both ends. txtNo takes no decimals and txtS1 takes one. A minus sign
    ''' counts only at the front, and an empty value passes.
    ''' </summary>
    <Theory>
    <InlineData("txtNo", "1", True), InlineData("txtNo", "17", True), InlineData("txtNo", "0", False), InlineData("txtNo", "18", False)>
    <InlineData("txtNo", "1.5", False), InlineData("txtS1", "150.5", True), InlineData("txtS1", "150.55", False)>
    <InlineData("txtAngle", "90", True), InlineData("txtAngle", "91", False)>
    <InlineData("txtS1", "1.0", True), InlineData("txtS2", "999.0", True), InlineData("txtS1", "0.9", False), InlineData("txtS2", "999.1", False)>
    <InlineData("txth1", "-200.0", True), InlineData("txth2", "200.0", True), InlineData("txth1", "-200.1", False), InlineData("txth2", "200.1", False)>
    <InlineData("txth1", "1-2", False), InlineData("txtS1", "", True)>
    Public Sub RangeRules(ByVal name As String, ByVal value As String, ByVal ok As Boolean)
        Dim txt As TextBox = frm.Controls.Find(name, True)(0)
        txt.Text = value
        Assert.Equal(ok, frm.CheckScope(txt))
    End Sub

    <Theory>
    <InlineData("txtNo", "5", True), InlineData("txtNo", "a", False), InlineData("txtNo", ChrW(8), True)>
    <InlineData("txtNo", ".", False), InlineData("txtS1", ".", True)>
    <InlineData("txtS1", "-", False), InlineData("txth1", "-", True)>
    Public Sub KeyRules(ByVal name As String, ByVal key As Char, ByVal ok As Boolean)
        Dim e As New KeyPressEventArgs(key)
        ' Handled stays False for an accepted character: '.' only where decimals are allowed, '-'
        ' only where the minimum is negative.
        frm.scope_KeyPress(frm.Controls.Find(name, True)(0), e)
        Assert.Equal(ok, Not e.Handled)
    End Sub
End Class
