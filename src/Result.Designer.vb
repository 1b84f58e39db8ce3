<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Result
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
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ResultText = New System.Windows.Forms.TextBox
        Me.Copy = New System.Windows.Forms.Button
        Me.CloseForm = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'ResultText
        '
        Me.ResultText.AcceptsReturn = True
        Me.ResultText.Location = New System.Drawing.Point(12, 12)
        Me.ResultText.Multiline = True
        Me.ResultText.Name = "ResultText"
        Me.ResultText.Size = New System.Drawing.Size(368, 218)
        Me.ResultText.TabIndex = 0
        '
        'Copy
        '
        Me.Copy.Location = New System.Drawing.Point(66, 238)
        Me.Copy.Name = "Copy"
        Me.Copy.Size = New System.Drawing.Size(75, 23)
        Me.Copy.TabIndex = 1
        Me.Copy.Text = "コピー"
        Me.Copy.UseVisualStyleBackColor = True
        '
        'CloseForm
        '
        Me.CloseForm.Location = New System.Drawing.Point(250, 238)
        Me.CloseForm.Name = "CloseForm"
        Me.CloseForm.Size = New System.Drawing.Size(75, 23)
        Me.CloseForm.TabIndex = 2
        Me.CloseForm.Text = "閉じる"
        Me.CloseForm.UseVisualStyleBackColor = True
        '
        'Result
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(392, 273)
        Me.Controls.Add(Me.CloseForm)
        Me.Controls.Add(Me.Copy)
        Me.Controls.Add(Me.ResultText)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Result"
        Me.Text = "作戦結果"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ResultText As System.Windows.Forms.TextBox
    Friend WithEvents Copy As System.Windows.Forms.Button
    Friend WithEvents CloseForm As System.Windows.Forms.Button
End Class
