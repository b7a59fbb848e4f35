''' <summary>
''' Needs the printer stand-in (stubs/printer.sh): each job lands as a PDF in $HOME/PDF.
''' </summary>
Public Class PrintTests
    Inherits ScreenTest

    ''' <summary>
    ''' Each finished print job is expected to appear as a new PDF in this folder.
    ''' </summary>
    Private Shared ReadOnly PdfDir As String = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")

    Private Shared Function PdfFiles() As String()
        ' A missing folder counts as no files, so the first print still shows up as new.
        Return If(IO.Directory.Exists(PdfDir), IO.Directory.GetFiles(PdfDir, "*.pdf"), New String() {})
    End Function

    Private Shared Function Run(ByVal command As String, ByVal args As String) As String
        Dim info As New Diagnostics.ProcessStartInfo(command, args) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p As Diagnostics.Process = Diagnostics.Process.Start(info)
            ' Output is read to the end before waiting, so a full output pipe cannot block the
            ' child process.
            Dim output As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return output
        End Using
    End Function

    ''' <summary>
    ''' Runs the action and returns the text of each sheet that it printed
    ''' </summary>
    Private Shared Function Printed(ByVal action As Action) As List(Of String)
        ' Files that already exist are excluded, so only this action's sheets are returned.
        Dim before As String() = PdfFiles()
        action()
        ' Polls every 250 ms for up to 30 s, until the queue listed by lpstat -o is empty and at
        ' least one new PDF exists.
        For i As Integer = 1 To 120
            Threading.Thread.Sleep(250)
            If Run("lpstat", "-o").Trim() = "" AndAlso PdfFiles().Except(before).Any() Then Exit For
        Next
        ' Each new PDF is turned into text with its layout kept and written to standard output
        ' ("-"), giving one string per file.
        Return PdfFiles().Except(before).Select(Function(f) Run("pdftotext", "-layout """ & f & """ -")).ToList()
    End Function

    <Fact>
    Public Sub PrintDialogPrintsOneSheetWithNoteInScreenUnit()
        Input(2, "5", "150", "250", "40.2", "-44.1")
        frm.rdoKn.PerformClick()
        frm.btnNext.PerformClick()
        Dim sheets = Printed(Sub()
                                 ' The first click is cancelled, and Assert.Single then shows that
                                 ' it printed nothing.
                                 Using New ModalAnswer(DialogResult.Cancel)
                                     frm.btnPrint.PerformClick()
                                 End Using
                                 Using New ModalAnswer(DialogResult.OK, Sub(dlg)
                                                                            ' The note is typed and the dialog's own Print
                                                                            ' button does the printing; the answer only closes
                                                                            ' the dialog afterwards.
                                                                            CType(dlg, dlgTyuusyaku).txtTyuusyaku.Text = "注釈テスト"
                                                                            CType(dlg, dlgTyuusyaku).btnPrint.PerformClick()
                                                                        End Sub)
                                     frm.btnPrint.PerformClick()
                                 End Using
                             End Sub)
        Dim sheet As String = Assert.Single(sheets)
        ' The values are in kN because the screen unit was kN; 9.68 is Hxb.
        For Each expected In {"支柱の荷重計算", "サンプル索道", "注釈テスト", "2： 中間柱", "250 [m]", "-44.1 [m]", "13.35 [kN]", "3.70 [kN]", "0.96 [kN]", "9.68 [kN]"}
            Assert.Contains(expected, sheet)
        Next
    End Sub

    <Fact>
    Public Sub AllPrintListsFinishedCalcAndPrintsInChosenUnit()
        ' An end support with θ = 0, the same case KeisanRuleTests checks in kgf.
        Input(1, "0", "30", "300", "20", "60")
        frm.btnNext.PerformClick()
        Dim listed As String = ""
        Dim sheets = Printed(Sub()
                                 Using New ModalAnswer(DialogResult.OK, Sub(dlg)
                                                                            Dim allPrint = CType(dlg, FrmAllPrint)
                                                                            ' The list holds only finished calculations, so it
                                                                            ' must name exactly the one just run.
                                                                            listed = String.Join(",", allPrint.lstCalc.Items.Cast(Of String))
                                                                            ' The all-print dialog has its own unit choice,
                                                                            ' separate from the screen's kgf setting.
                                                                            allPrint.rdoKn.Checked = True
                                                                            allPrint.btnPrint.PerformClick()
                                                                        End Sub)
                                     frm.btnAllPrint.PerformClick()
                                 End Using
                             End Sub)
        Assert.Equal("支柱の荷重計算", listed)
        Dim sheet As String = Assert.Single(sheets)
        ' Each value is the kgf result times 0.00980665: 3305.38 → 32.41 (Vs), 410.82 → 4.03
        ' (SHYSE) and 57.024 → 0.56 (Hx).
        For Each expected In {"1： 両端柱", "300 [m]", "32.41 [kN]", "4.03 [kN]", "0.56 [kN]"}
            Assert.Contains(expected, sheet)
        Next
    End Sub
End Class
