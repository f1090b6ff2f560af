Partial Class HydrodynamicFile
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(HydrodynamicFile))
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.TabColl = New System.Windows.Forms.TabControl
        Me.TabInput = New System.Windows.Forms.TabPage
        Me.chkLoadToMemory = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboInFileVersion = New System.Windows.Forms.ComboBox
        Me.ComboFileType = New System.Windows.Forms.ComboBox
        Me.btnBrowseInfield = New System.Windows.Forms.Button
        Me.txtInField = New System.Windows.Forms.TextBox
        Me.TabOutput = New System.Windows.Forms.TabPage
        Me.GroupNewBatim = New System.Windows.Forms.GroupBox
        Me.btnBrowseNewBatim = New System.Windows.Forms.Button
        Me.txtNewBatim = New System.Windows.Forms.TextBox
        Me.GroupWindow = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtJUB = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtJLB = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtIUB = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtILB = New System.Windows.Forms.TextBox
        Me.chkWindow = New System.Windows.Forms.CheckBox
        Me.GroupSpaceIntegration = New System.Windows.Forms.GroupBox
        Me.ComboIntegrationType = New System.Windows.Forms.ComboBox
        Me.txtIntegrationCells = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtDTRecording = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.chkSpaceIntegration = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ComboOutFileVersion = New System.Windows.Forms.ComboBox
        Me.chkTimeIntegation = New System.Windows.Forms.CheckBox
        Me.btnBrowseOutput = New System.Windows.Forms.Button
        Me.txtOutField = New System.Windows.Forms.TextBox
        Me.chkInput = New System.Windows.Forms.CheckBox
        Me.chkOutput = New System.Windows.Forms.CheckBox
        Me.OpenFileInput = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileOutput = New System.Windows.Forms.SaveFileDialog
        Me.SaveFileBatim = New System.Windows.Forms.SaveFileDialog
        Me.TabColl.SuspendLayout()
        Me.TabInput.SuspendLayout()
        Me.TabOutput.SuspendLayout()
        Me.GroupNewBatim.SuspendLayout()
        Me.GroupWindow.SuspendLayout()
        Me.GroupSpaceIntegration.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonOK
        '
        Me.ButtonOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonOK.Location = New System.Drawing.Point(132, 416)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.TabIndex = 0
        Me.ButtonOK.Text = "OK"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(212, 416)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.TabIndex = 1
        Me.ButtonCancel.Text = "Cancel"
        '
        'TabColl
        '
        Me.TabColl.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabInput, Me.TabOutput})
        Me.TabColl.Location = New System.Drawing.Point(16, 40)
        Me.TabColl.Name = "TabColl"
        Me.TabColl.SelectedIndex = 0
        Me.TabColl.Size = New System.Drawing.Size(384, 368)
        Me.TabColl.TabIndex = 2
        '
        'TabInput
        '
        Me.TabInput.Controls.AddRange(New System.Windows.Forms.Control() {Me.chkLoadToMemory, Me.Label2, Me.Label1, Me.ComboInFileVersion, Me.ComboFileType, Me.btnBrowseInfield, Me.txtInField})
        Me.TabInput.Location = New System.Drawing.Point(4, 22)
        Me.TabInput.Name = "TabInput"
        Me.TabInput.Size = New System.Drawing.Size(376, 342)
        Me.TabInput.TabIndex = 0
        Me.TabInput.Text = "Input File"
        '
        'chkLoadToMemory
        '
        Me.chkLoadToMemory.Location = New System.Drawing.Point(16, 128)
        Me.chkLoadToMemory.Name = "chkLoadToMemory"
        Me.chkLoadToMemory.Size = New System.Drawing.Size(136, 24)
        Me.chkLoadToMemory.TabIndex = 12
        Me.chkLoadToMemory.Text = "Load to Memory"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "File Version"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "File Type"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboInFileVersion
        '
        Me.ComboInFileVersion.Items.AddRange(New Object() {"1", "2"})
        Me.ComboInFileVersion.Location = New System.Drawing.Point(160, 88)
        Me.ComboInFileVersion.Name = "ComboInFileVersion"
        Me.ComboInFileVersion.Size = New System.Drawing.Size(121, 21)
        Me.ComboInFileVersion.TabIndex = 9
        Me.ComboInFileVersion.Text = "2"
        '
        'ComboFileType
        '
        Me.ComboFileType.Items.AddRange(New Object() {"M2_Tide_type", "BeginEnd_type"})
        Me.ComboFileType.Location = New System.Drawing.Point(160, 48)
        Me.ComboFileType.Name = "ComboFileType"
        Me.ComboFileType.Size = New System.Drawing.Size(121, 21)
        Me.ComboFileType.TabIndex = 8
        '
        'btnBrowseInfield
        '
        Me.btnBrowseInfield.Location = New System.Drawing.Point(287, 16)
        Me.btnBrowseInfield.Name = "btnBrowseInfield"
        Me.btnBrowseInfield.TabIndex = 7
        Me.btnBrowseInfield.Text = "Browse..."
        '
        'txtInField
        '
        Me.txtInField.Location = New System.Drawing.Point(15, 16)
        Me.txtInField.Name = "txtInField"
        Me.txtInField.Size = New System.Drawing.Size(264, 20)
        Me.txtInField.TabIndex = 6
        Me.txtInField.Text = "InputFile.bin"
        '
        'TabOutput
        '
        Me.TabOutput.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupNewBatim, Me.GroupWindow, Me.chkWindow, Me.GroupSpaceIntegration, Me.txtDTRecording, Me.Label4, Me.chkSpaceIntegration, Me.Label3, Me.ComboOutFileVersion, Me.chkTimeIntegation, Me.btnBrowseOutput, Me.txtOutField})
        Me.TabOutput.Location = New System.Drawing.Point(4, 22)
        Me.TabOutput.Name = "TabOutput"
        Me.TabOutput.Size = New System.Drawing.Size(376, 342)
        Me.TabOutput.TabIndex = 1
        Me.TabOutput.Text = "Output File"
        '
        'GroupNewBatim
        '
        Me.GroupNewBatim.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnBrowseNewBatim, Me.txtNewBatim})
        Me.GroupNewBatim.Enabled = False
        Me.GroupNewBatim.Location = New System.Drawing.Point(16, 280)
        Me.GroupNewBatim.Name = "GroupNewBatim"
        Me.GroupNewBatim.Size = New System.Drawing.Size(344, 48)
        Me.GroupNewBatim.TabIndex = 20
        Me.GroupNewBatim.TabStop = False
        Me.GroupNewBatim.Text = "New Bathymetry"
        '
        'btnBrowseNewBatim
        '
        Me.btnBrowseNewBatim.Location = New System.Drawing.Point(256, 16)
        Me.btnBrowseNewBatim.Name = "btnBrowseNewBatim"
        Me.btnBrowseNewBatim.TabIndex = 11
        Me.btnBrowseNewBatim.Text = "Browse..."
        '
        'txtNewBatim
        '
        Me.txtNewBatim.Location = New System.Drawing.Point(8, 16)
        Me.txtNewBatim.Name = "txtNewBatim"
        Me.txtNewBatim.Size = New System.Drawing.Size(240, 20)
        Me.txtNewBatim.TabIndex = 10
        Me.txtNewBatim.Text = ""
        '
        'GroupWindow
        '
        Me.GroupWindow.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label8, Me.txtJUB, Me.Label9, Me.txtJLB, Me.Label7, Me.txtIUB, Me.Label6, Me.txtILB})
        Me.GroupWindow.Enabled = False
        Me.GroupWindow.Location = New System.Drawing.Point(136, 200)
        Me.GroupWindow.Name = "GroupWindow"
        Me.GroupWindow.Size = New System.Drawing.Size(224, 80)
        Me.GroupWindow.TabIndex = 19
        Me.GroupWindow.TabStop = False
        Me.GroupWindow.Text = "Window"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(112, 48)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 23)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "JUB"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtJUB
        '
        Me.txtJUB.Location = New System.Drawing.Point(152, 48)
        Me.txtJUB.Name = "txtJUB"
        Me.txtJUB.Size = New System.Drawing.Size(56, 20)
        Me.txtJUB.TabIndex = 19
        Me.txtJUB.Text = "2"
        Me.txtJUB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(112, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 23)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "JLB"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtJLB
        '
        Me.txtJLB.Location = New System.Drawing.Point(152, 16)
        Me.txtJLB.Name = "txtJLB"
        Me.txtJLB.Size = New System.Drawing.Size(56, 20)
        Me.txtJLB.TabIndex = 17
        Me.txtJLB.Text = "1"
        Me.txtJLB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(16, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 23)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "IUB"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtIUB
        '
        Me.txtIUB.Location = New System.Drawing.Point(48, 48)
        Me.txtIUB.Name = "txtIUB"
        Me.txtIUB.Size = New System.Drawing.Size(56, 20)
        Me.txtIUB.TabIndex = 15
        Me.txtIUB.Text = "2"
        Me.txtIUB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 23)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "ILB"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtILB
        '
        Me.txtILB.Location = New System.Drawing.Point(48, 16)
        Me.txtILB.Name = "txtILB"
        Me.txtILB.Size = New System.Drawing.Size(56, 20)
        Me.txtILB.TabIndex = 0
        Me.txtILB.Text = "1"
        Me.txtILB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkWindow
        '
        Me.chkWindow.Location = New System.Drawing.Point(16, 208)
        Me.chkWindow.Name = "chkWindow"
        Me.chkWindow.Size = New System.Drawing.Size(88, 24)
        Me.chkWindow.TabIndex = 18
        Me.chkWindow.Text = "Window"
        '
        'GroupSpaceIntegration
        '
        Me.GroupSpaceIntegration.Controls.AddRange(New System.Windows.Forms.Control() {Me.ComboIntegrationType, Me.txtIntegrationCells, Me.Label5})
        Me.GroupSpaceIntegration.Enabled = False
        Me.GroupSpaceIntegration.Location = New System.Drawing.Point(16, 144)
        Me.GroupSpaceIntegration.Name = "GroupSpaceIntegration"
        Me.GroupSpaceIntegration.Size = New System.Drawing.Size(344, 48)
        Me.GroupSpaceIntegration.TabIndex = 17
        Me.GroupSpaceIntegration.TabStop = False
        Me.GroupSpaceIntegration.Text = "Space Integration"
        '
        'ComboIntegrationType
        '
        Me.ComboIntegrationType.Items.AddRange(New Object() {"MeanVal_Type", "MaxVal_Type"})
        Me.ComboIntegrationType.Location = New System.Drawing.Point(216, 16)
        Me.ComboIntegrationType.Name = "ComboIntegrationType"
        Me.ComboIntegrationType.Size = New System.Drawing.Size(121, 21)
        Me.ComboIntegrationType.TabIndex = 19
        Me.ComboIntegrationType.Text = "MeanVal_Type"
        '
        'txtIntegrationCells
        '
        Me.txtIntegrationCells.Location = New System.Drawing.Point(112, 16)
        Me.txtIntegrationCells.Name = "txtIntegrationCells"
        Me.txtIntegrationCells.Size = New System.Drawing.Size(72, 20)
        Me.txtIntegrationCells.TabIndex = 18
        Me.txtIntegrationCells.Text = "1"
        Me.txtIntegrationCells.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Integration Cells"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDTRecording
        '
        Me.txtDTRecording.Location = New System.Drawing.Point(160, 112)
        Me.txtDTRecording.Name = "txtDTRecording"
        Me.txtDTRecording.Size = New System.Drawing.Size(120, 20)
        Me.txtDTRecording.TabIndex = 16
        Me.txtDTRecording.Text = "60"
        Me.txtDTRecording.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "DT Recording [s]"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSpaceIntegration
        '
        Me.chkSpaceIntegration.Location = New System.Drawing.Point(168, 48)
        Me.chkSpaceIntegration.Name = "chkSpaceIntegration"
        Me.chkSpaceIntegration.Size = New System.Drawing.Size(112, 24)
        Me.chkSpaceIntegration.TabIndex = 14
        Me.chkSpaceIntegration.Text = "Space Integration"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "File Version"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboOutFileVersion
        '
        Me.ComboOutFileVersion.Items.AddRange(New Object() {"1", "2"})
        Me.ComboOutFileVersion.Location = New System.Drawing.Point(160, 80)
        Me.ComboOutFileVersion.Name = "ComboOutFileVersion"
        Me.ComboOutFileVersion.Size = New System.Drawing.Size(121, 21)
        Me.ComboOutFileVersion.TabIndex = 12
        Me.ComboOutFileVersion.Text = "2"
        '
        'chkTimeIntegation
        '
        Me.chkTimeIntegation.Location = New System.Drawing.Point(16, 48)
        Me.chkTimeIntegation.Name = "chkTimeIntegation"
        Me.chkTimeIntegation.Size = New System.Drawing.Size(120, 24)
        Me.chkTimeIntegation.TabIndex = 10
        Me.chkTimeIntegation.Text = "Time Integration"
        '
        'btnBrowseOutput
        '
        Me.btnBrowseOutput.Location = New System.Drawing.Point(288, 16)
        Me.btnBrowseOutput.Name = "btnBrowseOutput"
        Me.btnBrowseOutput.TabIndex = 9
        Me.btnBrowseOutput.Text = "Browse..."
        '
        'txtOutField
        '
        Me.txtOutField.Location = New System.Drawing.Point(16, 16)
        Me.txtOutField.Name = "txtOutField"
        Me.txtOutField.Size = New System.Drawing.Size(264, 20)
        Me.txtOutField.TabIndex = 8
        Me.txtOutField.Text = "OutputFile.bin"
        '
        'chkInput
        '
        Me.chkInput.Location = New System.Drawing.Point(16, 8)
        Me.chkInput.Name = "chkInput"
        Me.chkInput.TabIndex = 3
        Me.chkInput.Text = "Input"
        '
        'chkOutput
        '
        Me.chkOutput.Location = New System.Drawing.Point(128, 8)
        Me.chkOutput.Name = "chkOutput"
        Me.chkOutput.TabIndex = 4
        Me.chkOutput.Text = "Output"
        '
        'OpenFileInput
        '
        Me.OpenFileInput.DefaultExt = "bin"
        Me.OpenFileInput.Filter = "Hydrodynamic Files|*.bin|All Files|*.*"
        Me.OpenFileInput.RestoreDirectory = True
        Me.OpenFileInput.Title = "Choose Hydrodynamic File"
        '
        'SaveFileOutput
        '
        Me.SaveFileOutput.DefaultExt = "bin"
        Me.SaveFileOutput.FileName = "HydrodynamicFile"
        Me.SaveFileOutput.Filter = "Hydrodynamic Files|*.bin|All Files|*.*"
        Me.SaveFileOutput.RestoreDirectory = True
        Me.SaveFileOutput.Title = "Save Hydrodynamic File As..."
        '
        'SaveFileBatim
        '
        Me.SaveFileBatim.DefaultExt = "dat"
        Me.SaveFileBatim.FileName = "NewBathymetry"
        Me.SaveFileBatim.Filter = "Bathymetry Files|*.dat|All Files|*.*"
        Me.SaveFileBatim.RestoreDirectory = True
        Me.SaveFileBatim.Title = "Save Bathymetry As..."
        '
        'HydrodynamicFile
        '
        Me.AcceptButton = Me.ButtonOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(418, 448)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.chkOutput, Me.chkInput, Me.TabColl, Me.ButtonCancel, Me.ButtonOK})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "HydrodynamicFile"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Hydrodynamic File"
        Me.TabColl.ResumeLayout(False)
        Me.TabInput.ResumeLayout(False)
        Me.TabOutput.ResumeLayout(False)
        Me.GroupNewBatim.ResumeLayout(False)
        Me.GroupWindow.ResumeLayout(False)
        Me.GroupSpaceIntegration.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkInput As System.Windows.Forms.CheckBox
    Friend WithEvents chkOutput As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ComboInFileVersion As System.Windows.Forms.ComboBox
    Friend WithEvents ComboFileType As System.Windows.Forms.ComboBox
    Friend WithEvents btnBrowseInfield As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtInField As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents chkLoadToMemory As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents OpenFileInput As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnBrowseOutput As System.Windows.Forms.Button
    Friend WithEvents txtOutField As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chkTimeIntegation As System.Windows.Forms.CheckBox
    Friend WithEvents ComboOutFileVersion As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents chkSpaceIntegration As System.Windows.Forms.CheckBox
    Friend WithEvents txtDTRecording As System.Windows.Forms.TextBox
    Friend WithEvents GroupSpaceIntegration As System.Windows.Forms.GroupBox
    Friend WithEvents TabInput As System.Windows.Forms.TabPage
    Friend WithEvents TabColl As System.Windows.Forms.TabControl
    Friend WithEvents txtIntegrationCells As System.Windows.Forms.TextBox
    Friend WithEvents ComboIntegrationType As System.Windows.Forms.ComboBox
    Friend WithEvents txtNewBatim As System.Windows.Forms.TextBox
    Friend WithEvents chkWindow As System.Windows.Forms.CheckBox
    Friend WithEvents TabOutput As System.Windows.Forms.TabPage
    Friend WithEvents GroupWindow As System.Windows.Forms.GroupBox
    Friend WithEvents SaveFileBatim As System.Windows.Forms.SaveFileDialog
    Friend WithEvents txtILB As System.Windows.Forms.TextBox
    Friend WithEvents txtIUB As System.Windows.Forms.TextBox
    Friend WithEvents txtJUB As System.Windows.Forms.TextBox
    Friend WithEvents SaveFileOutput As System.Windows.Forms.SaveFileDialog
    Friend WithEvents txtJLB As System.Windows.Forms.TextBox
    Friend WithEvents GroupNewBatim As System.Windows.Forms.GroupBox
    Friend WithEvents btnBrowseNewBatim As System.Windows.Forms.Button
End Class
