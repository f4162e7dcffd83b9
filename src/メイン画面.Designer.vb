<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class メイン画面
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.終了ボタン = New System.Windows.Forms.Button
        Me.新規ボタン = New System.Windows.Forms.Button
        Me.削除ボタン = New System.Windows.Forms.Button
        Me.除外識別保守ボタン = New System.Windows.Forms.Button
        Me.マスタ識別保守ボタン = New System.Windows.Forms.Button
        Me.版情報保守ボタン = New System.Windows.Forms.Button
        Me.テンプレート設定ボタン = New System.Windows.Forms.Button
        Me.プレビューボタン = New System.Windows.Forms.Button
        Me.認証KEY登録ボタン = New System.Windows.Forms.Button
        Me.dgv = New System.Windows.Forms.DataGridView
        Me.接続DBカラム = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.有効カラム = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.dgv, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1022, 300)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Blue
        Me.Panel2.Controls.Add(Me.終了ボタン)
        Me.Panel2.Controls.Add(Me.新規ボタン)
        Me.Panel2.Controls.Add(Me.削除ボタン)
        Me.Panel2.Controls.Add(Me.除外識別保守ボタン)
        Me.Panel2.Controls.Add(Me.マスタ識別保守ボタン)
        Me.Panel2.Controls.Add(Me.版情報保守ボタン)
        Me.Panel2.Controls.Add(Me.テンプレート設定ボタン)
        Me.Panel2.Controls.Add(Me.プレビューボタン)
        Me.Panel2.Controls.Add(Me.認証KEY登録ボタン)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 258)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1022, 42)
        Me.Panel2.TabIndex = 1
        '
        '終了ボタン
        '
        Me.終了ボタン.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.終了ボタン.BackColor = System.Drawing.SystemColors.Control
        Me.終了ボタン.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.終了ボタン.ForeColor = System.Drawing.Color.Red
        Me.終了ボタン.Location = New System.Drawing.Point(929, 3)
        Me.終了ボタン.Name = "終了ボタン"
        Me.終了ボタン.Size = New System.Drawing.Size(90, 34)
        Me.終了ボタン.TabIndex = 8
        Me.終了ボタン.Text = "閉じる"
        Me.終了ボタン.UseVisualStyleBackColor = False
        '
        '新規ボタン
        '
        Me.新規ボタン.BackColor = System.Drawing.SystemColors.Control
        Me.新規ボタン.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.新規ボタン.Location = New System.Drawing.Point(3, 3)
        Me.新規ボタン.Name = "新規ボタン"
        Me.新規ボタン.Size = New System.Drawing.Size(90, 34)
        Me.新規ボタン.TabIndex = 0
        Me.新規ボタン.Text = "新規"
        Me.新規ボタン.UseVisualStyleBackColor = False
        '
        '削除ボタン
        '
        Me.削除ボタン.BackColor = System.Drawing.SystemColors.Control
        Me.削除ボタン.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.削除ボタン.ForeColor = System.Drawing.Color.Red
        Me.削除ボタン.Location = New System.Drawing.Point(99, 3)
        Me.削除ボタン.Name = "削除ボタン"
        Me.削除ボタン.Size = New System.Drawing.Size(90, 34)
        Me.削除ボタン.TabIndex = 1
        Me.削除ボタン.Text = "削除"
        Me.削除ボタン.UseVisualStyleBackColor = False
        '
        '除外識別保守ボタン
        '
        Me.除外識別保守ボタン.BackColor = System.Drawing.SystemColors.Control
        Me.除外識別保守ボタン.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.除外識別保守ボタン.Location = New System.Drawing.Point(195, 3)
        Me.除外識別保守ボタン.Name = "除外識別保守ボタン"
        Me.除外識別保守ボタン.Size = New System.Drawing.Size(110, 34)
        Me.除外識別保守ボタン.TabIndex = 2
        Me.除外識別保守ボタン.Text = "除外識別保守"
        Me.除外識別保守ボタン.UseVisualStyleBackColor = False
        '
        'マスタ識別保守ボタン
        '
        Me.マスタ識別保守ボタン.BackColor = System.Drawing.SystemColors.Control
        Me.マスタ識別保守ボタン.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.マスタ識別保守ボタン.Location = New System.Drawing.Point(311, 3)
        Me.マスタ識別保守ボタン.Name = "マスタ識別保守ボタン"
        Me.マスタ識別保守ボタン.Size = New System.Drawing.Size(126, 34)
        Me.マスタ識別保守ボタン.TabIndex = 3
        Me.マスタ識別保守ボタン.Text = "マスタ識別保守"
        Me.マスタ識別保守ボタン.UseVisualStyleBackColor = False
        '
        '版情報保守ボタン
        '
        Me.版情報保守ボタン.BackColor = System.Drawing.SystemColors.Control
        Me.版情報保守ボタン.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.版情報保守ボタン.Location = New System.Drawing.Point(443, 3)
        Me.版情報保守ボタン.Name = "版情報保守ボタン"
        Me.版情報保守ボタン.Size = New System.Drawing.Size(94, 34)
        Me.版情報保守ボタン.TabIndex = 4
        Me.版情報保守ボタン.Text = "版情報保守"
        Me.版情報保守ボタン.UseVisualStyleBackColor = False
        '
        'テンプレート設定ボタン
        '
        Me.テンプレート設定ボタン.BackColor = System.Drawing.SystemColors.Control
        Me.テンプレート設定ボタン.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.テンプレート設定ボタン.Location = New System.Drawing.Point(543, 3)
        Me.テンプレート設定ボタン.Name = "テンプレート設定ボタン"
        Me.テンプレート設定ボタン.Size = New System.Drawing.Size(142, 34)
        Me.テンプレート設定ボタン.TabIndex = 5
        Me.テンプレート設定ボタン.Text = "テンプレート設定"
        Me.テンプレート設定ボタン.UseVisualStyleBackColor = False
        '
        'プレビューボタン
        '
        Me.プレビューボタン.BackColor = System.Drawing.SystemColors.Control
        Me.プレビューボタン.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.プレビューボタン.Location = New System.Drawing.Point(691, 3)
        Me.プレビューボタン.Name = "プレビューボタン"
        Me.プレビューボタン.Size = New System.Drawing.Size(94, 34)
        Me.プレビューボタン.TabIndex = 6
        Me.プレビューボタン.Text = "プレビュー"
        Me.プレビューボタン.UseVisualStyleBackColor = False
        '
        '認証KEY登録ボタン
        '
        Me.認証KEY登録ボタン.BackColor = System.Drawing.SystemColors.Control
        Me.認証KEY登録ボタン.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.認証KEY登録ボタン.Location = New System.Drawing.Point(791, 3)
        Me.認証KEY登録ボタン.Name = "認証KEY登録ボタン"
        Me.認証KEY登録ボタン.Size = New System.Drawing.Size(110, 34)
        Me.認証KEY登録ボタン.TabIndex = 7
        Me.認証KEY登録ボタン.Text = "認証KEY登録"
        Me.認証KEY登録ボタン.UseVisualStyleBackColor = False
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
        Me.dgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.接続DBカラム, Me.有効カラム})
        Me.dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv.Location = New System.Drawing.Point(0, 0)
        Me.dgv.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv.MultiSelect = False
        Me.dgv.Name = "dgv"
        Me.dgv.RowHeadersWidth = 25
        Me.dgv.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgv.RowTemplate.Height = 21
        Me.dgv.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv.Size = New System.Drawing.Size(1022, 258)
        Me.dgv.TabIndex = 0
        '
        '接続DBカラム
        '
        Me.接続DBカラム.DataPropertyName = "接続DB"
        Me.接続DBカラム.FillWeight = 500.0!
        Me.接続DBカラム.HeaderText = "接続DB"
        Me.接続DBカラム.Name = "接続DBカラム"
        Me.接続DBカラム.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '有効カラム
        '
        Me.有効カラム.DataPropertyName = "有効"
        Me.有効カラム.HeaderText = "有効"
        Me.有効カラム.Name = "有効カラム"
        '
        'メイン画面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1022, 300)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "メイン画面"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "仕様書作成支援"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents dgv As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents 終了ボタン As System.Windows.Forms.Button
    Friend WithEvents 新規ボタン As System.Windows.Forms.Button
    Friend WithEvents 削除ボタン As System.Windows.Forms.Button
    Friend WithEvents 除外識別保守ボタン As System.Windows.Forms.Button
    Friend WithEvents マスタ識別保守ボタン As System.Windows.Forms.Button
    Friend WithEvents 版情報保守ボタン As System.Windows.Forms.Button
    Friend WithEvents テンプレート設定ボタン As System.Windows.Forms.Button
    Friend WithEvents プレビューボタン As System.Windows.Forms.Button
    Friend WithEvents 認証KEY登録ボタン As System.Windows.Forms.Button
    Friend WithEvents 接続DBカラム As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 有効カラム As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
