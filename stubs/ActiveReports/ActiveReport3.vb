' Plain stand-in for ActiveReports for .NET 3 (commercial, not served by any registry), written for this project; only the members the program calls.

Namespace DataDynamics.ActiveReports

    ' レポート本体
    Public Class ActiveReport3
        Inherits Component

        Private ReadOnly _sections As New SectionCollection()
        Private ReadOnly _pageSettings As New PageSettings()
        Private ReadOnly _document As Global.DataDynamics.ActiveReports.Document.Document

        Public Event ReportStart As EventHandler

        Public Sub New()
            _document = New Global.DataDynamics.ActiveReports.Document.Document("ARNet Document")
        End Sub

        Public ReadOnly Property Sections() As SectionCollection
            Get
                Return _sections
            End Get
        End Property

        Public ReadOnly Property PageSettings() As PageSettings
            Get
                Return _pageSettings
            End Get
        End Property

        Public ReadOnly Property Document() As Global.DataDynamics.ActiveReports.Document.Document
            Get
                Return _document
            End Get
        End Property

        ' セクションを上から順に積み、入らなければ改ページする
        Public Sub Run()
            RaiseEvent ReportStart(Me, EventArgs.Empty)

            _document.Pages.Clear()

            Dim pageWidth As Single = _pageSettings.GetPaperWidth()
            Dim pageHeight As Single = _pageSettings.GetPaperHeight()
            ' One margin serves all four sides here, whereas ActiveReports keeps separate left,
            ' right, top and bottom margins.
            Dim margin As Single = _pageSettings.Margin

            Dim page As New Global.DataDynamics.ActiveReports.Document.Page(pageWidth, pageHeight)
            _document.Pages.Add(page)
            Dim y As Single = margin

            For Each sec As Section In _sections
                If sec Is Nothing Then Continue For

                ' 残りに収まらなければ新しいページ (ページ先頭なら改ページしない)
                If y + sec.Height > pageHeight - margin AndAlso y > margin Then
                    page = New Global.DataDynamics.ActiveReports.Document.Page(pageWidth, pageHeight)
                    _document.Pages.Add(page)
                    y = margin
                End If

                For Each ctl As ARControl In sec.Controls
                    ' Only Label controls reach the page in this stub; ActiveReports also renders
                    ' other controls such as text boxes, lines and pictures.
                    Dim lbl As Label = TryCast(ctl, Label)
                    If lbl Is Nothing Then Continue For
                    Dim item As New Global.DataDynamics.ActiveReports.Document.PageText()
                    item.Text = lbl.Text
                    item.Bounds = New RectangleF(margin + lbl.Left, y + lbl.Top, lbl.Width, lbl.Height)
                    item.Font = lbl.Font
                    item.Alignment = lbl.Alignment
                    page.Items.Add(item)
                Next

                y += sec.Height
            Next
        End Sub

    End Class

    Public Class SectionCollection
        Inherits List(Of Section)
    End Class

    Public Enum PageOrientation
        Portrait
        Landscape
    End Enum

    ' 用紙は A4 固定 (インチ)
    Public Class PageSettings

        Public Property Orientation As PageOrientation = PageOrientation.Portrait

        ' 上下左右共通の余白
        Public Property Margin As Single = 0.5F

        Friend Function GetPaperWidth() As Single
            If Me.Orientation = PageOrientation.Landscape Then Return 11.69F
            Return 8.27F
        End Function

        Friend Function GetPaperHeight() As Single
            If Me.Orientation = PageOrientation.Landscape Then Return 8.27F
            Return 11.69F
        End Function

    End Class

End Namespace
