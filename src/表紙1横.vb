Imports System.ComponentModel
Imports DataDynamics.ActiveReports
Imports 仕様書作成支援.共通

''' <summary>
''' 表紙テンプレート「表紙１（横）」
''' </summary>
<ReportConfig.表紙(表紙1横.テンプレート名)> _
Public Class 表紙1横
    Inherits ActiveReport3
    Implements ReportConfig.IPrintable

    ''' <summary>
    ''' One constant ties the 表紙 attribute, _テンプレート名 and the lookup together; プレビュー作成 runs this
    ''' report only when My.Settings.表紙テンプレート名 matches it.
    ''' </summary>
    Friend Const テンプレート名 As String = "表紙１（横）"

    ''' <summary>
    ''' 「表紙１（横）」の設定
    ''' </summary>
    <Serializable()> _
    Public Class Setting
        Inherits ReportConfig.ReportSettingBase

        Public Sub New()
            ' GetInstance later creates this report from the full type name stored here.
            MyBase.New(GetType(表紙1横).FullName)
        End Sub

        Public Overrides ReadOnly Property _テンプレート名() As String
            Get
                Return テンプレート名
            End Get
        End Property

        <Description("表紙に印刷するタイトルです。")> _
        Public Property タイトル As String = "データベース仕様書"
    End Class

    Public Sub New()
        Me.InitializeComponent()
    End Sub

    ''' <summary>
    ''' 保存されている設定、無ければ新しい設定
    ''' </summary>
    Public Function GetReportSetting() As ReportConfig.ReportSettingBase Implements ReportConfig.IPrintable.GetReportSetting
        Dim setting = ReportConfig.Get表紙Setting(テンプレート名)
        If setting Is Nothing Then
            ' Falls back to a new Setting whose title is データベース仕様書; that new setting is not put
            ' into My.Settings.表紙ReportSetting here.
            setting = New Setting()
        End If
        Return setting
    End Function

    Private Sub 表紙1横_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Because the setting is looked up on every ReportStart, a title changed in the stored
        ' setting since the last run shows on the next one.
        Me.タイトルLabel.Text = DirectCast(Me.GetReportSetting(), Setting).タイトル
    End Sub

#Region "ActiveReports デザイナで生成されたコード"
    Private Detail As DataDynamics.ActiveReports.Detail
    Private タイトルLabel As DataDynamics.ActiveReports.Label

    Private Sub InitializeComponent()
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.タイトルLabel = New DataDynamics.ActiveReports.Label
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.タイトルLabel})
        Me.Detail.Height = 7.0!
        Me.Detail.Name = "Detail"
        '
        'タイトルLabel
        '
        Me.タイトルLabel.Alignment = DataDynamics.ActiveReports.TextAlignment.Center
        Me.タイトルLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 36.0!)
        Me.タイトルLabel.Height = 1.0!
        Me.タイトルLabel.Left = 0.0!
        Me.タイトルLabel.Name = "タイトルLabel"
        Me.タイトルLabel.Top = 2.5!
        Me.タイトルLabel.Width = 10.69!
        '
        '表紙1横
        '
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.PageOrientation.Landscape
        Me.Sections.Add(Me.Detail)
    End Sub
#End Region
End Class
