' Plain stand-in for ActiveReports for .NET 3 (commercial, not served by any registry), written for this project; only the members the program calls.

Namespace DataDynamics.ActiveReports.Viewer

    Public Enum ViewType
        Normal
    End Enum

    ' プレビュー用コントロール
    Public Class Viewer
        Inherits UserControl

        Private _document As Global.DataDynamics.ActiveReports.Document.Document
        Private ReadOnly _reportViewer As ReportViewer
        ''' <summary>
        ''' In this stub the table of contents only stores Text and Width, whereas in ActiveReports
        ''' it is the viewer's pane listing the document's bookmarks.
        ''' </summary>
        Private ReadOnly _tableOfContents As New TableOfContents()
        Private ReadOnly _toolbar As Toolbar
        Private ReadOnly _area As DrawArea

        Public Sub New()
            _reportViewer = New ReportViewer(Me)
            _document = New Global.DataDynamics.ActiveReports.Document.Document("ARNet Document")

            _area = New DrawArea()
            _area.Dock = DockStyle.Fill
            _area.BackColor = Color.Gray
            AddHandler _area.Paint, AddressOf Area_Paint

            _toolbar = New Toolbar(Me)
            _toolbar.Dock = DockStyle.Top

            ' Fill を先に追加し、ツールバーを上に置く
            Me.Controls.Add(_area)
            Me.Controls.Add(_toolbar)
        End Sub

        Public Property Document() As Global.DataDynamics.ActiveReports.Document.Document
            Get
                Return _document
            End Get
            Set(ByVal value As Global.DataDynamics.ActiveReports.Document.Document)
                _document = value
                _reportViewer.CurrentPage = 0
                RefreshView()
            End Set
        End Property

        Public ReadOnly Property ReportViewer() As ReportViewer
            Get
                Return _reportViewer
            End Get
        End Property

        Public ReadOnly Property TableOfContents() As TableOfContents
            Get
                Return _tableOfContents
            End Get
        End Property

        Public Property TabTitleLength As Integer

        Public ReadOnly Property Toolbar() As Toolbar
            Get
                Return _toolbar
            End Get
        End Property

        Friend ReadOnly Property PageCount() As Integer
            Get
                If _document Is Nothing Then Return 0
                Return _document.Pages.Count
            End Get
        End Property

        ' 表示するページ番号 (範囲内に収める)
        Friend Function ClampedPage() As Integer
            Dim n As Integer = PageCount
            If n = 0 Then Return 0
            Return Math.Max(0, Math.Min(n - 1, _reportViewer.CurrentPage))
        End Function

        ' ページ全体表示のときの倍率 (ピクセル/インチ)
        Friend Function FitScale() As Single
            If PageCount = 0 Then Return 96.0F
            Dim page As Global.DataDynamics.ActiveReports.Document.Page = _document.Pages(ClampedPage())
            If page.Width <= 0 OrElse page.Height <= 0 Then Return 96.0F
            Const pad As Single = 10.0F
            Dim w As Single = _area.ClientSize.Width - pad * 2
            Dim h As Single = _area.ClientSize.Height - pad * 2
            Dim s As Single = Math.Min(w / page.Width, h / page.Height)
            If s <= 1.0F Then s = 1.0F
            Return s
        End Function

        Friend Sub RefreshView()
            If _toolbar Is Nothing OrElse _area Is Nothing Then Return
            _toolbar.UpdatePageLabel()
            _area.Invalidate()
        End Sub

        Private Sub Area_Paint(ByVal sender As Object, ByVal e As PaintEventArgs)
            _toolbar.UpdatePageLabel()
            If PageCount = 0 Then Return

            Dim page As Global.DataDynamics.ActiveReports.Document.Page = _document.Pages(ClampedPage())
            Dim scale As Single
            If _reportViewer.Zoom > 0 Then
                scale = 96.0F * _reportViewer.Zoom
            Else
                scale = FitScale()
            End If

            Dim w As Single = page.Width * scale
            Dim h As Single = page.Height * scale
            Dim x As Single = (_area.ClientSize.Width - w) / 2.0F
            Dim y As Single = (_area.ClientSize.Height - h) / 2.0F
            page.Draw(e.Graphics, New RectangleF(x, y, w, h))
        End Sub

        ' ちらつき防止の描画領域
        Private Class DrawArea
            Inherits Panel

            Public Sub New()
                Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.OptimizedDoubleBuffer, True)
                Me.DoubleBuffered = True
                Me.ResizeRedraw = True
            End Sub
        End Class

    End Class

    Public Class ReportViewer

        Private ReadOnly _owner As Viewer
        Private _currentPage As Integer
        Private _zoom As Single = 1.0F

        Friend Sub New(ByVal owner As Viewer)
            _owner = owner
        End Sub

        Public Property CurrentPage() As Integer
            Get
                Return _currentPage
            End Get
            Set(ByVal value As Integer)
                _currentPage = value
                _owner.RefreshView()
            End Set
        End Property

        Public Property Zoom() As Single
            Get
                Return _zoom
            End Get
            Set(ByVal value As Single)
                _zoom = value
                _owner.RefreshView()
            End Set
        End Property

        ''' <summary>
        ''' These display options and TabTitleLength are stored but never read when drawing, unlike
        ''' ActiveReports, whose viewer can lay out several pages at once and show a ruler.
        ''' </summary>
        Public Property MultiplePageCols As Integer
        Public Property MultiplePageRows As Integer
        Public Property ViewType As ViewType = ViewType.Normal
        Public Property RulerVisible As Boolean = True

    End Class

    ' 目次 (値を保持するだけ)
    Public Class TableOfContents
        Public Property Text As String
        Public Property Width As Integer
    End Class

    Public Class Toolbar
        Inherits ToolStrip

        Private ReadOnly _owner As Viewer
        Private ReadOnly _pageLabel As ToolStripLabel

        Friend Sub New(ByVal owner As Viewer)
            MyBase.New()
            _owner = owner
            _pageLabel = New ToolStripLabel("0 / 0")

            ' Only paging and zoom buttons are added here, while the ActiveReports toolbar also
            ' offers tools such as printing and text search.
            Me.Items.Add(New ToolStripButton("前ページ", Nothing, AddressOf Prev_Click))
            Me.Items.Add(New ToolStripButton("次ページ", Nothing, AddressOf Next_Click))
            Me.Items.Add(New ToolStripSeparator())
            Me.Items.Add(New ToolStripButton("ページ全体", Nothing, AddressOf Fit_Click))
            Me.Items.Add(New ToolStripButton("拡大", Nothing, AddressOf ZoomIn_Click))
            Me.Items.Add(New ToolStripButton("縮小", Nothing, AddressOf ZoomOut_Click))
            Me.Items.Add(_pageLabel)
        End Sub

        Public ReadOnly Property Tools() As ToolStripItemCollection
            Get
                Return Me.Items
            End Get
        End Property

        Friend Sub UpdatePageLabel()
            Dim n As Integer = _owner.PageCount
            Dim s As String
            If n = 0 Then
                s = "0 / 0"
            Else
                s = (_owner.ClampedPage() + 1).ToString() & " / " & n.ToString()
            End If
            If _pageLabel.Text <> s Then _pageLabel.Text = s
        End Sub

        Private Sub Prev_Click(ByVal sender As Object, ByVal e As EventArgs)
            Dim rv As ReportViewer = _owner.ReportViewer
            rv.CurrentPage = Math.Max(0, _owner.ClampedPage() - 1)
        End Sub

        Private Sub Next_Click(ByVal sender As Object, ByVal e As EventArgs)
            Dim rv As ReportViewer = _owner.ReportViewer
            rv.CurrentPage = Math.Max(0, Math.Min(_owner.PageCount - 1, _owner.ClampedPage() + 1))
        End Sub

        Private Sub Fit_Click(ByVal sender As Object, ByVal e As EventArgs)
            _owner.ReportViewer.Zoom = -1.0F
        End Sub

        ' 倍率が負 (ページ全体) なら今の表示倍率から始める
        Private Function CurrentZoom() As Single
            Dim z As Single = _owner.ReportViewer.Zoom
            If z <= 0 Then z = _owner.FitScale() / 96.0F
            Return z
        End Function

        Private Sub ZoomIn_Click(ByVal sender As Object, ByVal e As EventArgs)
            _owner.ReportViewer.Zoom = CurrentZoom() * 1.25F
        End Sub

        Private Sub ZoomOut_Click(ByVal sender As Object, ByVal e As EventArgs)
            _owner.ReportViewer.Zoom = Math.Max(0.1F, CurrentZoom() / 1.25F)
        End Sub

    End Class

End Namespace
