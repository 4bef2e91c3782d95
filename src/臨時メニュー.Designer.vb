<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 臨時メニュー
    Inherits System.Windows.Forms.Form

    'Form は dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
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
        物件情報Button = New System.Windows.Forms.Button()
        物件情報2Button = New System.Windows.Forms.Button()
        会社情報Button = New System.Windows.Forms.Button()
        設備登録Button = New System.Windows.Forms.Button()
        損保更新管理Button = New System.Windows.Forms.Button()
        SuspendLayout()
        ' 
        ' 物件情報Button
        ' 
        物件情報Button.Location = New Drawing.Point(111, 59)
        物件情報Button.Name = "物件情報Button"
        物件情報Button.Size = New Drawing.Size(166, 39)
        物件情報Button.TabIndex = 0
        物件情報Button.Text = "物件情報"
        物件情報Button.UseVisualStyleBackColor = True
        ' 
        ' 物件情報2Button
        ' 
        物件情報2Button.Location = New Drawing.Point(111, 137)
        物件情報2Button.Name = "物件情報2Button"
        物件情報2Button.Size = New Drawing.Size(166, 39)
        物件情報2Button.TabIndex = 1
        物件情報2Button.Text = "物件情報２"
        物件情報2Button.UseVisualStyleBackColor = True
        ' 
        ' 会社情報Button
        ' 
        会社情報Button.Location = New Drawing.Point(111, 215)
        会社情報Button.Name = "会社情報Button"
        会社情報Button.Size = New Drawing.Size(166, 39)
        会社情報Button.TabIndex = 2
        会社情報Button.Text = "会社情報"
        会社情報Button.UseVisualStyleBackColor = True
        ' 
        ' 設備登録Button
        ' 
        設備登録Button.Location = New Drawing.Point(111, 293)
        設備登録Button.Name = "設備登録Button"
        設備登録Button.Size = New Drawing.Size(166, 39)
        設備登録Button.TabIndex = 3
        設備登録Button.Text = "設備登録"
        設備登録Button.UseVisualStyleBackColor = True
        ' 
        ' 損保更新管理Button
        ' 
        損保更新管理Button.Location = New Drawing.Point(111, 371)
        損保更新管理Button.Name = "損保更新管理Button"
        損保更新管理Button.Size = New Drawing.Size(166, 39)
        損保更新管理Button.TabIndex = 4
        損保更新管理Button.Text = "損保更新管理"
        損保更新管理Button.UseVisualStyleBackColor = True
        ' 
        ' 臨時メニュー
        ' 
        AutoScaleDimensions = New Drawing.SizeF(8F, 15F)
        AutoScaleMode = Windows.Forms.AutoScaleMode.Font
        ClientSize = New Drawing.Size(385, 450)
        Controls.Add(損保更新管理Button)
        Controls.Add(設備登録Button)
        Controls.Add(会社情報Button)
        Controls.Add(物件情報2Button)
        Controls.Add(物件情報Button)
        Name = "臨時メニュー"
        Text = "臨時メニュー"
        ResumeLayout(False)
    End Sub

    Friend WithEvents 物件情報Button As Button
    Friend WithEvents 物件情報2Button As Button
    Friend WithEvents 会社情報Button As Button
    Friend WithEvents 設備登録Button As Button
    Friend WithEvents 損保更新管理Button As Button
End Class
