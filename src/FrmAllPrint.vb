''' <summary>
''' 一括印刷（計算が終了したものを全て印刷する）
''' </summary>
Public Class FrmAllPrint
    ''' <summary>
    ''' Kept in the same order as the lstCalc items and passed whole to PrintSheets, which prints
    ''' one page per entry.
    ''' </summary>
    Private m_types As New List(Of calcType)

    Private Sub FrmAllPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If PINF_getCalcFin(calcType.SHITU) Then
            m_types.Add(calcType.SHITU)
            lstCalc.Items.Add("支柱の荷重計算")
        End If
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' All-print sends an empty note and uses this dialog's own unit choice.
        PrintSheets(m_types, rdoKgf.Checked, "")
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
