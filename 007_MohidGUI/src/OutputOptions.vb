''' <summary>
''' Buttons carry a DialogResult, so ShowDialog closes without click handlers.
''' </summary>
Public Class OutputOptions

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call
    End Sub

End Class
