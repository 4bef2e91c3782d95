<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 全テーブルデータ一括削除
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
        Me.実行Button = New System.Windows.Forms.Button()
        Me.閉じるButton = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.パスワードTextBox = New System.Windows.Forms.TextBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.SuspendLayout()
        '
        '実行Button
        '
        Me.実行Button.Location = New System.Drawing.Point(83, 82)
        Me.実行Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.実行Button.Name = "実行Button"
        Me.実行Button.Size = New System.Drawing.Size(91, 30)
        Me.実行Button.TabIndex = 533
        Me.実行Button.Text = "実行"
        Me.実行Button.UseVisualStyleBackColor = True
        '
        '閉じるButton
        '
        Me.閉じるButton.Location = New System.Drawing.Point(179, 82)
        Me.閉じるButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.閉じるButton.Name = "閉じるButton"
        Me.閉じるButton.Size = New System.Drawing.Size(91, 30)
        Me.閉じるButton.TabIndex = 532
        Me.閉じるButton.Text = "閉じる"
        Me.閉じるButton.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(81, 198)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(135, 22)
        Me.TextBox1.TabIndex = 534
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(80, 34)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 15)
        Me.Label1.TabIndex = 535
        Me.Label1.Text = "パスワード:"
        '
        'パスワードTextBox
        '
        Me.パスワードTextBox.Location = New System.Drawing.Point(151, 30)
        Me.パスワードTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.パスワードTextBox.Name = "パスワードTextBox"
        Me.パスワードTextBox.Size = New System.Drawing.Size(117, 22)
        Me.パスワードTextBox.TabIndex = 536
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(37, 57)
        Me.ProgressBar1.Maximum = 10000
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(278, 24)
        Me.ProgressBar1.TabIndex = 537
        Me.ProgressBar1.Visible = False
        '
        '全テーブルデータ一括削除
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(352, 139)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.パスワードTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.実行Button)
        Me.Controls.Add(Me.閉じるButton)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "全テーブルデータ一括削除"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "全テーブルデータ一括削除"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 実行Button As Button
    Friend WithEvents 閉じるButton As Button
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents パスワードTextBox As TextBox
    Friend WithEvents ProgressBar1 As ProgressBar
End Class
