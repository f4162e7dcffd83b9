' Keeps the report settings for cover pages (表紙) and tables of contents (目次) and finds the report
' classes that can render them. On first use, the shared constructor makes sure the stored
' settings lists and the current template names exist. It then scans the executing assembly for
' classes that carry either marker attribute and keeps display-name/type pairs in read-only lists.
' Each setting derives from ReportSettingBase, which holds a type name and creates an
' ActiveReports report from it. The lookup functions pick a stored setting by template name and
' fall back to the saved current name when none is given.
Imports System.ComponentModel
Imports System.Reflection

Namespace 共通
Public Class ReportConfig
    ''' <summary>
    ''' Allowed at most once per class, and its DispName becomes the key of the pair added to 表紙クラス.
    ''' </summary>
    <System.AttributeUsage(System.AttributeTargets.Class, AllowMultiple:=False, Inherited:=True)> _
    Public Class [表紙Attribute]
        Inherits System.Attribute
        Public DispName As String
        Public Sub New(ByVal displayName As String)
            Me.DispName = displayName
        End Sub
    End Class
    <System.AttributeUsage(System.AttributeTargets.Class, AllowMultiple:=False, Inherited:=True)> _
    Public Class [目次Attribute]
        Inherits System.Attribute
        Public DispName As String
        Public Sub New(ByVal displayName As String)
            Me.DispName = displayName
        End Sub
    End Class

    <Serializable()> _
    Public MustInherit Class ReportSettingBase
        Private Const TEMPLATE_NAME_DESCRIPTION As String = "テンプレート名です。"
        <Description(TEMPLATE_NAME_DESCRIPTION), Browsable(False), [ReadOnly](True)> _
        Public MustOverride ReadOnly Property _テンプレート名() As String

        ''' <summary>
        ''' Friend, so only code in this assembly can change which report type GetInstance builds.
        ''' </summary>
        Friend _TypeName As String
        ''' <summary>
        ''' Casts whatever Utility.GetInstance returns for the stored type name and arguments; a
        ''' result that is not an ActiveReport3 throws InvalidCastException.
        ''' </summary>
        Public Overridable Function GetInstance(ByVal args() As Object) As DataDynamics.ActiveReports.ActiveReport3
            Return DirectCast(Utility.GetInstance(Me._TypeName, args), DataDynamics.ActiveReports.ActiveReport3)
        End Function

        Protected Sub New(ByVal typeName As String)
            Me._TypeName = typeName
        End Sub
        Public Enum 可視状態
            可視
            不可視
        End Enum
    End Class

    Public Interface IPrintable
        Function GetReportSetting() As ReportConfig.ReportSettingBase
    End Interface

    Public Enum 出力区分
        マスタ
        トランザクション
    End Enum

#Region "static要素"
    Public Shared ReadOnly 表紙クラス As IList
    Public Shared ReadOnly 目次クラス As IList

    Shared Sub New()
        ' These settings are Nothing until something is first stored, so empty lists are created
        ' to let the lookups loop without null checks.
        If My.Settings.表紙ReportSetting Is Nothing Then
            My.Settings.表紙ReportSetting = New List(Of ReportSettingBase)
        End If
        If My.Settings.目次ReportSetting Is Nothing Then
            My.Settings.目次ReportSetting = New List(Of ReportSettingBase)
        End If
        ' The default name applies only when the saved name is null or empty.
        If String.IsNullOrEmpty(My.Settings.表紙テンプレート名) Then
            My.Settings.表紙テンプレート名 = "表紙１（横）"
        End If
        If String.IsNullOrEmpty(My.Settings.目次テンプレート名) Then
            My.Settings.目次テンプレート名 = "目次１（横）"
        End If

        Dim listFront As New List(Of KeyValuePair(Of String, Type))
        Dim listIndex As New List(Of KeyValuePair(Of String, Type))
        For Each foundType As Type In Assembly.GetExecutingAssembly().GetTypes()
            ' Passing False reads only attributes declared on the type itself, so a subclass of a
            ' marked class is not listed even though the attribute is inheritable.
            For Each customAttribute As Attribute In foundType.GetCustomAttributes(False)
                If TypeOf customAttribute Is 表紙Attribute Then
                    listFront.Add(New KeyValuePair(Of String, Type)(DirectCast(customAttribute, 表紙Attribute).DispName, foundType))
                ElseIf TypeOf customAttribute Is 目次Attribute Then
                    listIndex.Add(New KeyValuePair(Of String, Type)(DirectCast(customAttribute, 目次Attribute).DispName, foundType))
                End If
            Next
        Next
        表紙クラス = listFront.AsReadOnly()
        目次クラス = listIndex.AsReadOnly()
    End Sub
#End Region

#Region "static関数"
    Public Shared Function Get表紙Setting() As ReportSettingBase
        Return Get表紙Setting(My.Settings.表紙テンプレート名)
    End Function

    ''' <summary>
    ''' Returns the first stored setting whose template name equals the argument, or Nothing when
    ''' none matches, so callers must check the result.
    ''' </summary>
    Public Shared Function Get表紙Setting(ByVal templateName As String) As ReportSettingBase
        For Each v As ReportSettingBase In My.Settings.表紙ReportSetting
            If v._テンプレート名 = templateName Then
                Return v
            End If
        Next

        Return Nothing
    End Function

    Public Shared Function Get目次Setting() As ReportSettingBase
        Return Get目次Setting(My.Settings.目次テンプレート名)
    End Function

    ''' <summary>
    ''' Works the same way as the cover lookup, but searches the table-of-contents list.
    ''' </summary>
    Public Shared Function Get目次Setting(ByVal templateName As String) As ReportSettingBase
        For Each v As ReportSettingBase In My.Settings.目次ReportSetting
            If v._テンプレート名 = templateName Then
                Return v
            End If
        Next

        Return Nothing
    End Function

#End Region
End Class
End Namespace
