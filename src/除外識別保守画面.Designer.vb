<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 除外識別保守画面
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(除外識別保守画面))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.終了ボタン = New System.Windows.Forms.Button
        Me.削除ボタン = New System.Windows.Forms.Button
        Me.新規ボタン = New System.Windows.Forms.Button
        Me.dgv = New System.Windows.Forms.DataGridView
        Me.仕様書除外識別文字カラム = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.有効カラム = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.dgv, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 84.67433!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.32567!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(352, 261)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Blue
        Me.Panel2.Controls.Add(Me.終了ボタン)
        Me.Panel2.Controls.Add(Me.削除ボタン)
        Me.Panel2.Controls.Add(Me.新規ボタン)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 221)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(352, 40)
        Me.Panel2.TabIndex = 4
        '
        '終了ボタン
        '
        Me.終了ボタン.BackColor = System.Drawing.SystemColors.Control
        Me.終了ボタン.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.終了ボタン.ForeColor = System.Drawing.Color.Red
        Me.終了ボタン.Location = New System.Drawing.Point(257, 3)
        Me.終了ボタン.Name = "終了ボタン"
        Me.終了ボタン.Size = New System.Drawing.Size(90, 34)
        Me.終了ボタン.TabIndex = 2
        Me.終了ボタン.Text = "閉じる"
        Me.終了ボタン.UseVisualStyleBackColor = False
        '
        '削除ボタン
        '
        Me.削除ボタン.BackColor = System.Drawing.SystemColors.Control
        Me.削除ボタン.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.削除ボタン.ForeColor = System.Drawing.Color.Red
        Me.削除ボタン.Location = New System.Drawing.Point(161, 3)
        Me.削除ボタン.Name = "削除ボタン"
        Me.削除ボタン.Size = New System.Drawing.Size(90, 34)
        Me.削除ボタン.TabIndex = 1
        Me.削除ボタン.Text = "削除"
        Me.削除ボタン.UseVisualStyleBackColor = False
        '
        '新規ボタン
        '
        Me.新規ボタン.BackColor = System.Drawing.SystemColors.Control
        Me.新規ボタン.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.新規ボタン.Location = New System.Drawing.Point(65, 3)
        Me.新規ボタン.Name = "新規ボタン"
        Me.新規ボタン.Size = New System.Drawing.Size(90, 34)
        Me.新規ボタン.TabIndex = 0
        Me.新規ボタン.Text = "新規"
        Me.新規ボタン.UseVisualStyleBackColor = False
        '
        'dgv
        '
        Me.dgv.AllowUserToAddRows = False
        Me.dgv.AllowUserToResizeRows = False
        Me.dgv.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv.ColumnHeadersHeight = 20
        Me.dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.仕様書除外識別文字カラム, Me.有効カラム})
        Me.dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv.Location = New System.Drawing.Point(0, 0)
        Me.dgv.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv.Name = "dgv"
        Me.dgv.RowHeadersWidth = 25
        Me.dgv.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgv.RowTemplate.Height = 21
        Me.dgv.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv.Size = New System.Drawing.Size(352, 221)
        Me.dgv.TabIndex = 5
        '
        '仕様書除外識別文字カラム
        '
        Me.仕様書除外識別文字カラム.DataPropertyName = "仕様書除外識別文字"
        Me.仕様書除外識別文字カラム.FillWeight = 600.0!
        Me.仕様書除外識別文字カラム.HeaderText = "仕様書除外識別文字"
        Me.仕様書除外識別文字カラム.Name = "仕様書除外識別文字カラム"
        '
        '有効カラム
        '
        Me.有効カラム.DataPropertyName = "有効"
        Me.有効カラム.FillWeight = 150.0!
        Me.有効カラム.HeaderText = "有効"
        Me.有効カラム.Name = "有効カラム"
        '
        '除外識別保守画面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(352, 261)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "除外識別保守画面"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "除外識別保守"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents 終了ボタン As System.Windows.Forms.Button
    Friend WithEvents 削除ボタン As System.Windows.Forms.Button
    Friend WithEvents 新規ボタン As System.Windows.Forms.Button
    Friend WithEvents dgv As System.Windows.Forms.DataGridView
    Friend WithEvents 仕様書除外識別文字カラム As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 有効カラム As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
