' Plain stand-in for ActiveReports for .NET 3 (commercial, not served by any registry), written for this project; only the members the program calls.

Namespace DataDynamics.ActiveReports

    Public MustInherit Class Section
        Inherits Component

        Private ReadOnly _controls As New ControlCollection()

        Public Property Name As String
        Public Property Height As Single

        Public ReadOnly Property Controls() As ControlCollection
            Get
                Return _controls
            End Get
        End Property

    End Class

    ' 明細セクション
    Public Class Detail
        Inherits Section
    End Class

    ' AddRange は List(Of T) のものをそのまま使う
    Public Class ControlCollection
        Inherits List(Of ARControl)
    End Class

    Public MustInherit Class ARControl
        Inherits Component

        Public Property Name As String
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single

    End Class

    Public Enum TextAlignment
        Left
        Center
        Right
    End Enum

    Public Class Label
        Inherits ARControl

        Public Property Text As String = ""
        Public Property Font As Font = New Font("MS UI Gothic", 9.0F)
        Public Property Alignment As TextAlignment = TextAlignment.Left

    End Class

End Namespace
