<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 一括エクスポート
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.パスワードTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.実行Button = New System.Windows.Forms.Button()
        Me.閉じるButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(37, 57)
        Me.ProgressBar1.Maximum = 10000
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(278, 24)
        Me.ProgressBar1.TabIndex = 550
        Me.ProgressBar1.Visible = False
        '
        'パスワードTextBox
        '
        Me.パスワードTextBox.Location = New System.Drawing.Point(151, 30)
        Me.パスワードTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.パスワードTextBox.Name = "パスワードTextBox"
        Me.パスワードTextBox.Size = New System.Drawing.Size(117, 22)
        Me.パスワードTextBox.TabIndex = 549
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(80, 34)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 15)
        Me.Label1.TabIndex = 548
        Me.Label1.Text = "パスワード:"
        '
        '実行Button
        '
        Me.実行Button.Location = New System.Drawing.Point(83, 82)
        Me.実行Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.実行Button.Name = "実行Button"
        Me.実行Button.Size = New System.Drawing.Size(91, 30)
        Me.実行Button.TabIndex = 547
        Me.実行Button.Text = "実行"
        Me.実行Button.UseVisualStyleBackColor = True
        '
        '閉じるButton
        '
        Me.閉じるButton.Location = New System.Drawing.Point(179, 82)
        Me.閉じるButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.閉じるButton.Name = "閉じるButton"
        Me.閉じるButton.Size = New System.Drawing.Size(91, 30)
        Me.閉じるButton.TabIndex = 546
        Me.閉じるButton.Text = "閉じる"
        Me.閉じるButton.UseVisualStyleBackColor = True
        '
        '一括エクスポート
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(352, 139)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.パスワードTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.実行Button)
        Me.Controls.Add(Me.閉じるButton)
        Me.Name = "一括エクスポート"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "一括エクスポート"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents パスワードTextBox As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents 実行Button As Button
    Friend WithEvents 閉じるButton As Button
End Class
