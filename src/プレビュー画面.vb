''' <summary>
''' Hides two toolbar tools and sets the report viewer's zoom the first time the viewer loads, then
''' skips this setup on later Load events.
''' </summary>
Public Class プレビュー画面

    Const SAMPLE_TEXT As String = "SAMPLE"
    Const SAMPLE_FONT_NAME As String = "ＭＳ ゴシック"
    Const SAMPLE_FONT_SIZE As Single = 50
    Const SAMPLE_TEXT_ANGLE As Integer = 450
    ReadOnly SAMPLE_AREA_SIZE As New SizeF(7, 5)
    Const SAMPLE_X_COUNT As Integer = 3
    Const SAMPLE_Y_COUNT As Integer = 3
    Const SAMPLE_X_INTERVAL As Single = 4
    Const SAMPLE_Y_INTERVAL As Single = 2.5
    ReadOnly SAMPLE_表紙_OFFSET As New PointF(1, 0)
    ReadOnly SAMPLE_目次_OFFSET As New PointF(2.5, 1.5)
    ReadOnly SAMPLE_仕様書_OFFSET As New PointF(1.5, 1)

    ''' <summary>
    ''' Set only after every setup step succeeds, so a load that throws is retried on the next Load
    ''' event.
    ''' </summary>
    Private isInitialized As Boolean

    Private Sub Viewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Viewer1.Load
        If (Not isInitialized) Then
            Try
                ' Tools are picked by position, so this depends on the toolbar's tool order.
                Viewer1.Toolbar.Tools.Item(4).Visible = False
                Viewer1.Toolbar.Tools.Item(5).Visible = False
                Viewer1.ReportViewer.Zoom = -2.0F
                isInitialized = True
            Catch ex As Exception
            End Try
        End If
    End Sub
End Class
