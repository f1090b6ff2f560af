''' <summary>
''' Constructing a FillMatrix does nothing beyond calling InitializeComponent.
''' </summary>
Public Class FillMatrix

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
