''' <summary>
''' 印刷（注釈の入力）
''' </summary>
Public Class dlgTyuusyaku
    ''' <summary>
    ''' Filled by TaniServe before the dialog is shown, and read only when Print is clicked.
    ''' </summary>
    Private m_isKgf As Boolean
    Private m_type As calcType

    ''' <summary>
    ''' 印刷する単位と帳票を設定する
    ''' </summary>
    ''' <param name="isKgf">True: CGS単位系[kgf]、False: SI単位系[kN]</param>
    ''' <param name="kind">帳票</param>
    Public Sub TaniServe(ByVal isKgf As Boolean, ByVal kind As calcType)
        m_isKgf = isKgf
        m_type = kind
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Prints a single page for the chosen sheet, carrying the typed note.
        PrintSheets(New List(Of calcType) From {m_type}, m_isKgf, txtTyuusyaku.Text)
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
