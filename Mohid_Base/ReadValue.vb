''' <summary>
''' A number field: a label (LabelText) and a text box holding a Single (Value). The text is read
''' and written with "." as the decimal separator.
''' </summary>
Public Class ReadValue
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents LabelValue As System.Windows.Forms.Label
    Friend WithEvents TextValue As System.Windows.Forms.TextBox

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.LabelValue = New System.Windows.Forms.Label
        Me.TextValue = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        Me.Size = New System.Drawing.Size(368, 24)
        Me.LabelValue.Location = New System.Drawing.Point(0, 4)
        Me.LabelValue.Size = New System.Drawing.Size(128, 16)
        Me.TextValue.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Me.TextValue.Location = New System.Drawing.Point(128, 0)
        Me.TextValue.Size = New System.Drawing.Size(240, 20)
        Me.TextValue.Text = "0"
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelValue, Me.TextValue})
        Me.ResumeLayout(False)
    End Sub

    Public Property LabelText() As String
        Get
            Return LabelValue.Text
        End Get
        Set(ByVal Value As String)
            LabelValue.Text = Value
        End Set
    End Property

    Public Property Value() As Single
        Get
            ' Val parses with "." whatever the culture and stops at the first character it cannot
            ' read, so "1.5abc" gives 1.5 and empty text gives 0.
            Return CSng(Val(TextValue.Text))
        End Get
        Set(ByVal Value As Single)
            ' Str puts a leading space before a non-negative number and Trim drops it, so 2.5
            ' shows as "2.5".
            TextValue.Text = Trim(Str(Value))
        End Set
    End Property

End Class
