''' <summary>
''' バージョン情報
''' </summary>
Public Class dlgVersion
    Private Sub dlgVersion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All three labels come from the assembly attributes, not from constants in this form.
        lblTitle.Text = My.Application.Info.Title
        lblVersion.Text = "バージョン " & My.Application.Info.Version.ToString
        lblCopyright.Text = My.Application.Info.Copyright
    End Sub
End Class
