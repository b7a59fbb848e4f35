<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAllPrint
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更してください。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lstCalc = New System.Windows.Forms.ListBox()
        Me.grpTani = New System.Windows.Forms.GroupBox()
        Me.rdoKn = New System.Windows.Forms.RadioButton()
        Me.rdoKgf = New System.Windows.Forms.RadioButton()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.grpTani.SuspendLayout()
        Me.SuspendLayout()
        '
        'lstCalc
        '
        Me.lstCalc.ItemHeight = 12
        Me.lstCalc.Location = New System.Drawing.Point(16, 16)
        Me.lstCalc.Name = "lstCalc"
        Me.lstCalc.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.lstCalc.Size = New System.Drawing.Size(298, 88)
        Me.lstCalc.TabIndex = 0
        '
        'grpTani
        '
        Me.grpTani.Controls.Add(Me.rdoKn)
        Me.grpTani.Controls.Add(Me.rdoKgf)
        Me.grpTani.Location = New System.Drawing.Point(16, 112)
        Me.grpTani.Name = "grpTani"
        Me.grpTani.Size = New System.Drawing.Size(298, 40)
        Me.grpTani.TabIndex = 1
        Me.grpTani.TabStop = False
        Me.grpTani.Text = "印刷単位"
        '
        'rdoKn
        '
        Me.rdoKn.AutoSize = True
        Me.rdoKn.Location = New System.Drawing.Point(160, 16)
        Me.rdoKn.Name = "rdoKn"
        Me.rdoKn.TabIndex = 1
        Me.rdoKn.Text = "SI単位系 [ kN ]"
        Me.rdoKn.UseVisualStyleBackColor = True
        '
        'rdoKgf
        '
        Me.rdoKgf.AutoSize = True
        Me.rdoKgf.Checked = True
        Me.rdoKgf.Location = New System.Drawing.Point(13, 16)
        Me.rdoKgf.Name = "rdoKgf"
        Me.rdoKgf.TabIndex = 0
        Me.rdoKgf.TabStop = True
        Me.rdoKgf.Text = "CGS単位系 [ kgf ]"
        Me.rdoKgf.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(158, 164)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 26)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "印刷"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(239, 164)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 26)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'FrmAllPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(330, 204)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.grpTani)
        Me.Controls.Add(Me.lstCalc)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmAllPrint"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "一括印刷"
        Me.grpTani.ResumeLayout(False)
        Me.grpTani.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstCalc As System.Windows.Forms.ListBox
    Friend WithEvents grpTani As System.Windows.Forms.GroupBox
    Friend WithEvents rdoKn As System.Windows.Forms.RadioButton
    Friend WithEvents rdoKgf As System.Windows.Forms.RadioButton
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
