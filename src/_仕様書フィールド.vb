''' <summary>
''' Shows a field caption beside a pair of print and no-print labels that act as a two-way switch.
''' The chosen state is not stored separately: it lives in the label colours. Clicking a label or
''' setting IsPrint repaints both labels, and IsPrint reads the state back from printLabel's
''' background.
''' </summary>
Public Class _仕様書フィールド
    Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        With printLabel
            ' These starting colours match TogglePrintLabelColor(False), so IsPrint begins as
            ' False.
            .ForeColor = Color.Black
            .BackColor = Color.White
        End With
        With noPrintLabel
            .ForeColor = Color.White
            .BackColor = Color.Black
        End With
    End Sub
    Sub New(ByVal text As String)
        ' Runs the parameterless constructor first, so FieldLabel exists before Text writes to it.
        MyClass.New()
        Me.Text = text
    End Sub

    ''' <summary>
    ''' Shadows the inherited Text, so the caption goes to FieldLabel rather than to the control
    ''' itself.
    ''' </summary>
    Friend Shadows Property Text() As String
        Get
            Return Me.FieldLabel.Text
        End Get
        Set(ByVal value As String)
            Me.FieldLabel.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 印刷フラグのプロパティ。コントローラからはこれを操作
    ''' </summary>
    Friend Property IsPrint() As Boolean
        Get
            ' Any other code that recolours printLabel also changes this value.
            Return (Me.printLabel.BackColor = Color.Black)
        End Get
        Set(ByVal value As Boolean)
            TogglePrintLabelColor(value)
        End Set
    End Property

    ''' <summary>
    ''' Always paints the two labels in opposite colours, with the selected one shown as white text
    ''' on black.
    ''' </summary>
    Private Sub TogglePrintLabelColor(ByVal IsPrint As Boolean)
        If IsPrint Then
            With Me.printLabel
                .ForeColor = Color.White
                .BackColor = Color.Black
            End With
            With Me.noPrintLabel
                .ForeColor = Color.Black
                .BackColor = Color.White
            End With
        Else
            With Me.printLabel
                .ForeColor = Color.Black
                .BackColor = Color.White
            End With
            With Me.noPrintLabel
                .ForeColor = Color.White
                .BackColor = Color.Black
            End With
        End If
    End Sub

    Private Sub printLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles printLabel.Click
        ' A click sets the state rather than flipping it, so clicking the already selected label
        ' changes nothing.
        TogglePrintLabelColor(True)
    End Sub
    Private Sub noPrintLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles noPrintLabel.Click
        TogglePrintLabelColor(False)
    End Sub
End Class
