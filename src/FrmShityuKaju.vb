' Input and result form for the 支柱 calculation. The user enters a column number, a type, a
' horizontal angle, two span lengths and two height differences. These are copied into the shared
' g_sShityuJoken structure, and ModShityuKeisan computes both the SI and the CGS results from
' them. The result labels then read g_sShityuKekkaSI or g_sshityukekkaCGS according to the kgf/kN
' radio buttons, so switching units only redisplays values. setInputBox swaps between an editing
' state, with inputs enabled and printing off, and a locked result state; resultSI and resultCGS
' treat an enabled btnPrint as the sign that results exist.
Imports PLCMessage.S008DblEndless

Public Class FrmShityuKaju
    ''' <summary>
    ''' 計算開始しているか？
    ''' </summary>
    Public CalStart As Boolean

    Private m_unitType As Integer

    ''' <summary>
    ''' 共通メニューボタン押下時の動作
    ''' </summary>
    Private Sub menuBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click, btnMain.Click, btnPrint.Click, btnReSetting.Click, btnAllPrint.Click, btnPre.Click, tsmCalc.Click
        ' Tags are the designer's strings "1" to "6" and are compared late-bound with the Integer
        ' cases. tsmCalc has Tag "1", so ファイル → 計算開始 runs the same steps as 計算.
        Select Case sender.tag
            Case 1  '計算実行
                Dim errCtrl As Control = Nothing
                ' CheckUninput hands back, through errCtrl, the first empty TextBox or ComboBox in
                ' tab order, so focus and the message land on that control and nothing is locked
                ' or calculated.
                If CheckUninput(errCtrl) = False Then
                    errCtrl.Focus()
                    MSG_InputCheck(errCtrl)
                    Exit Sub
                End If
                CalStart = False
                ' Locking the inputs first also enables btnPrint, which resultSI and resultCGS
                ' require before they fill any label.
                setInputBox(False)
                startCalc(CalStart)
                '計算処理が終了したか
                PINF_setCalcFin(calcType.SHITU, True)
                If CalStart Then
                    ' Both unit systems have already been computed, so only the checked radio
                    ' button decides which set is shown.
                    If rdoKgf.Checked Then
                        resultCGS()
                    Else
                        resultSI()
                    End If
                End If
            Case 2  '前へ ※非表示すれば呼ばれないハズ
                Owner.Show()
                Me.Hide()
            Case 3  '印刷
                Dim dlg As New dlgTyuusyaku
                If rdoKgf.Checked Then
                    ' True makes the dialog use kgf (CGS) and False kN (SI), matching the radio
                    ' button.
                    dlg.TaniServe(True, calcType.SHITU)
                Else
                    dlg.TaniServe(False, calcType.SHITU)
                End If
                dlg.ShowDialog()
                dlg.Dispose()

            Case 4  'メインメニュー
                If MSG_MainMenuRe() = MsgBoxResult.No Then Exit Sub

                ' FrmMenu1 is created on first use and reused afterwards; this form is only
                ' hidden, so its inputs survive a return to it.
                If FrmMenu1 Is Nothing Then
                    FrmMenu1 = New FrmMenu
                End If
                Me.Hide()
                FrmMenu1.Show()
            Case 5  '再設定
                ' Unlocks the inputs, disables printing and blanks the result labels, so a new
                ' calculation must be run before printing again.
                setInputBox(True)
            Case 6  '一括印刷
                Dim allPrint As FrmAllPrint
                allPrint = New FrmAllPrint
                allPrint.ShowDialog(Me)
                allPrint.Dispose()
        End Select
    End Sub
    ''' <summary>
    ''' メニューストリップをクリックした場合の動作
    ''' </summary>
    Private Sub menuStrip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmExit.Click, tsmAllInputClear.Click, tsmStrCopy.Click, tsmStrCut.Click, tsmStrPaste.Click
        ' Each case compares the sender's Name, read late-bound, with a menu item's Name.
        Select Case sender.name
            Case tsmExit.Name
                '終了するか
                Me.Close()
            Case tsmCalc.Name
                CalStart = False
                startCalc(CalStart)
                If CalStart Then
                    If rdoKgf.Checked Then
                        resultCGS()
                    Else
                        resultSI()
                    End If
                    btnPrint.Enabled = True
                End If
            Case tsmAllInputClear.Name
                If MSG_AllClear() = DialogResult.Yes Then
                    AllClear()
                End If
            Case tsmStrCopy.Name
                ' Copy, cut and paste act only when the focused control is a TextBox; otherwise
                ' the item does nothing.
                Dim obj As Object = Me.ActiveControl
                If TypeOf obj Is TextBox Then
                    Dim txt As TextBox = CType(obj, TextBox)
                    txt.Copy()
                End If
            Case tsmStrCut.Name
                Dim obj As Object = Me.ActiveControl
                If TypeOf obj Is TextBox Then
                    Dim txt As TextBox = CType(obj, TextBox)
                    txt.Cut()
                End If
            Case tsmStrPaste.Name
                Dim obj As Object = Me.ActiveControl
                If TypeOf obj Is TextBox Then
                    Dim txt As TextBox = CType(obj, TextBox)
                    txt.Paste()
                End If
        End Select
    End Sub
    ''' <summary>
    ''' 計算処理
    ''' </summary>
    ''' <param name="KeisanStart"></param>
    ''' <remarks></remarks>
    Private Sub startCalc(ByVal KeisanStart As Boolean)

        '設計条件を構造体にコピー
        setJoken()

        ' Both result sets are computed from the same g_sShityuJoken on every run, which is why
        ' the unit buttons never need a recalculation.
        Call ModShityuKeisan.ShityuKeisanSI()
        Call ModShityuKeisan.ShityuKeisanCGS()

        ' The ByVal parameter is only a local copy, so callers read CalStart afterwards.
        KeisanStart = True
        CalStart = KeisanStart
    End Sub
    ''' <summary>
    ''' 入力BOXのEnabled変更
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub setInputBox(ByVal enable As Boolean)
        '再設定ボタンは逆に設定
        btnReSetting.Enabled = Not enable

        ' btnNext and tsmCalc start a calculation, so they are enabled together with the input
        ' boxes.
        btnNext.Enabled = enable
        tsmCalc.Enabled = enable

        txtNo.Enabled = enable
        cmbType.Enabled = enable
        txtAngle.Enabled = enable
        txtS1.Enabled = enable
        txtS2.Enabled = enable
        txth1.Enabled = enable
        txth2.Enabled = enable

        ' Printing is offered only in the locked state, that is, after a calculation.
        btnPrint.Enabled = Not enable
        btnAllPrint.Enabled = Not enable
        tsmAllInputClear.Enabled = enable

        ' Result labels are cleared only when unlocking, so old results never sit beside editable
        ' inputs.
        If enable Then
            lblVs.Text = ""
            lblVsb.Text = ""

            lblHys.Text = ""
            lblHx.Text = ""
            lblHxb.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' 設計条件を構造体セット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub setJoken()
        '計算処理
        '設計条件を構造体にコピー
        g_sShityuJoken.SNO = CDbl(txtNo.Text)
        ' The combo index is shifted to 1-based: index 0 gives SS = 1 and index 1 gives SS = 2,
        ' matching the help text's 1: 両端柱 and 2: 中間柱.
        g_sShityuJoken.SS = cmbType.SelectedIndex + 1
        ' CDbl throws on text that is not a number; CheckUninput only ensures that the boxes are
        ' not empty.
        g_sShityuJoken.SSITA = CDbl(txtAngle.Text)
        g_sShityuJoken.SSW = CDbl(txtS1.Text)
        g_sShityuJoken.SSO = CDbl(txtS2.Text)
        g_sShityuJoken.SHW = CDbl(txth1.Text)
        g_sShityuJoken.SHO = CDbl(txth2.Text)
    End Sub
    ''' <summary>
    ''' フォームの表示設定処理
    ''' </summary>
    ''' <param name="owner"></param>
    ''' <remarks></remarks>
    Public Overloads Sub show(owner As IWin32Window)
        '単位をCGSに設定しておく
        rdoKgf.Checked = True
        ' False selects the [kgf] captions to match the kgf radio button just checked.
        resultTaniChange(False)

        ' The form opens in the editing state with printing disabled, so a radio click before any
        ' calculation changes only the unit captions.
        Me.setInputBox(True)

        btnPrint.Enabled = False

        '計算結果ラベルのクリア
        Call CalLabelClear()

        '全てのコントロールをクリア
        Call AllClear()

        '索道名表示
        Call Sakudoumei()

        ' Shows the form modelessly with the given owner, which the 前へ branch of menuBtn_Click
        ' uses.
        MyBase.Show(owner)
    End Sub
    ''' <summary>
    ''' コントロールクリア
    ''' </summary>
    Private Sub AllClear(Optional ByVal conf As Boolean = False)
        ' With the default conf = False no confirmation is asked; the menu handler asks before
        ' calling.
        If conf AndAlso MSG_AllClear() = DialogResult.No Then Exit Sub
        Dim List As List(Of Control)
        List = getAllControls()
        For Each Ctrl As Control In List
            If TypeOf Ctrl Is TextBox OrElse TypeOf Ctrl Is TextBox Then
                Dim txt As TextBox = CType(Ctrl, TextBox)
                txt.Text = ""
            ElseIf TypeOf Ctrl Is ComboBox Then
                Dim cmb As ComboBox = CType(Ctrl, ComboBox)
                ' An index of -1 leaves the combo text empty, so CheckUninput reports it until a
                ' type is chosen again.
                cmb.SelectedIndex = -1
            End If
        Next
    End Sub
    Private Sub FrmShityuKaju_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        '終了するか
        If e.CloseReason = CloseReason.UserClosing Then
            ' Only closes started by the user ask: Yes ends the whole application, No cancels the
            ' close, and any other answer lets just this form close.
            Dim result As DialogResult = MSG_ProgramExit()
            If result = Windows.Forms.DialogResult.Yes Then
                Application.Exit()
            ElseIf result = Windows.Forms.DialogResult.No Then
                e.Cancel = True
            End If
        End If
    End Sub

    Public Function GetAllControls() As List(Of Control)
        Dim ctrls As New List(Of Control)
        ' Starts after the form itself and collects each control in tab order until GetNextControl
        ' returns Nothing.
        Dim cnt As Control = GetNextControl(Me, True)
        Do
            ctrls.Add(cnt)
            cnt = GetNextControl(cnt, True)
        Loop Until cnt Is Nothing
        Return ctrls
    End Function

    Public Function CheckUninput(ByRef errCtrl As Control) As Boolean

        Dim ctrls As List(Of Control)
        Dim ret As Boolean
        ctrls = GetAllControls()

        ret = True
        ' Stops at the first blank control, so errCtrl names the earliest missing input; when
        ' everything is filled, errCtrl is left as the caller passed it.
        For Each Ctrl As Control In ctrls
            If TypeOf Ctrl Is TextBox OrElse TypeOf Ctrl Is TextBox Then
                Dim txt As TextBox = CType(Ctrl, TextBox)
                If txt.Text = "" Then
                    errCtrl = Ctrl
                    ret = False
                    Exit For
                End If
            ElseIf TypeOf Ctrl Is ComboBox Then
                Dim cmb As ComboBox = CType(Ctrl, ComboBox)
                If cmb.Text = "" Then
                    errCtrl = Ctrl
                    ret = False
                    Exit For
                End If
            End If
        Next
        Return ret
    End Function
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Fills every input with a fixed sample set: number 1, the second combo item (SS = 2),
        ' angle 5, spans 150 and 250, and heights 40.2 and -44.1, each converted to text by the
        ' assignment.
        txtNo.Text = 1
        cmbType.SelectedIndex = 1
        txtAngle.Text = 5
        txtS1.Text = 150
        txtS2.Text = 250
        txth1.Text = 40.2
        txth2.Text = -44.1
    End Sub
    ''' <summary>
    ''' 結果の表示（SI単位系）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub resultSI()
        '計算結果を表示
        Call resultTaniChange(True)
        ' btnPrint is enabled only in the locked result state, so before any calculation this
        ' updates the unit captions and leaves the labels empty.
        If Not btnPrint.Enabled Then
            '印刷できないならまだ計算してない
            Exit Sub
        End If
        ' The format shows at least one integer digit and exactly two decimals: 3.14159 shows as
        ' 3.14 and 0.5 as 0.50.
        lblVs.Text = Format(g_sShityuKekkaSI.SVS, "##0.00")
        lblVsb.Text = Format(g_sShityuKekkaSI.SVSB, "##0.00")

        ' SS = 1 shows SHYSE; any other type shows SHYSC.
        Select Case g_sShityuJoken.SS
            Case 1
                lblHys.Text = Format(g_sShityuKekkaSI.SHYSE, "##0.00")
            Case Else
                lblHys.Text = Format(g_sShityuKekkaSI.SHYSC, "##0.00")
        End Select

        lblHx.Text = Format(g_sShityuKekkaSI.SHX, "##0.00")
        lblHxb.Text = Format(g_sShityuKekkaSI.SHXB, "##0.00")
    End Sub
    ''' <summary>
    ''' 結果の表示（CGS単位系）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub resultCGS()
        Call resultTaniChange(False)
        If Not btnPrint.Enabled Then
            '印刷できないならまだ計算してない
            Exit Sub
        End If
        ' Same layout as resultSI, but the values come from the CGS result structure.
        lblVs.Text = Format(g_sshityukekkaCGS.SVS, "##0.00")
        lblVsb.Text = Format(g_sshityukekkaCGS.SVSB, "##0.00")

        Select Case g_sShityuJoken.SS
            Case 1
                lblHys.Text = Format(g_sshityukekkaCGS.SHYSE, "##0.00")
            Case Else
                lblHys.Text = Format(g_sshityukekkaCGS.SHYSC, "##0.00")
        End Select

        lblHx.Text = Format(g_sshityukekkaCGS.SHX, "##0.00")
        lblHxb.Text = Format(g_sshityukekkaCGS.SHXB, "##0.00")
    End Sub
    ''' <summary>
    ''' 計算結果のクリア
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalLabelClear()
        lblVs.Text = ""
        lblVsb.Text = ""

        ' Both branches blank the same label, so the column type makes no difference here.
        Select Case g_sShityuJoken.SS
            Case 1
                lblHys.Text = ""
            Case Else
                lblHys.Text = ""
        End Select
        lblHx.Text = ""
        lblHxb.Text = ""
    End Sub

    ''' <summary>
    ''' Clicking a unit radio button redisplays the stored results; nothing is recalculated.
    ''' </summary>
    Private Sub rdoKgf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoKgf.Click
        Call resultCGS()
    End Sub
    Private Sub rdoKn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoKn.Click
        Call resultSI()
    End Sub

    Private Sub Sakudoumei()
        ' Reads the first row of the 索道名 table in DS, so the table must hold at least one row when
        ' the form is shown.
        lblSakudoumei.Text = DS.Tables("索道名").Rows(0).Item("索道名")
    End Sub

    Private Sub tsmVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmVersion.Click
        Dim frm As New dlgVersion
        frm.ShowDialog()
    End Sub
    ''' <summary>
    ''' 単位変更
    ''' </summary>
    ''' <param name="unitType"></param>
    ''' <remarks></remarks>
    Private Sub resultTaniChange(ByVal unitType As Boolean)
        If Not unitType Then
            ' Both unit captions always change together.
            lblTani1.Text = "[kgf]"
            lblTani2.Text = "[kgf]"
        Else
            lblTani1.Text = "[kN]"
            lblTani2.Text = "[kN]"
        End If
    End Sub

    Private Sub rdoKgf_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoKgf.MouseEnter, rdoKn.MouseEnter

        Dim msg As String = ""
        ' Hovering over either radio button replaces the message box text with a description of
        ' its unit system.
        Select Case sender.name
            Case rdoKgf.Name
                msg &= "  <<表示(印刷)単位の切替>>" & Environment.NewLine & Environment.NewLine
                msg &= "  CGS単位系[kgf]で表示(印刷)する。"
            Case rdoKn.Name
                msg &= "  <<表示(印刷)単位の切替>>" & Environment.NewLine & Environment.NewLine
                msg &= "  SI単位系[kN]で表示(印刷)する。"
        End Select
        rtxtMessage.Text = msg
    End Sub

    Private Sub FrmShityuKaju_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Help texts and input ranges are registered once at load, not on each call to show.
        setHelpMsg()
        setInputScope()
    End Sub

    Private Sub setHelpMsg()
        SetCtrMsg(rdoKgf, "  <<単位系>>" & vbCrLf & vbCrLf & _
                          "  印刷の単位系を【CGS単位系】に切り替えます。", Nothing)
        SetCtrMsg(rdoKn, "  <<単位系>>" & vbCrLf & vbCrLf & _
                         "  印刷の単位系を【SI単位系】に切り替えます。", Nothing)
        SetCtrMsg(txtNo, "  <<支柱番号>>" & vbCrLf & vbCrLf & _
            "  支柱番号を入力" & vbCrLf & _
            "  【入力可能範囲：$MIN$～$MAX$】", Nothing)
        SetCtrMsg(cmbType, "  <<支柱種別>>" & vbCrLf & vbCrLf & _
                          "　支柱種別を選択" & vbCrLf & _
                          "  【選択項目】" & vbCrLf & _
                          "     1: 両端柱" & vbCrLf & _
                          "     2: 中間柱", Nothing)
        SetCtrMsg(txtAngle, "  <<水平角度>>" & vbCrLf & vbCrLf & _
                            "　水平角度を入力" & vbCrLf & _
                            "  【入力可能範囲：$MIN$～$MAX$】", Nothing)
        SetCtrMsg(txtS1, "  <<短径間側径間長>>" & vbCrLf & _
                         "　短径間側径間長を入力" & vbCrLf & vbCrLf & _
                         "  両端柱の場合は、アンカーまでの水平距離" & vbCrLf & _
                         "  【入力可能範囲：$MIN$～$MAX$】", Nothing)
        SetCtrMsg(txtS2, "  <<長径間側径間長>>" & vbCrLf & vbCrLf & _
                         "　長径間側径間長を入力" & vbCrLf & _
                         "  【入力可能範囲：$MIN$～$MAX$】", Nothing)
        SetCtrMsg(txth1, "  <<短径間側支持点高低差>>" & vbCrLf & vbCrLf & _
                         "　短径間側支持点高低差を入力" & vbCrLf & _
                         "  検討する支柱より高い場合はマイナス" & vbCrLf & _
                         "  両端柱の場合は、索取り付けまでの垂直距離" & vbCrLf & _
                         "  【入力可能範囲：$MIN$～$MAX$】", Nothing)
        SetCtrMsg(txth2, "  <<長径間側支持点高低差>>" & vbCrLf & vbCrLf & _
                         "　長径間側支持点高低差を入力" & vbCrLf & _
                         "  検討する支柱より高い場合はマイナス" & vbCrLf & _
                         "  【入力可能範囲：$MIN$～$MAX$】", Nothing)
    End Sub
    ''' <summary>
    ''' Overrides the base form's message output so that help texts appear in rtxtMessage, the same
    ''' box the radio hover text uses.
    ''' </summary>
    Protected Overrides Sub helpMsg(ByVal message As String)
        rtxtMessage.Text = message
    End Sub

    '入力の範囲
    Private Sub setInputScope()
        ' Bounds are passed as text: column number 1 to 17, angle 0 to 90, spans 1.0 to 999.0 and
        ' height differences -200.0 to 200.0. The second argument is 0 for the two whole-number
        ' fields and 1 for the others.
        setScope_CGS(txtNo, 0, "1", "17", 0, Nothing, Nothing)
        setScope_CGS(txtAngle, 0, "0", "90", 0, Nothing, Nothing)
        setScope_CGS(txtS1, 1, "1.0", "999.0", 0, Nothing, Nothing)
        setScope_CGS(txtS2, 1, "1.0", "999.0", 0, Nothing, Nothing)
        setScope_CGS(txth1, 1, "-200.0", "200.0", 0, Nothing, Nothing)
        setScope_CGS(txth2, 1, "-200.0", "200.0", 0, Nothing, Nothing)

    End Sub
End Class
