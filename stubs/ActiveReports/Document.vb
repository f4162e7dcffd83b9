' Plain stand-in for ActiveReports for .NET 3 (commercial, not served by any registry), written for this project; only the members the program calls.

Namespace DataDynamics.ActiveReports.Document

    Public Class Document

        Private ReadOnly _pages As New PagesCollection()

        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public Property Name As String

        Public ReadOnly Property Pages() As PagesCollection
            Get
                Return _pages
            End Get
        End Property

    End Class

    Public Class PagesCollection
        Inherits List(Of Page)
    End Class

    ' 1 ページ分 (単位はインチ)
    Public Class Page

        Private ReadOnly _width As Single
        Private ReadOnly _height As Single
        ''' <summary>
        ''' A page here holds only text items, whereas an ActiveReports page can also hold lines,
        ''' shapes and images.
        ''' </summary>
        Private ReadOnly _items As New List(Of PageText)()

        Public Sub New(ByVal width As Single, ByVal height As Single)
            _width = width
            _height = height
        End Sub

        Public ReadOnly Property Width() As Single
            Get
                Return _width
            End Get
        End Property

        Public ReadOnly Property Height() As Single
            Get
                Return _height
            End Get
        End Property

        Public ReadOnly Property Items() As List(Of PageText)
            Get
                Return _items
            End Get
        End Property

        ' bounds に合わせて拡大縮小して描く
        Public Sub Draw(ByVal g As Graphics, ByVal bounds As RectangleF)
            g.FillRectangle(Brushes.White, bounds)
            g.DrawRectangle(Pens.DimGray, bounds.X, bounds.Y, bounds.Width, bounds.Height)
            If _width <= 0 Then Return

            Dim scale As Single = bounds.Width / _width   ' ピクセル/インチ

            For Each item As PageText In _items
                If item Is Nothing OrElse String.IsNullOrEmpty(item.Text) OrElse item.Font Is Nothing Then Continue For

                Dim px As Single = item.Font.SizeInPoints * scale / 72.0F
                If px < 0.5F Then Continue For

                Dim rect As New RectangleF(bounds.X + item.Bounds.X * scale, _
                                           bounds.Y + item.Bounds.Y * scale, _
                                           item.Bounds.Width * scale, _
                                           item.Bounds.Height * scale)

                Using f As New Font(item.Font.FontFamily, px, item.Font.Style, GraphicsUnit.Pixel)
                    Using sf As New StringFormat()
                        Select Case item.Alignment
                            Case Global.DataDynamics.ActiveReports.TextAlignment.Center
                                sf.Alignment = StringAlignment.Center
                            Case Global.DataDynamics.ActiveReports.TextAlignment.Right
                                sf.Alignment = StringAlignment.Far
                            Case Else
                                sf.Alignment = StringAlignment.Near
                        End Select
                        sf.LineAlignment = StringAlignment.Near
                        g.DrawString(item.Text, f, Brushes.Black, rect, sf)
                    End Using
                End Using
            Next
        End Sub

    End Class

    ' ページ上の文字列 1 つ
    Public Class PageText
        Public Property Text As String
        Public Property Bounds As RectangleF
        Public Property Font As Font
        Public Property Alignment As Global.DataDynamics.ActiveReports.TextAlignment
    End Class

End Namespace
