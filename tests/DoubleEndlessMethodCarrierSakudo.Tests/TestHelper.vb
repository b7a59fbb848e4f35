<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens the support-load screen as the program does: its start-up data loading, then the main
''' menu's button. Disposes both forms after each test.
''' </summary>
Public MustInherit Class ScreenTest
    Implements IDisposable
    Protected frm As FrmShityuKaju = OpenScreen()

    Friend Shared Function OpenScreen() As FrmShityuKaju
        LoadData()
        FrmMenu1 = New FrmMenu
        FrmMenu1.Show()
        FrmMenu1.btnShityuKaju.PerformClick()
        Return FrmMenu1.ShityuKaju
    End Function

    Protected Sub Input(ByVal type As Integer, ByVal angle As String, ByVal s1 As String, ByVal s2 As String, ByVal h1 As String, ByVal h2 As String)
        frm.txtNo.Text = "1"
        frm.cmbType.SelectedIndex = type - 1
        frm.txtAngle.Text = angle
        frm.txtS1.Text = s1
        frm.txtS2.Text = s2
        frm.txth1.Text = h1
        frm.txth2.Text = h2
    End Sub

    Protected Function Results() As String
        Return String.Join(" ", frm.lblVs.Text, frm.lblVsb.Text, frm.lblHys.Text, frm.lblHx.Text, frm.lblHxb.Text, frm.lblTani1.Text)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        frm.Dispose()
        FrmMenu1.Dispose()
    End Sub
End Class

''' <summary>
''' Answers the next modal box or dialog: runs the action on it, then closes it with the result.
''' Keeps the box and its message text. The box must come while this object lives.
''' </summary>
Public Class ModalAnswer
    Implements IDisposable
    Public Box As Form
    Public Text As String
    Private WithEvents m_timer As New Timer With {.Interval = 50}
    Private m_result As DialogResult
    Private m_action As Action(Of Form)

    Public Sub New(ByVal result As DialogResult, Optional ByVal action As Action(Of Form) = Nothing)
        m_result = result
        m_action = action
        m_timer.Start()
    End Sub

    Private Sub m_timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles m_timer.Tick
        Dim modal As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal)
        If modal Is Nothing Then Exit Sub
        m_timer.Stop()
        Box = modal
        'Mono's message box keeps its text in a private field
        Dim field = modal.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Text = If(field Is Nothing, modal.Text, field.GetValue(modal))
        If m_action IsNot Nothing Then m_action(modal)
        modal.DialogResult = m_result
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m_timer.Stop()
        m_timer.Dispose()
    End Sub
End Class
