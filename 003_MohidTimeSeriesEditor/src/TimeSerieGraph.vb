''' <summary>
''' The window in which TimeSerieEditor shows the chart of the checked properties.
''' </summary>
Partial Public Class TimeSerieGraph

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

End Class
