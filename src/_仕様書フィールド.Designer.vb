<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class _仕様書フィールド
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.noPrintLabel = New System.Windows.Forms.Label
        Me.printLabel = New System.Windows.Forms.Label
        Me.FieldLabel = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 190.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 66.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.FieldLabel, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(256, 37)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.noPrintLabel, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.printLabel, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(195, 0)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(56, 37)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'noPrintLabel
        '
        Me.noPrintLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.noPrintLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.noPrintLabel.Location = New System.Drawing.Point(2, 19)
        Me.noPrintLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.noPrintLabel.Name = "noPrintLabel"
        Me.noPrintLabel.Size = New System.Drawing.Size(52, 16)
        Me.noPrintLabel.TabIndex = 1
        Me.noPrintLabel.Text = "非印刷"
        Me.noPrintLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'printLabel
        '
        Me.printLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.printLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.printLabel.Location = New System.Drawing.Point(2, 2)
        Me.printLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.printLabel.Name = "printLabel"
        Me.printLabel.Size = New System.Drawing.Size(52, 15)
        Me.printLabel.TabIndex = 0
        Me.printLabel.Text = "印　刷"
        Me.printLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FieldLabel
        '
        Me.FieldLabel.BackColor = System.Drawing.SystemColors.Window
        Me.FieldLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FieldLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FieldLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FieldLabel.Location = New System.Drawing.Point(0, 0)
        Me.FieldLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.FieldLabel.Name = "FieldLabel"
        Me.FieldLabel.Size = New System.Drawing.Size(190, 37)
        Me.FieldLabel.TabIndex = 2
        '
        'ファイル仕様書_フィールド
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ファイル仕様書_フィールド"
        Me.Size = New System.Drawing.Size(256, 37)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents noPrintLabel As System.Windows.Forms.Label
    Friend WithEvents printLabel As System.Windows.Forms.Label
    Friend WithEvents FieldLabel As System.Windows.Forms.Label

End Class
