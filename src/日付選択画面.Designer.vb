<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 日付選択画面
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
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.キャンセルボタン = New System.Windows.Forms.Button
        Me.OKボタン = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(18, 12)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(228, 26)
        Me.DateTimePicker1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Blue
        Me.Panel1.Controls.Add(Me.キャンセルボタン)
        Me.Panel1.Controls.Add(Me.OKボタン)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 50)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(264, 42)
        Me.Panel1.TabIndex = 1
        '
        'キャンセルボタン
        '
        Me.キャンセルボタン.BackColor = System.Drawing.SystemColors.Control
        Me.キャンセルボタン.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.キャンセルボタン.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.キャンセルボタン.ForeColor = System.Drawing.Color.Red
        Me.キャンセルボタン.Location = New System.Drawing.Point(150, 3)
        Me.キャンセルボタン.Name = "キャンセルボタン"
        Me.キャンセルボタン.Size = New System.Drawing.Size(110, 34)
        Me.キャンセルボタン.TabIndex = 1
        Me.キャンセルボタン.Text = "キャンセル"
        Me.キャンセルボタン.UseVisualStyleBackColor = False
        '
        'OKボタン
        '
        Me.OKボタン.BackColor = System.Drawing.SystemColors.Control
        Me.OKボタン.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OKボタン.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OKボタン.Location = New System.Drawing.Point(54, 3)
        Me.OKボタン.Name = "OKボタン"
        Me.OKボタン.Size = New System.Drawing.Size(90, 34)
        Me.OKボタン.TabIndex = 0
        Me.OKボタン.Text = "OK"
        Me.OKボタン.UseVisualStyleBackColor = False
        '
        '日付選択画面
        '
        Me.AcceptButton = Me.OKボタン
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.キャンセルボタン
        Me.ClientSize = New System.Drawing.Size(264, 92)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "日付選択画面"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "日付選択"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents OKボタン As System.Windows.Forms.Button
    Friend WithEvents キャンセルボタン As System.Windows.Forms.Button
End Class
