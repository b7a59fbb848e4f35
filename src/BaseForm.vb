''' <summary>
''' 各画面の基本フォーム（ヘルプメッセージの表示と入力範囲のチェック）
''' </summary>
Public Class BaseForm
    Inherits Form

    ''' <summary>
    ''' 入力範囲
    ''' </summary>
    Private Structure Scope
        ''' <summary>
        ''' Digits allowed after the point. Zero makes scope_KeyPress refuse '.' and CheckScope
        ''' reject any fraction digit.
        ''' </summary>
        Dim Decimals As Integer     '小数点以下の桁数
        ''' <summary>
        ''' Min and Max stay strings so that messages show them exactly as given, e.g. "-200.0".
        ''' CDbl converts them only for comparisons.
        ''' </summary>
        Dim Min As String
        Dim Max As String
    End Structure

    ''' <summary>
    ''' Help text for each control, looked up by ctrl_Enter using the sender as the key.
    ''' </summary>
    Private m_msg As New Dictionary(Of Control, String)
    Private m_scope As New Dictionary(Of Control, Scope)

    ''' <summary>
    ''' ヘルプメッセージの表示（表示先は各画面で決める）
    ''' </summary>
    Protected Overridable Sub helpMsg(ByVal message As String)
    End Sub

    ''' <summary>
    ''' コントロールのヘルプメッセージを登録する（フォーカスを得たときに表示）
    ''' </summary>
    ''' <param name="msg">$MIN$、$MAX$ は入力範囲に置き換える</param>
    ''' <param name="subCtrl">使用しない（Nothing）</param>
    Protected Sub SetCtrMsg(ByVal ctrl As Control, ByVal msg As String, ByVal subCtrl As Object)
        m_msg(ctrl) = msg
        AddHandler ctrl.Enter, AddressOf ctrl_Enter
    End Sub

    ''' <summary>
    ''' Placeholders are filled in at focus time from m_scope, so setScope_CGS may run before or
    ''' after SetCtrMsg. With Min "1" and Max "17", "$MIN$～$MAX$" becomes "1～17".
    ''' </summary>
    Private Sub ctrl_Enter(ByVal sender As Object, ByVal e As EventArgs)
        Dim msg As String = m_msg(sender)
        If m_scope.ContainsKey(sender) Then
            msg = msg.Replace("$MIN$", m_scope(sender).Min).Replace("$MAX$", m_scope(sender).Max)
        End If
        ' The base helpMsg does nothing, so a derived form must override it for the text to
        ' appear.
        helpMsg(msg)
    End Sub

    ''' <summary>
    ''' テキストボックスの入力範囲を設定する
    ''' </summary>
    ''' <param name="decimals">小数点以下の桁数</param>
    ''' <param name="kbn">使用しない（0）</param>
    ''' <param name="minSI">使用しない（Nothing）</param>
    ''' <param name="maxSI">使用しない（Nothing）</param>
    Protected Sub setScope_CGS(ByVal ctrl As TextBox, ByVal decimals As Integer, ByVal min As String, ByVal max As String, _
                               ByVal kbn As Integer, ByVal minSI As Object, ByVal maxSI As Object)
        m_scope(ctrl) = New Scope With {.Decimals = decimals, .Min = min, .Max = max}
        ' KeyPress filters characters as they are typed; Validating checks the whole value when
        ' focus leaves.
        AddHandler ctrl.KeyPress, AddressOf scope_KeyPress
        AddHandler ctrl.Validating, AddressOf scope_Validating
    End Sub

    ''' <summary>
    ''' 数字と編集キーのほか、小数のときは「.」、マイナスを取るときは「-」だけを受け付ける
    ''' </summary>
    Friend Sub scope_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        Dim sc As Scope = m_scope(sender)
        ' Char.IsControl lets backspace and other editing characters through.
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) OrElse Char.IsControl(e.KeyChar) Then Exit Sub
        If e.KeyChar = "."c AndAlso sc.Decimals > 0 Then Exit Sub
        ' '-' is allowed only when the lower bound is negative. Its position and count are not
        ' checked here, so text such as "1-2" is left to CheckScope.
        If e.KeyChar = "-"c AndAlso CDbl(sc.Min) < 0 Then Exit Sub
        e.Handled = True
    End Sub

    ''' <summary>
    ''' 範囲外の値では、直すか空にするまでフォーカスを離さない
    ''' </summary>
    Private Sub scope_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If Not CheckScope(sender) Then
            MSG_InputScope(sender, m_scope(sender).Min, m_scope(sender).Max)
            ' Cancelling keeps focus in the box. An empty box passes CheckScope, so clearing it
            ' lets focus move.
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' 入力値が数値で、小数点以下の桁数と範囲に収まるか（空欄は未入力チェックで扱う）
    ''' </summary>
    Friend Function CheckScope(ByVal txt As TextBox) As Boolean
        Dim sc As Scope = m_scope(txt)
        Dim value As Double
        ' Empty text is accepted here; the missing-input message belongs to a separate check.
        If txt.Text = "" Then Return True
        ' Only a leading sign and a decimal point are allowed, so "1-2", thousands separators,
        ' exponents and spaces all fail.
        If Not Double.TryParse(txt.Text, Globalization.NumberStyles.AllowLeadingSign Or Globalization.NumberStyles.AllowDecimalPoint, Nothing, value) Then
            Return False
        End If
        Dim pos As Integer = txt.Text.IndexOf("."c)
        ' Counts the characters after the first '.'. With Decimals = 1, "150.55" gives 6 − 3 − 1 =
        ' 2 and fails, while "150.5" gives 1 and passes.
        If pos >= 0 AndAlso txt.Text.Length - pos - 1 > sc.Decimals Then Return False
        ' Both bounds are inclusive: in the range -200.0 to 200.0, "-200.0" passes and "-200.1"
        ' fails.
        Return value >= CDbl(sc.Min) AndAlso value <= CDbl(sc.Max)
    End Function
End Class
