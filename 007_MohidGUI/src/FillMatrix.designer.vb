<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FillMatrix
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RadioSolutionFromFile As System.Windows.Forms.RadioButton
    Friend WithEvents RadioSolutionFromModel As System.Windows.Forms.RadioButton
    Friend WithEvents RadioOld As System.Windows.Forms.RadioButton
    Friend WithEvents RadioConstantSolution As System.Windows.Forms.RadioButton
    Friend WithEvents DefaultValue As Mohid_Base.ReadValue
    Friend WithEvents RadioLayers As System.Windows.Forms.RadioButton
    Friend WithEvents RadioTimeSerie As System.Windows.Forms.RadioButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtLayersFile As System.Windows.Forms.TextBox
    Friend WithEvents RadioHDF5 As System.Windows.Forms.RadioButton
    Friend WithEvents txtLayersValues As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents RadioBoxes As System.Windows.Forms.RadioButton
    Friend WithEvents txtFile As System.Windows.Forms.TextBox
    Friend WithEvents GroupSolutionFromFile As System.Windows.Forms.GroupBox
    Friend WithEvents txtBoxesFile As System.Windows.Forms.TextBox
    Friend WithEvents txtBoxesValues As System.Windows.Forms.TextBox
    Friend WithEvents RadioFile As System.Windows.Forms.RadioButton
    Friend WithEvents GroupSolution As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents RadioConstant As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonBrowseProfile As System.Windows.Forms.Button
    Friend WithEvents GroupByLayers As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonByLayers As System.Windows.Forms.Button
    Friend WithEvents GroupByFile As System.Windows.Forms.GroupBox
    Friend WithEvents GroupProfile As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonBrowseFile As System.Windows.Forms.Button
    Friend WithEvents GroupByBoxes As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonBrowseBoxes As System.Windows.Forms.Button
    Friend WithEvents RadioProfile As System.Windows.Forms.RadioButton
    Friend WithEvents GroupFillMatrix As System.Windows.Forms.GroupBox
    Friend WithEvents GroupInitializationMethod As System.Windows.Forms.GroupBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupFillMatrix = New System.Windows.Forms.GroupBox()
        Me.GroupProfile = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ButtonBrowseProfile = New System.Windows.Forms.Button()
        Me.DefaultValue = New Mohid_Base.ReadValue()
        Me.GroupByLayers = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtLayersValues = New System.Windows.Forms.TextBox()
        Me.txtLayersFile = New System.Windows.Forms.TextBox()
        Me.ButtonByLayers = New System.Windows.Forms.Button()
        Me.GroupByFile = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtFile = New System.Windows.Forms.TextBox()
        Me.ButtonBrowseFile = New System.Windows.Forms.Button()
        Me.GroupByBoxes = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtBoxesValues = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtBoxesFile = New System.Windows.Forms.TextBox()
        Me.ButtonBrowseBoxes = New System.Windows.Forms.Button()
        Me.GroupInitializationMethod = New System.Windows.Forms.GroupBox()
        Me.RadioProfile = New System.Windows.Forms.RadioButton()
        Me.RadioOld = New System.Windows.Forms.RadioButton()
        Me.RadioFile = New System.Windows.Forms.RadioButton()
        Me.RadioLayers = New System.Windows.Forms.RadioButton()
        Me.RadioBoxes = New System.Windows.Forms.RadioButton()
        Me.RadioConstant = New System.Windows.Forms.RadioButton()
        Me.GroupSolution = New System.Windows.Forms.GroupBox()
        Me.GroupSolutionFromFile = New System.Windows.Forms.GroupBox()
        Me.RadioHDF5 = New System.Windows.Forms.RadioButton()
        Me.RadioTimeSerie = New System.Windows.Forms.RadioButton()
        Me.RadioConstantSolution = New System.Windows.Forms.RadioButton()
        Me.RadioSolutionFromModel = New System.Windows.Forms.RadioButton()
        Me.RadioSolutionFromFile = New System.Windows.Forms.RadioButton()
        Me.GroupFillMatrix.SuspendLayout()
        Me.GroupProfile.SuspendLayout()
        Me.GroupByLayers.SuspendLayout()
        Me.GroupByFile.SuspendLayout()
        Me.GroupByBoxes.SuspendLayout()
        Me.GroupInitializationMethod.SuspendLayout()
        Me.GroupSolution.SuspendLayout()
        Me.GroupSolutionFromFile.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupFillMatrix
        '
        Me.GroupFillMatrix.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupProfile, Me.DefaultValue, Me.GroupByLayers, Me.GroupByFile, Me.GroupByBoxes, Me.GroupInitializationMethod})
        Me.GroupFillMatrix.Location = New System.Drawing.Point(8, 16)
        Me.GroupFillMatrix.Name = "GroupFillMatrix"
        Me.GroupFillMatrix.Size = New System.Drawing.Size(392, 384)
        Me.GroupFillMatrix.TabIndex = 7
        Me.GroupFillMatrix.TabStop = False
        Me.GroupFillMatrix.Text = "Initialization"
        '
        'GroupProfile
        '
        Me.GroupProfile.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.TextBox1, Me.ButtonBrowseProfile})
        Me.GroupProfile.Location = New System.Drawing.Point(8, 328)
        Me.GroupProfile.Name = "GroupProfile"
        Me.GroupProfile.Size = New System.Drawing.Size(376, 48)
        Me.GroupProfile.TabIndex = 12
        Me.GroupProfile.TabStop = False
        Me.GroupProfile.Text = "By profile..."
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 16)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "File"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(48, 16)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(232, 20)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Text = ""
        '
        'ButtonBrowseProfile
        '
        Me.ButtonBrowseProfile.Location = New System.Drawing.Point(288, 16)
        Me.ButtonBrowseProfile.Name = "ButtonBrowseProfile"
        Me.ButtonBrowseProfile.TabIndex = 0
        Me.ButtonBrowseProfile.Text = "Browse..."
        '
        'DefaultValue
        '
        Me.DefaultValue.LabelText = "Default value"
        Me.DefaultValue.Location = New System.Drawing.Point(16, 16)
        Me.DefaultValue.Name = "DefaultValue"
        Me.DefaultValue.Size = New System.Drawing.Size(368, 24)
        Me.DefaultValue.TabIndex = 11
        Me.DefaultValue.Value = 0.0!
        '
        'GroupByLayers
        '
        Me.GroupByLayers.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label7, Me.Label6, Me.txtLayersValues, Me.txtLayersFile, Me.ButtonByLayers})
        Me.GroupByLayers.Location = New System.Drawing.Point(8, 232)
        Me.GroupByLayers.Name = "GroupByLayers"
        Me.GroupByLayers.Size = New System.Drawing.Size(376, 80)
        Me.GroupByLayers.TabIndex = 10
        Me.GroupByLayers.TabStop = False
        Me.GroupByLayers.Text = "By layers..."
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(16, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 16)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "File"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 24)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Layers values"
        '
        'txtLayersValues
        '
        Me.txtLayersValues.Location = New System.Drawing.Point(48, 48)
        Me.txtLayersValues.Name = "txtLayersValues"
        Me.txtLayersValues.Size = New System.Drawing.Size(320, 20)
        Me.txtLayersValues.TabIndex = 2
        Me.txtLayersValues.Text = ""
        '
        'txtLayersFile
        '
        Me.txtLayersFile.Location = New System.Drawing.Point(48, 16)
        Me.txtLayersFile.Name = "txtLayersFile"
        Me.txtLayersFile.Size = New System.Drawing.Size(232, 20)
        Me.txtLayersFile.TabIndex = 1
        Me.txtLayersFile.Text = ""
        '
        'ButtonByLayers
        '
        Me.ButtonByLayers.Location = New System.Drawing.Point(288, 16)
        Me.ButtonByLayers.Name = "ButtonByLayers"
        Me.ButtonByLayers.TabIndex = 0
        Me.ButtonByLayers.Text = "Browse..."
        '
        'GroupByFile
        '
        Me.GroupByFile.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label8, Me.txtFile, Me.ButtonBrowseFile})
        Me.GroupByFile.Location = New System.Drawing.Point(8, 176)
        Me.GroupByFile.Name = "GroupByFile"
        Me.GroupByFile.Size = New System.Drawing.Size(376, 48)
        Me.GroupByFile.TabIndex = 9
        Me.GroupByFile.TabStop = False
        Me.GroupByFile.Text = "By ASCII file..."
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(16, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 16)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "File"
        '
        'txtFile
        '
        Me.txtFile.Location = New System.Drawing.Point(48, 16)
        Me.txtFile.Name = "txtFile"
        Me.txtFile.Size = New System.Drawing.Size(232, 20)
        Me.txtFile.TabIndex = 1
        Me.txtFile.Text = ""
        '
        'ButtonBrowseFile
        '
        Me.ButtonBrowseFile.Location = New System.Drawing.Point(288, 16)
        Me.ButtonBrowseFile.Name = "ButtonBrowseFile"
        Me.ButtonBrowseFile.TabIndex = 0
        Me.ButtonBrowseFile.Text = "Browse..."
        '
        'GroupByBoxes
        '
        Me.GroupByBoxes.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label10, Me.txtBoxesValues, Me.Label9, Me.txtBoxesFile, Me.ButtonBrowseBoxes})
        Me.GroupByBoxes.Location = New System.Drawing.Point(8, 96)
        Me.GroupByBoxes.Name = "GroupByBoxes"
        Me.GroupByBoxes.Size = New System.Drawing.Size(376, 80)
        Me.GroupByBoxes.TabIndex = 8
        Me.GroupByBoxes.TabStop = False
        Me.GroupByBoxes.Text = "By boxes..."
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 24)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "Boxes field"
        '
        'txtBoxesValues
        '
        Me.txtBoxesValues.Location = New System.Drawing.Point(48, 48)
        Me.txtBoxesValues.Name = "txtBoxesValues"
        Me.txtBoxesValues.Size = New System.Drawing.Size(320, 20)
        Me.txtBoxesValues.TabIndex = 7
        Me.txtBoxesValues.Text = ""
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(16, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 16)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "File"
        '
        'txtBoxesFile
        '
        Me.txtBoxesFile.Location = New System.Drawing.Point(48, 16)
        Me.txtBoxesFile.Name = "txtBoxesFile"
        Me.txtBoxesFile.Size = New System.Drawing.Size(232, 20)
        Me.txtBoxesFile.TabIndex = 1
        Me.txtBoxesFile.Text = ""
        '
        'ButtonBrowseBoxes
        '
        Me.ButtonBrowseBoxes.Location = New System.Drawing.Point(288, 16)
        Me.ButtonBrowseBoxes.Name = "ButtonBrowseBoxes"
        Me.ButtonBrowseBoxes.TabIndex = 0
        Me.ButtonBrowseBoxes.Text = "Browse..."
        '
        'GroupInitializationMethod
        '
        Me.GroupInitializationMethod.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioProfile, Me.RadioOld, Me.RadioFile, Me.RadioLayers, Me.RadioBoxes, Me.RadioConstant})
        Me.GroupInitializationMethod.Location = New System.Drawing.Point(8, 48)
        Me.GroupInitializationMethod.Name = "GroupInitializationMethod"
        Me.GroupInitializationMethod.Size = New System.Drawing.Size(376, 48)
        Me.GroupInitializationMethod.TabIndex = 7
        Me.GroupInitializationMethod.TabStop = False
        Me.GroupInitializationMethod.Text = "Initialization method"
        '
        'RadioProfile
        '
        Me.RadioProfile.Location = New System.Drawing.Point(256, 16)
        Me.RadioProfile.Name = "RadioProfile"
        Me.RadioProfile.Size = New System.Drawing.Size(56, 24)
        Me.RadioProfile.TabIndex = 5
        Me.RadioProfile.Text = "Profile"
        '
        'RadioOld
        '
        Me.RadioOld.Location = New System.Drawing.Point(320, 16)
        Me.RadioOld.Name = "RadioOld"
        Me.RadioOld.Size = New System.Drawing.Size(40, 24)
        Me.RadioOld.TabIndex = 4
        Me.RadioOld.Text = "Old"
        '
        'RadioFile
        '
        Me.RadioFile.Location = New System.Drawing.Point(208, 16)
        Me.RadioFile.Name = "RadioFile"
        Me.RadioFile.Size = New System.Drawing.Size(56, 24)
        Me.RadioFile.TabIndex = 3
        Me.RadioFile.Text = "File"
        '
        'RadioLayers
        '
        Me.RadioLayers.Location = New System.Drawing.Point(144, 16)
        Me.RadioLayers.Name = "RadioLayers"
        Me.RadioLayers.Size = New System.Drawing.Size(56, 24)
        Me.RadioLayers.TabIndex = 2
        Me.RadioLayers.Text = "Layers"
        '
        'RadioBoxes
        '
        Me.RadioBoxes.Location = New System.Drawing.Point(80, 16)
        Me.RadioBoxes.Name = "RadioBoxes"
        Me.RadioBoxes.Size = New System.Drawing.Size(56, 24)
        Me.RadioBoxes.TabIndex = 1
        Me.RadioBoxes.Text = "Boxes"
        '
        'RadioConstant
        '
        Me.RadioConstant.Checked = True
        Me.RadioConstant.Location = New System.Drawing.Point(8, 16)
        Me.RadioConstant.Name = "RadioConstant"
        Me.RadioConstant.Size = New System.Drawing.Size(72, 24)
        Me.RadioConstant.TabIndex = 0
        Me.RadioConstant.TabStop = True
        Me.RadioConstant.Text = "Constant"
        '
        'GroupSolution
        '
        Me.GroupSolution.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioSolutionFromFile, Me.RadioSolutionFromModel, Me.RadioConstantSolution, Me.GroupSolutionFromFile})
        Me.GroupSolution.Location = New System.Drawing.Point(8, 408)
        Me.GroupSolution.Name = "GroupSolution"
        Me.GroupSolution.Size = New System.Drawing.Size(392, 88)
        Me.GroupSolution.TabIndex = 8
        Me.GroupSolution.TabStop = False
        Me.GroupSolution.Text = "Solution"
        '
        'GroupSolutionFromFile
        '
        Me.GroupSolutionFromFile.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioHDF5, Me.RadioTimeSerie})
        Me.GroupSolutionFromFile.Location = New System.Drawing.Point(248, 8)
        Me.GroupSolutionFromFile.Name = "GroupSolutionFromFile"
        Me.GroupSolutionFromFile.Size = New System.Drawing.Size(136, 72)
        Me.GroupSolutionFromFile.TabIndex = 3
        Me.GroupSolutionFromFile.TabStop = False
        Me.GroupSolutionFromFile.Text = "Read solution from file"
        '
        'RadioHDF5
        '
        Me.RadioHDF5.Location = New System.Drawing.Point(16, 40)
        Me.RadioHDF5.Name = "RadioHDF5"
        Me.RadioHDF5.Size = New System.Drawing.Size(88, 24)
        Me.RadioHDF5.TabIndex = 5
        Me.RadioHDF5.Text = "HDF file"
        '
        'RadioTimeSerie
        '
        Me.RadioTimeSerie.Location = New System.Drawing.Point(16, 16)
        Me.RadioTimeSerie.Name = "RadioTimeSerie"
        Me.RadioTimeSerie.Size = New System.Drawing.Size(88, 24)
        Me.RadioTimeSerie.TabIndex = 4
        Me.RadioTimeSerie.Text = "Time serie"
        '
        'RadioConstantSolution
        '
        Me.RadioConstantSolution.Location = New System.Drawing.Point(16, 24)
        Me.RadioConstantSolution.Name = "RadioConstantSolution"
        Me.RadioConstantSolution.Size = New System.Drawing.Size(112, 24)
        Me.RadioConstantSolution.TabIndex = 4
        Me.RadioConstantSolution.Text = "Remain constant"
        '
        'RadioSolutionFromModel
        '
        Me.RadioSolutionFromModel.Location = New System.Drawing.Point(16, 48)
        Me.RadioSolutionFromModel.Name = "RadioSolutionFromModel"
        Me.RadioSolutionFromModel.Size = New System.Drawing.Size(112, 24)
        Me.RadioSolutionFromModel.TabIndex = 5
        Me.RadioSolutionFromModel.Text = "From model"
        '
        'RadioSolutionFromFile
        '
        Me.RadioSolutionFromFile.Location = New System.Drawing.Point(128, 24)
        Me.RadioSolutionFromFile.Name = "RadioSolutionFromFile"
        Me.RadioSolutionFromFile.Size = New System.Drawing.Size(112, 24)
        Me.RadioSolutionFromFile.TabIndex = 6
        Me.RadioSolutionFromFile.Text = "From file"
        '
        'FillMatrix
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(410, 504)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupSolution, Me.GroupFillMatrix})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FillMatrix"
        Me.Text = "FillMatrix"
        Me.GroupFillMatrix.ResumeLayout(False)
        Me.GroupProfile.ResumeLayout(False)
        Me.GroupByLayers.ResumeLayout(False)
        Me.GroupByFile.ResumeLayout(False)
        Me.GroupByBoxes.ResumeLayout(False)
        Me.GroupInitializationMethod.ResumeLayout(False)
        Me.GroupSolution.ResumeLayout(False)
        Me.GroupSolutionFromFile.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
