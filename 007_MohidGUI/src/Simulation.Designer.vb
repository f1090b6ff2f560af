Partial Public Class Simulation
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
    Friend WithEvents HelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents txtSimulationName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtBathymetry As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents OpenFileBathymetry As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileTidal As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ButtonEditTidal As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnImages As System.Windows.Forms.Button
    Friend WithEvents BrowseTidal As System.Windows.Forms.Button
    Friend WithEvents ButtonEditBathymetry As System.Windows.Forms.Button
    Friend WithEvents BrowseBathymetry As System.Windows.Forms.Button
    Friend WithEvents btnTidalSettings As System.Windows.Forms.Button
    Friend WithEvents btnTimeSeriesSettings As System.Windows.Forms.Button
    Friend WithEvents RadioWater As System.Windows.Forms.RadioButton
    Friend WithEvents RadioLand As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtTidal As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Simulation))
        Me.txtSimulationName = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.OpenFileBathymetry = New System.Windows.Forms.OpenFileDialog
        Me.OpenFileTidal = New System.Windows.Forms.OpenFileDialog
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ButtonEditTidal = New System.Windows.Forms.Button
        Me.BrowseTidal = New System.Windows.Forms.Button
        Me.txtTidal = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ButtonEditBathymetry = New System.Windows.Forms.Button
        Me.BrowseBathymetry = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtBathymetry = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.btnTimeSeriesSettings = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnTidalSettings = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnImages = New System.Windows.Forms.Button
        Me.RadioWater = New System.Windows.Forms.RadioButton
        Me.RadioLand = New System.Windows.Forms.RadioButton
        Me.HelpProvider = New System.Windows.Forms.HelpProvider
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtSimulationName
        '
        Me.txtSimulationName.Location = New System.Drawing.Point(80, 16)
        Me.txtSimulationName.Name = "txtSimulationName"
        Me.txtSimulationName.Size = New System.Drawing.Size(184, 20)
        Me.txtSimulationName.TabIndex = 15
        Me.txtSimulationName.Text = ""
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Name"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonOK
        '
        Me.ButtonOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonOK.Location = New System.Drawing.Point(64, 368)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.TabIndex = 8
        Me.ButtonOK.Text = "OK"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(144, 368)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.TabIndex = 9
        Me.ButtonCancel.Text = "Cancel"
        '
        'OpenFileBathymetry
        '
        Me.OpenFileBathymetry.DefaultExt = "dat"
        Me.OpenFileBathymetry.Filter = "Bathymetry Files|*.dat|All Files|*.*"
        Me.OpenFileBathymetry.Title = "Choose Bathymetry..."
        '
        'OpenFileTidal
        '
        Me.OpenFileTidal.Filter = "Tidal Files|*.dat|All Files|*.*"
        Me.OpenFileTidal.Title = "Choose Tidal File..."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.ButtonEditTidal, Me.BrowseTidal, Me.txtTidal, Me.Label3})
        Me.HelpProvider.SetHelpKeyword(Me.GroupBox1, "Mohid Graphical User Interface.htm#TidalComponentsFile")
        Me.HelpProvider.SetHelpNavigator(Me.GroupBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 160)
        Me.GroupBox1.Name = "GroupBox1"
        Me.HelpProvider.SetShowHelp(Me.GroupBox1, True)
        Me.GroupBox1.Size = New System.Drawing.Size(264, 80)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tidal Components"
        '
        'ButtonEditTidal
        '
        Me.ButtonEditTidal.Enabled = False
        Me.ButtonEditTidal.Location = New System.Drawing.Point(48, 48)
        Me.ButtonEditTidal.Name = "ButtonEditTidal"
        Me.ButtonEditTidal.TabIndex = 14
        Me.ButtonEditTidal.Text = "Edit..."
        '
        'BrowseTidal
        '
        Me.BrowseTidal.Location = New System.Drawing.Point(184, 48)
        Me.BrowseTidal.Name = "BrowseTidal"
        Me.BrowseTidal.Size = New System.Drawing.Size(72, 24)
        Me.BrowseTidal.TabIndex = 13
        Me.BrowseTidal.Text = "Browse..."
        '
        'txtTidal
        '
        Me.HelpProvider.SetHelpKeyword(Me.txtTidal, "Mohid Graphical User Interface.htm#TidalComponentsFile")
        Me.HelpProvider.SetHelpNavigator(Me.txtTidal, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtTidal.Location = New System.Drawing.Point(48, 24)
        Me.txtTidal.Name = "txtTidal"
        Me.HelpProvider.SetShowHelp(Me.txtTidal, True)
        Me.txtTidal.Size = New System.Drawing.Size(208, 20)
        Me.txtTidal.TabIndex = 12
        Me.txtTidal.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 16)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "File"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.ButtonEditBathymetry, Me.BrowseBathymetry, Me.Label2, Me.txtBathymetry})
        Me.HelpProvider.SetHelpKeyword(Me.GroupBox2, "Mohid Graphical User Interface.htm#GridDataFile")
        Me.HelpProvider.SetHelpNavigator(Me.GroupBox2, System.Windows.Forms.HelpNavigator.Topic)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 72)
        Me.GroupBox2.Name = "GroupBox2"
        Me.HelpProvider.SetShowHelp(Me.GroupBox2, True)
        Me.GroupBox2.Size = New System.Drawing.Size(264, 80)
        Me.GroupBox2.TabIndex = 13
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Grid Data"
        '
        'ButtonEditBathymetry
        '
        Me.ButtonEditBathymetry.Enabled = False
        Me.ButtonEditBathymetry.Location = New System.Drawing.Point(48, 48)
        Me.ButtonEditBathymetry.Name = "ButtonEditBathymetry"
        Me.ButtonEditBathymetry.TabIndex = 15
        Me.ButtonEditBathymetry.Text = "Edit..."
        '
        'BrowseBathymetry
        '
        Me.BrowseBathymetry.Location = New System.Drawing.Point(184, 48)
        Me.BrowseBathymetry.Name = "BrowseBathymetry"
        Me.BrowseBathymetry.Size = New System.Drawing.Size(72, 24)
        Me.BrowseBathymetry.TabIndex = 14
        Me.BrowseBathymetry.Text = "Browse..."
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 20)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "File"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBathymetry
        '
        Me.HelpProvider.SetHelpKeyword(Me.txtBathymetry, "Mohid Graphical User Interface.htm#GridDataFile")
        Me.HelpProvider.SetHelpNavigator(Me.txtBathymetry, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtBathymetry.Location = New System.Drawing.Point(48, 24)
        Me.txtBathymetry.Name = "txtBathymetry"
        Me.HelpProvider.SetShowHelp(Me.txtBathymetry, True)
        Me.txtBathymetry.Size = New System.Drawing.Size(208, 20)
        Me.txtBathymetry.TabIndex = 12
        Me.txtBathymetry.Text = ""
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnTimeSeriesSettings, Me.Label6, Me.Label5, Me.btnTidalSettings, Me.Label4, Me.btnImages})
        Me.GroupBox3.Location = New System.Drawing.Point(8, 248)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(264, 112)
        Me.GroupBox3.TabIndex = 17
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Operational Model"
        '
        'btnTimeSeriesSettings
        '
        Me.btnTimeSeriesSettings.Location = New System.Drawing.Point(184, 16)
        Me.btnTimeSeriesSettings.Name = "btnTimeSeriesSettings"
        Me.btnTimeSeriesSettings.TabIndex = 22
        Me.btnTimeSeriesSettings.Text = "Settings..."
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(184, 16)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "Automatic Time Series Creation"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(176, 24)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "Automatic Tidal Comparison"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnTidalSettings
        '
        Me.btnTidalSettings.Location = New System.Drawing.Point(184, 80)
        Me.btnTidalSettings.Name = "btnTidalSettings"
        Me.btnTidalSettings.TabIndex = 19
        Me.btnTidalSettings.Text = "Settings..."
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(176, 24)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Automatic Image Creation"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnImages
        '
        Me.btnImages.Location = New System.Drawing.Point(184, 48)
        Me.btnImages.Name = "btnImages"
        Me.btnImages.TabIndex = 17
        Me.btnImages.Text = "Settings..."
        '
        'RadioWater
        '
        Me.RadioWater.Checked = True
        Me.RadioWater.Location = New System.Drawing.Point(24, 40)
        Me.RadioWater.Name = "RadioWater"
        Me.RadioWater.TabIndex = 18
        Me.RadioWater.TabStop = True
        Me.RadioWater.Text = "Mohid Water"
        '
        'RadioLand
        '
        Me.RadioLand.Location = New System.Drawing.Point(160, 40)
        Me.RadioLand.Name = "RadioLand"
        Me.RadioLand.TabIndex = 19
        Me.RadioLand.Text = "Mohid Land"
        '
        'HelpProvider
        '
        Me.HelpProvider.HelpNamespace = System.Windows.Forms.Application.StartupPath + "\MohidHelp.chm"
        '
        'Simulation
        '
        Me.AcceptButton = Me.ButtonOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(282, 399)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioLand, Me.RadioWater, Me.GroupBox3, Me.GroupBox2, Me.GroupBox1, Me.ButtonCancel, Me.ButtonOK, Me.Label1, Me.txtSimulationName})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.HelpProvider.SetHelpKeyword(Me, "Mohid Graphical User Interface.htm#Simulations")
        Me.HelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Simulation"
        Me.HelpProvider.SetShowHelp(Me, True)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Simulation"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
