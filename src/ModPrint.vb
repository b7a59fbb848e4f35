''' <summary>
''' 計算書の印刷
''' </summary>
Public Module ModPrint
    ''' <summary>
    ''' 計算書を既定のプリンタへ1つの印刷ジョブで印刷する（1ページに1つの計算）
    ''' </summary>
    Public Sub PrintSheets(ByVal types As List(Of calcType), ByVal isKgf As Boolean, ByVal tyuusyaku As String)
        ' Index of the next calculation to draw; the PrintPage lambda captures it and advances it
        ' across the pages of the one job.
        Dim page As Integer = 0
        Using doc As New PrintDocument
            ' PaperSize takes hundredths of an inch: 827 × 1169 is 8.27 × 11.69 in, an A4 sheet.
            doc.DefaultPageSettings.PaperSize = New PaperSize("A4", 827, 1169)
            AddHandler doc.PrintPage, _
                Sub(sender As Object, e As PrintPageEventArgs)
                    Select Case types(page)
                        Case calcType.SHITU
                            DrawShityuSheet(e.Graphics, isKgf, tyuusyaku)
                    End Select
                    page += 1
                    ' With two types, page becomes 1 after the first sheet and another page
                    ' follows; at 2 the job stops.
                    e.HasMorePages = page < types.Count
                End Sub
            doc.Print()
        End Using
    End Sub

    ''' <summary>
    ''' 支柱の荷重計算書（設計条件と計算結果）
    ''' </summary>
    Public Sub DrawShityuSheet(ByVal g As Graphics, ByVal isKgf As Boolean, ByVal tyuusyaku As String)
        ' The unit decides which stored result set is drawn, so that set must have been calculated
        ' already.
        Dim kekka As ShityuKekka = If(isKgf, g_sshityukekkaCGS, g_sShityuKekkaSI)
        Dim tani As String = If(isKgf, " [kgf]", " [kN]")
        ' An end support (SS = 1) shows SHYSE; any other type shows SHYSC.
        Dim hys As Double = If(g_sShityuJoken.SS = 1, kekka.SHYSE, kekka.SHYSC)
        ' Each row is a label and a value. The cableway name comes from the first row of the 索道名
        ' table. "##0.00" keeps two decimals and a leading zero, so 0.9597 prints as "0.96".
        Dim rows As String(,) = { _
            {"索道名 ：", DS.Tables("索道名").Rows(0).Item("索道名")}, _
            {"注釈 ：", tyuusyaku}, _
            {"", ""}, _
            {"【設計条件】", ""}, _
            {"支柱番号", g_sShityuJoken.SNO}, _
            {"支柱種別", If(g_sShityuJoken.SS = 1, "1： 両端柱", "2： 中間柱")}, _
            {"水平角度 θ", g_sShityuJoken.SSITA & " [°]"}, _
            {"短径間側径間長 S1", g_sShityuJoken.SSW & " [m]"}, _
            {"長径間側径間長 S2", g_sShityuJoken.SSO & " [m]"}, _
            {"短径間側支持点高低差 h1", g_sShityuJoken.SHW & " [m]"}, _
            {"長径間側支持点高低差 h2", g_sShityuJoken.SHO & " [m]"}, _
            {"", ""}, _
            {"【計算結果】", ""}, _
            {"垂直荷重 作業時 Vs", Format(kekka.SVS, "##0.00") & tani}, _
            {"垂直荷重 暴風時 Vsb", Format(kekka.SVSB, "##0.00") & tani}, _
            {"水平縦荷重 作業時 Hys", Format(hys, "##0.00") & tani}, _
            {"水平横荷重 作業時 Hx", Format(kekka.SHX, "##0.00") & tani}, _
            {"水平横荷重 暴風時 Hxb", Format(kekka.SHXB, "##0.00") & tani}}

        Using titleFont As New Font("ＭＳ ゴシック", 18), font As New Font("ＭＳ ゴシック", 11)
            g.DrawString("支柱の荷重計算", titleFont, Brushes.Black, 80, 80)
            For i As Integer = 0 To rows.GetUpperBound(0)
                ' Rows are 28 units apart starting at y = 150, so the 18th row sits at 150 + 17 ×
                ' 28 = 626. Labels are at x = 80 and values at x = 400.
                g.DrawString(rows(i, 0), font, Brushes.Black, 80, 150 + i * 28)
                g.DrawString(rows(i, 1), font, Brushes.Black, 400, 150 + i * 28)
            Next
        End Using
    End Sub
End Module
