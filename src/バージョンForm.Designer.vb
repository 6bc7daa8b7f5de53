<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class バージョンForm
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.タイトルLabel = New System.Windows.Forms.Label
        Me.バージョンLabel = New System.Windows.Forms.Label
        Me.OKButton = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'タイトルLabel
        '
        Me.タイトルLabel.AutoSize = True
        Me.タイトルLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.タイトルLabel.Location = New System.Drawing.Point(24, 20)
        Me.タイトルLabel.Name = "タイトルLabel"
        Me.タイトルLabel.Size = New System.Drawing.Size(0, 16)
        Me.タイトルLabel.TabIndex = 0
        '
        'バージョンLabel
        '
        Me.バージョンLabel.AutoSize = True
        Me.バージョンLabel.Location = New System.Drawing.Point(24, 52)
        Me.バージョンLabel.Name = "バージョンLabel"
        Me.バージョンLabel.Size = New System.Drawing.Size(0, 12)
        Me.バージョンLabel.TabIndex = 1
        '
        'OKButton
        '
        Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OKButton.Location = New System.Drawing.Point(180, 84)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(75, 23)
        Me.OKButton.TabIndex = 2
        Me.OKButton.Text = "OK"
        Me.OKButton.UseVisualStyleBackColor = True
        '
        'バージョンForm
        '
        Me.AcceptButton = Me.OKButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Snow
        Me.ClientSize = New System.Drawing.Size(270, 120)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.バージョンLabel)
        Me.Controls.Add(Me.タイトルLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "バージョンForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "バージョン情報"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents タイトルLabel As System.Windows.Forms.Label
    Friend WithEvents バージョンLabel As System.Windows.Forms.Label
    Friend WithEvents OKButton As System.Windows.Forms.Button
End Class
