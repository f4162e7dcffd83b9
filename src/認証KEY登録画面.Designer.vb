<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 認証KEY登録画面
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.登録ボタン = New System.Windows.Forms.Button
        Me.キャンセルボタン = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(10, 30)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(513, 63)
        Me.TextBox1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(265, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "ここに認証KEYを貼り付け、登録ボタンを押してください。"
        '
        '登録ボタン
        '
        Me.登録ボタン.Location = New System.Drawing.Point(333, 106)
        Me.登録ボタン.Name = "登録ボタン"
        Me.登録ボタン.Size = New System.Drawing.Size(92, 30)
        Me.登録ボタン.TabIndex = 2
        Me.登録ボタン.Text = "登録"
        Me.登録ボタン.UseVisualStyleBackColor = True
        '
        'キャンセルボタン
        '
        Me.キャンセルボタン.Location = New System.Drawing.Point(431, 106)
        Me.キャンセルボタン.Name = "キャンセルボタン"
        Me.キャンセルボタン.Size = New System.Drawing.Size(92, 30)
        Me.キャンセルボタン.TabIndex = 3
        Me.キャンセルボタン.Text = "キャンセル"
        Me.キャンセルボタン.UseVisualStyleBackColor = True
        '
        'コード登録
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(535, 146)
        Me.Controls.Add(Me.キャンセルボタン)
        Me.Controls.Add(Me.登録ボタン)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "コード登録"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "認証KEY登録"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 登録ボタン As System.Windows.Forms.Button
    Friend WithEvents キャンセルボタン As System.Windows.Forms.Button
End Class
