Namespace Global.PLCMessage.S008DblEndless
    ''' <summary>
    ''' メッセージボックス
    ''' </summary>
    Public Module Message
        ''' <summary>
        ''' Every box shares the application title from the assembly information as its caption.
        ''' </summary>
        Private ReadOnly Property Title As String
            Get
                Return Global.DoubleEndlessMethodCarrierSakudou.My.Application.Info.Title
            End Get
        End Property

        ''' <summary>
        ''' 未入力の項目（ctrl.Tag）
        ''' </summary>
        Public Sub MSG_InputCheck(ByVal ctrl As Control)
            ' ctrl.Tag holds the field name; a box tagged 長径間側径間長 gives "長径間側径間長が入力されていません。".
            MessageBox.Show(ctrl.Tag & "が入力されていません。", Title, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Sub

        ''' <summary>
        ''' 入力範囲外の項目（ctrl.Tag）
        ''' </summary>
        Public Sub MSG_InputScope(ByVal ctrl As Control, ByVal min As String, ByVal max As String)
            ' Bounds are shown as given, e.g. "支柱番号は 1～17 の範囲で入力してください。".
            MessageBox.Show(ctrl.Tag & "は " & min & "～" & max & " の範囲で入力してください。", Title, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Sub

        Public Function MSG_MainMenuRe() As MsgBoxResult
            ' Unlike the other questions, this returns a MsgBoxResult, so callers compare it with
            ' MsgBoxResult.Yes.
            Return MsgBox("メインメニューへ戻りますか？", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Title)
        End Function

        Public Function MSG_AllClear() As DialogResult
            Return MessageBox.Show("全ての入力値をクリアしますか？", Title, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        End Function

        Public Function MSG_ProgramExit() As DialogResult
            Return MessageBox.Show("プログラムを終了しますか？", Title, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        End Function
    End Module
End Namespace
