Partial Class TimeSerieGraph
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Friend WithEvents ChartSpace1 As AxOWC10.AxChartSpace
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(TimeSerieGraph))
        Me.ChartSpace1 = New AxOWC10.AxChartSpace
        CType(Me.ChartSpace1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ChartSpace1
        '
        Me.ChartSpace1.DataSource = Nothing
        Me.ChartSpace1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartSpace1.Enabled = True
        Me.ChartSpace1.Location = New System.Drawing.Point(0, 0)
        Me.ChartSpace1.Name = "ChartSpace1"
        Me.ChartSpace1.OcxState = CType(resources.GetObject("ChartSpace1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.ChartSpace1.Size = New System.Drawing.Size(640, 400)
        Me.ChartSpace1.TabIndex = 0
        '
        'TimeSerieGraph
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(640, 400)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.ChartSpace1})
        Me.Name = "TimeSerieGraph"
        Me.Text = "Time Serie Chart"
        CType(Me.ChartSpace1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
