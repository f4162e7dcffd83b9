<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class テンプレート設定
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.表紙ListBox = New System.Windows.Forms.ListBox
        Me.表紙Viewer = New DataDynamics.ActiveReports.Viewer.Viewer
        Me.表紙PropertyGrid = New System.Windows.Forms.PropertyGrid
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer
        Me.目次ListBox = New System.Windows.Forms.ListBox
        Me.目次Viewer = New DataDynamics.ActiveReports.Viewer.Viewer
        Me.目次PropertyGrid = New System.Windows.Forms.PropertyGrid
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.閉じるボタン = New System.Windows.Forms.Button
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(819, 536)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.GroupBox1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.GroupBox2, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(813, 490)
        Me.TableLayoutPanel2.TabIndex = 4
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SplitContainer1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(400, 484)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "＜表紙＞"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 22)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.表紙PropertyGrid)
        Me.SplitContainer1.Size = New System.Drawing.Size(394, 459)
        Me.SplitContainer1.SplitterDistance = 160
        Me.SplitContainer1.TabIndex = 3
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.表紙ListBox)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.表紙Viewer)
        Me.SplitContainer2.Size = New System.Drawing.Size(160, 459)
        Me.SplitContainer2.SplitterDistance = 292
        Me.SplitContainer2.TabIndex = 0
        '
        '表紙ListBox
        '
        Me.表紙ListBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.表紙ListBox.FormattingEnabled = True
        Me.表紙ListBox.ItemHeight = 19
        Me.表紙ListBox.Location = New System.Drawing.Point(0, 0)
        Me.表紙ListBox.Name = "表紙ListBox"
        Me.表紙ListBox.Size = New System.Drawing.Size(160, 289)
        Me.表紙ListBox.TabIndex = 0
        '
        '表紙Viewer
        '
        Me.表紙Viewer.BackColor = System.Drawing.SystemColors.Control
        Me.表紙Viewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.表紙Viewer.Document = New DataDynamics.ActiveReports.Document.Document("ARNet Document")
        Me.表紙Viewer.Location = New System.Drawing.Point(0, 0)
        Me.表紙Viewer.Name = "表紙Viewer"
        Me.表紙Viewer.ReportViewer.CurrentPage = 0
        Me.表紙Viewer.ReportViewer.MultiplePageCols = 3
        Me.表紙Viewer.ReportViewer.MultiplePageRows = 2
        Me.表紙Viewer.ReportViewer.ViewType = DataDynamics.ActiveReports.Viewer.ViewType.Normal
        Me.表紙Viewer.Size = New System.Drawing.Size(160, 163)
        Me.表紙Viewer.TabIndex = 2
        Me.表紙Viewer.TableOfContents.Text = "Table Of Contents"
        Me.表紙Viewer.TableOfContents.Width = 200
        Me.表紙Viewer.TabTitleLength = 35
        Me.表紙Viewer.Toolbar.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        '表紙PropertyGrid
        '
        Me.表紙PropertyGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.表紙PropertyGrid.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.表紙PropertyGrid.Location = New System.Drawing.Point(0, 0)
        Me.表紙PropertyGrid.Name = "表紙PropertyGrid"
        Me.表紙PropertyGrid.Size = New System.Drawing.Size(230, 459)
        Me.表紙PropertyGrid.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.SplitContainer3)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(409, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(401, 484)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "＜目次＞"
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(3, 22)
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.SplitContainer4)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.目次PropertyGrid)
        Me.SplitContainer3.Size = New System.Drawing.Size(395, 459)
        Me.SplitContainer3.SplitterDistance = 160
        Me.SplitContainer3.TabIndex = 4
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.目次ListBox)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.目次Viewer)
        Me.SplitContainer4.Size = New System.Drawing.Size(160, 459)
        Me.SplitContainer4.SplitterDistance = 291
        Me.SplitContainer4.TabIndex = 0
        '
        '目次ListBox
        '
        Me.目次ListBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.目次ListBox.FormattingEnabled = True
        Me.目次ListBox.ItemHeight = 19
        Me.目次ListBox.Location = New System.Drawing.Point(0, 0)
        Me.目次ListBox.Name = "目次ListBox"
        Me.目次ListBox.Size = New System.Drawing.Size(160, 289)
        Me.目次ListBox.TabIndex = 1
        '
        '目次Viewer
        '
        Me.目次Viewer.BackColor = System.Drawing.SystemColors.Control
        Me.目次Viewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.目次Viewer.Document = New DataDynamics.ActiveReports.Document.Document("ARNet Document")
        Me.目次Viewer.Location = New System.Drawing.Point(0, 0)
        Me.目次Viewer.Name = "目次Viewer"
        Me.目次Viewer.ReportViewer.CurrentPage = 0
        Me.目次Viewer.ReportViewer.MultiplePageCols = 3
        Me.目次Viewer.ReportViewer.MultiplePageRows = 2
        Me.目次Viewer.ReportViewer.ViewType = DataDynamics.ActiveReports.Viewer.ViewType.Normal
        Me.目次Viewer.Size = New System.Drawing.Size(160, 164)
        Me.目次Viewer.TabIndex = 3
        Me.目次Viewer.TableOfContents.Text = "Table Of Contents"
        Me.目次Viewer.TableOfContents.Width = 200
        Me.目次Viewer.TabTitleLength = 35
        Me.目次Viewer.Toolbar.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        '目次PropertyGrid
        '
        Me.目次PropertyGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.目次PropertyGrid.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.目次PropertyGrid.Location = New System.Drawing.Point(0, 0)
        Me.目次PropertyGrid.Name = "目次PropertyGrid"
        Me.目次PropertyGrid.Size = New System.Drawing.Size(231, 459)
        Me.目次PropertyGrid.TabIndex = 2
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Blue
        Me.Panel3.Controls.Add(Me.閉じるボタン)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 496)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(819, 40)
        Me.Panel3.TabIndex = 3
        '
        '閉じるボタン
        '
        Me.閉じるボタン.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.閉じるボタン.BackColor = System.Drawing.SystemColors.Control
        Me.閉じるボタン.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.閉じるボタン.ForeColor = System.Drawing.Color.Red
        Me.閉じるボタン.Location = New System.Drawing.Point(726, 3)
        Me.閉じるボタン.Name = "閉じるボタン"
        Me.閉じるボタン.Size = New System.Drawing.Size(90, 34)
        Me.閉じるボタン.TabIndex = 2
        Me.閉じるボタン.Text = "閉じる"
        Me.閉じるボタン.UseVisualStyleBackColor = False
        '
        'テンプレート設定
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(819, 536)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "テンプレート設定"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "テンプレート設定"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents 閉じるボタン As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents 表紙PropertyGrid As System.Windows.Forms.PropertyGrid
    Friend WithEvents 表紙ListBox As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents 目次PropertyGrid As System.Windows.Forms.PropertyGrid
    Friend WithEvents 目次ListBox As System.Windows.Forms.ListBox
    Friend WithEvents 表紙Viewer As DataDynamics.ActiveReports.Viewer.Viewer
    Friend WithEvents 目次Viewer As DataDynamics.ActiveReports.Viewer.Viewer
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
End Class
