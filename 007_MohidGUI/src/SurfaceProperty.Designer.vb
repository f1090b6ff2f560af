Partial Public Class SurfaceProperty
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
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxFile As System.Windows.Forms.GroupBox
    Friend WithEvents RadioDim2D As System.Windows.Forms.RadioButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupFileFormat As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ComboBoxUnits As System.Windows.Forms.ComboBox
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents RadioTimeConstant As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents RadioSpaceConstant As System.Windows.Forms.RadioButton
    Friend WithEvents RadioSpaceBox As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents RadioDim1D As System.Windows.Forms.RadioButton
    Friend WithEvents txtDefault1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDefault2 As System.Windows.Forms.TextBox
    Friend WithEvents chkUseRandom As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents txtRandomComponent As System.Windows.Forms.TextBox
    Friend WithEvents RadioTimeVariable As System.Windows.Forms.RadioButton
    Friend WithEvents RadioSourceModel As System.Windows.Forms.RadioButton
    Friend WithEvents txtSourceFile As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RadioFileASCII As System.Windows.Forms.RadioButton
    Friend WithEvents txtDataColumn1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDataColumn2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtFileName As System.Windows.Forms.TextBox
    Friend WithEvents txtBoxesValue1 As System.Windows.Forms.TextBox
    Friend WithEvents txtBoxesValue2 As System.Windows.Forms.TextBox
    Friend WithEvents RadioSpaceFile As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents chkStatistic As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents txtStatisticsFile As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstInstant As System.Windows.Forms.TextBox
    Friend WithEvents txtDTInstant As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents chkUseRamp As System.Windows.Forms.CheckBox
    Friend WithEvents txtRampPeridos As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxRampUnits As System.Windows.Forms.ComboBox
    Friend WithEvents RadioSourceFile As System.Windows.Forms.RadioButton
    Friend WithEvents RadioFileEU As System.Windows.Forms.RadioButton
    Friend WithEvents TabPageOutput As System.Windows.Forms.TabPage
    Friend WithEvents chkHDF As System.Windows.Forms.CheckBox
    Friend WithEvents chkTimeSerie As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupSolar As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupSource As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TabPageGeneral As System.Windows.Forms.TabPage
    Friend WithEvents GroupWind As System.Windows.Forms.GroupBox
    Friend WithEvents TabPageSpace As System.Windows.Forms.TabPage
    Friend WithEvents TabPageTime As System.Windows.Forms.TabPage
    Friend WithEvents TabPageExtra As System.Windows.Forms.TabPage
    Friend WithEvents txtAlbedo As System.Windows.Forms.TextBox
    Friend WithEvents txtCDWind As System.Windows.Forms.TextBox
    Friend WithEvents chkUseCDWind As System.Windows.Forms.CheckBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SurfaceProperty))
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.ComboBoxUnits = New System.Windows.Forms.ComboBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPageGeneral = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.ComboBoxRampUnits = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtRampPeridos = New System.Windows.Forms.TextBox
        Me.chkUseRamp = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RadioSpaceFile = New System.Windows.Forms.RadioButton
        Me.RadioSpaceBox = New System.Windows.Forms.RadioButton
        Me.RadioSpaceConstant = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioTimeVariable = New System.Windows.Forms.RadioButton
        Me.RadioTimeConstant = New System.Windows.Forms.RadioButton
        Me.TabPageSpace = New System.Windows.Forms.TabPage
        Me.GroupBoxFile = New System.Windows.Forms.GroupBox
        Me.txtBoxesValue2 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtBoxesValue1 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.txtFileName = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDefault2 = New System.Windows.Forms.TextBox
        Me.txtDefault1 = New System.Windows.Forms.TextBox
        Me.RadioDim2D = New System.Windows.Forms.RadioButton
        Me.RadioDim1D = New System.Windows.Forms.RadioButton
        Me.TabPageTime = New System.Windows.Forms.TabPage
        Me.GroupFileFormat = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtDataColumn2 = New System.Windows.Forms.TextBox
        Me.txtDataColumn1 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.txtSourceFile = New System.Windows.Forms.TextBox
        Me.RadioFileASCII = New System.Windows.Forms.RadioButton
        Me.RadioFileEU = New System.Windows.Forms.RadioButton
        Me.GroupSource = New System.Windows.Forms.GroupBox
        Me.RadioSourceFile = New System.Windows.Forms.RadioButton
        Me.RadioSourceModel = New System.Windows.Forms.RadioButton
        Me.TabPageExtra = New System.Windows.Forms.TabPage
        Me.GroupWind = New System.Windows.Forms.GroupBox
        Me.txtCDWind = New System.Windows.Forms.TextBox
        Me.chkUseCDWind = New System.Windows.Forms.CheckBox
        Me.GroupSolar = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtAlbedo = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtRandomComponent = New System.Windows.Forms.TextBox
        Me.chkUseRandom = New System.Windows.Forms.CheckBox
        Me.TabPageOutput = New System.Windows.Forms.TabPage
        Me.txtDTInstant = New System.Windows.Forms.TextBox
        Me.txtFirstInstant = New System.Windows.Forms.TextBox
        Me.chkHDF = New System.Windows.Forms.CheckBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.txtStatisticsFile = New System.Windows.Forms.TextBox
        Me.chkStatistic = New System.Windows.Forms.CheckBox
        Me.chkTimeSerie = New System.Windows.Forms.CheckBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPageGeneral.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPageSpace.SuspendLayout()
        Me.GroupBoxFile.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPageTime.SuspendLayout()
        Me.GroupFileFormat.SuspendLayout()
        Me.GroupSource.SuspendLayout()
        Me.TabPageExtra.SuspendLayout()
        Me.GroupWind.SuspendLayout()
        Me.GroupSolar.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPageOutput.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Name"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtName
        '
        Me.txtName.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtName.Enabled = False
        Me.txtName.Location = New System.Drawing.Point(80, 16)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(128, 20)
        Me.txtName.TabIndex = 1
        Me.txtName.Text = "TextBox1"
        Me.ToolTip1.SetToolTip(Me.txtName, "Name of the Property")
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(216, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 23)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Units"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(80, 48)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(272, 20)
        Me.txtDescription.TabIndex = 5
        Me.txtDescription.Text = "Place here any description"
        Me.ToolTip1.SetToolTip(Me.txtDescription, "Description of the Property")
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 23)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Description"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonOK
        '
        Me.ButtonOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonOK.Location = New System.Drawing.Point(104, 336)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.TabIndex = 9
        Me.ButtonOK.Text = "OK"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(184, 336)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.TabIndex = 10
        Me.ButtonCancel.Text = "Cancel"
        '
        'ComboBoxUnits
        '
        Me.ComboBoxUnits.Items.AddRange(New Object() {"---", "m3/s", "mm/day", "mm/month", "W/m2", "ºC", "%", "m/s", "º", ""})
        Me.ComboBoxUnits.Location = New System.Drawing.Point(256, 16)
        Me.ComboBoxUnits.Name = "ComboBoxUnits"
        Me.ComboBoxUnits.Size = New System.Drawing.Size(96, 21)
        Me.ComboBoxUnits.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.ComboBoxUnits, "Units of the Property")
        '
        'TabControl1
        '
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPageGeneral, Me.TabPageSpace, Me.TabPageTime, Me.TabPageExtra, Me.TabPageOutput})
        Me.TabControl1.Location = New System.Drawing.Point(16, 80)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(336, 248)
        Me.TabControl1.TabIndex = 13
        '
        'TabPageGeneral
        '
        Me.TabPageGeneral.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox5, Me.GroupBox2, Me.GroupBox1})
        Me.TabPageGeneral.Location = New System.Drawing.Point(4, 22)
        Me.TabPageGeneral.Name = "TabPageGeneral"
        Me.TabPageGeneral.Size = New System.Drawing.Size(328, 222)
        Me.TabPageGeneral.TabIndex = 0
        Me.TabPageGeneral.Text = "General"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.AddRange(New System.Windows.Forms.Control() {Me.ComboBoxRampUnits, Me.Label13, Me.Label12, Me.txtRampPeridos, Me.chkUseRamp})
        Me.GroupBox5.Location = New System.Drawing.Point(8, 136)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(224, 80)
        Me.GroupBox5.TabIndex = 11
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Ramp"
        '
        'ComboBoxRampUnits
        '
        Me.ComboBoxRampUnits.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxRampUnits.Enabled = False
        Me.ComboBoxRampUnits.Items.AddRange(New Object() {"InertialPeriods", "Seconds"})
        Me.ComboBoxRampUnits.Location = New System.Drawing.Point(152, 48)
        Me.ComboBoxRampUnits.Name = "ComboBoxRampUnits"
        Me.ComboBoxRampUnits.Size = New System.Drawing.Size(64, 21)
        Me.ComboBoxRampUnits.TabIndex = 9
        Me.ComboBoxRampUnits.Text = "Seconds"
        Me.ToolTip1.SetToolTip(Me.ComboBoxRampUnits, "Units of the Ramp Period")
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(64, 48)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 23)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "Period Units"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(64, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 23)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Periods"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRampPeridos
        '
        Me.txtRampPeridos.Location = New System.Drawing.Point(152, 24)
        Me.txtRampPeridos.Name = "txtRampPeridos"
        Me.txtRampPeridos.ReadOnly = True
        Me.txtRampPeridos.Size = New System.Drawing.Size(64, 20)
        Me.txtRampPeridos.TabIndex = 6
        Me.txtRampPeridos.Text = "1"
        Me.txtRampPeridos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtRampPeridos, "Ramp periods")
        '
        'chkUseRamp
        '
        Me.chkUseRamp.Location = New System.Drawing.Point(16, 16)
        Me.chkUseRamp.Name = "chkUseRamp"
        Me.chkUseRamp.Size = New System.Drawing.Size(48, 24)
        Me.chkUseRamp.TabIndex = 5
        Me.chkUseRamp.Text = "On"
        Me.ToolTip1.SetToolTip(Me.chkUseRamp, "Check to enable the Ramp option")
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioSpaceFile, Me.RadioSpaceBox, Me.RadioSpaceConstant})
        Me.GroupBox2.Location = New System.Drawing.Point(8, 72)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(224, 56)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Space Evolution"
        '
        'RadioSpaceFile
        '
        Me.RadioSpaceFile.Location = New System.Drawing.Point(152, 24)
        Me.RadioSpaceFile.Name = "RadioSpaceFile"
        Me.RadioSpaceFile.Size = New System.Drawing.Size(48, 24)
        Me.RadioSpaceFile.TabIndex = 2
        Me.RadioSpaceFile.Text = "File"
        Me.ToolTip1.SetToolTip(Me.RadioSpaceFile, "Check if the Property values are given by file")
        '
        'RadioSpaceBox
        '
        Me.RadioSpaceBox.Location = New System.Drawing.Point(96, 24)
        Me.RadioSpaceBox.Name = "RadioSpaceBox"
        Me.RadioSpaceBox.Size = New System.Drawing.Size(48, 24)
        Me.RadioSpaceBox.TabIndex = 1
        Me.RadioSpaceBox.Text = "Box"
        Me.ToolTip1.SetToolTip(Me.RadioSpaceBox, "Check if the Property values are given in boxes")
        '
        'RadioSpaceConstant
        '
        Me.RadioSpaceConstant.Checked = True
        Me.RadioSpaceConstant.Location = New System.Drawing.Point(16, 24)
        Me.RadioSpaceConstant.Name = "RadioSpaceConstant"
        Me.RadioSpaceConstant.Size = New System.Drawing.Size(72, 24)
        Me.RadioSpaceConstant.TabIndex = 0
        Me.RadioSpaceConstant.TabStop = True
        Me.RadioSpaceConstant.Text = "Constant"
        Me.ToolTip1.SetToolTip(Me.RadioSpaceConstant, "Check if the Property is constant in space")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioTimeVariable, Me.RadioTimeConstant})
        Me.GroupBox1.Location = New System.Drawing.Point(8, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(224, 57)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Time Evolution"
        '
        'RadioTimeVariable
        '
        Me.RadioTimeVariable.Location = New System.Drawing.Point(144, 24)
        Me.RadioTimeVariable.Name = "RadioTimeVariable"
        Me.RadioTimeVariable.Size = New System.Drawing.Size(72, 24)
        Me.RadioTimeVariable.TabIndex = 1
        Me.RadioTimeVariable.Text = "Variable"
        Me.ToolTip1.SetToolTip(Me.RadioTimeVariable, "Check if the Property evolutes in time")
        '
        'RadioTimeConstant
        '
        Me.RadioTimeConstant.Checked = True
        Me.RadioTimeConstant.Location = New System.Drawing.Point(16, 24)
        Me.RadioTimeConstant.Name = "RadioTimeConstant"
        Me.RadioTimeConstant.Size = New System.Drawing.Size(72, 24)
        Me.RadioTimeConstant.TabIndex = 0
        Me.RadioTimeConstant.TabStop = True
        Me.RadioTimeConstant.Text = "Constant"
        '
        'TabPageSpace
        '
        Me.TabPageSpace.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBoxFile, Me.GroupBox3})
        Me.TabPageSpace.Location = New System.Drawing.Point(4, 22)
        Me.TabPageSpace.Name = "TabPageSpace"
        Me.TabPageSpace.Size = New System.Drawing.Size(328, 222)
        Me.TabPageSpace.TabIndex = 2
        Me.TabPageSpace.Text = "Space"
        '
        'GroupBoxFile
        '
        Me.GroupBoxFile.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtBoxesValue2, Me.Label9, Me.txtBoxesValue1, Me.Label8, Me.Button1, Me.txtFileName, Me.Label7})
        Me.GroupBoxFile.Location = New System.Drawing.Point(8, 104)
        Me.GroupBoxFile.Name = "GroupBoxFile"
        Me.GroupBoxFile.Size = New System.Drawing.Size(312, 112)
        Me.GroupBoxFile.TabIndex = 23
        Me.GroupBoxFile.TabStop = False
        Me.GroupBoxFile.Text = "Boxes / File"
        '
        'txtBoxesValue2
        '
        Me.txtBoxesValue2.Location = New System.Drawing.Point(64, 80)
        Me.txtBoxesValue2.Name = "txtBoxesValue2"
        Me.txtBoxesValue2.Size = New System.Drawing.Size(152, 20)
        Me.txtBoxesValue2.TabIndex = 6
        Me.txtBoxesValue2.Text = ""
        Me.ToolTip1.SetToolTip(Me.txtBoxesValue2, "Values for each box (Y direction)." & vbCrLf & "Seperate by spaces.")
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 80)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 23)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "Values"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBoxesValue1
        '
        Me.txtBoxesValue1.Location = New System.Drawing.Point(64, 56)
        Me.txtBoxesValue1.Name = "txtBoxesValue1"
        Me.txtBoxesValue1.Size = New System.Drawing.Size(152, 20)
        Me.txtBoxesValue1.TabIndex = 4
        Me.txtBoxesValue1.Text = ""
        Me.ToolTip1.SetToolTip(Me.txtBoxesValue1, "Values for each box (1D or X direction)." & vbCrLf & "Seperate by spaces.")
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 56)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 23)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Values"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(224, 24)
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Browse..."
        '
        'txtFileName
        '
        Me.txtFileName.Location = New System.Drawing.Point(64, 24)
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.Size = New System.Drawing.Size(152, 20)
        Me.txtFileName.TabIndex = 1
        Me.txtFileName.Text = ""
        Me.ToolTip1.SetToolTip(Me.txtFileName, "File name which contains the boxes definition of the values of all domain")
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 23)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Filename"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label5, Me.Label4, Me.txtDefault2, Me.txtDefault1, Me.RadioDim2D, Me.RadioDim1D})
        Me.GroupBox3.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(176, 88)
        Me.GroupBox3.TabIndex = 22
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Dimension"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(72, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 23)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Default"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(72, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 23)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Default"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDefault2
        '
        Me.txtDefault2.Location = New System.Drawing.Point(120, 56)
        Me.txtDefault2.Name = "txtDefault2"
        Me.txtDefault2.ReadOnly = True
        Me.txtDefault2.Size = New System.Drawing.Size(48, 20)
        Me.txtDefault2.TabIndex = 25
        Me.txtDefault2.Text = "0"
        Me.txtDefault2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtDefault2, "Default value of the property (Y direction)")
        '
        'txtDefault1
        '
        Me.txtDefault1.Location = New System.Drawing.Point(120, 24)
        Me.txtDefault1.Name = "txtDefault1"
        Me.txtDefault1.Size = New System.Drawing.Size(48, 20)
        Me.txtDefault1.TabIndex = 24
        Me.txtDefault1.Text = "0"
        Me.txtDefault1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtDefault1, "Default value of the property (1D or X direction)")
        '
        'RadioDim2D
        '
        Me.RadioDim2D.Location = New System.Drawing.Point(16, 56)
        Me.RadioDim2D.Name = "RadioDim2D"
        Me.RadioDim2D.Size = New System.Drawing.Size(40, 24)
        Me.RadioDim2D.TabIndex = 23
        Me.RadioDim2D.Text = "2D"
        Me.ToolTip1.SetToolTip(Me.RadioDim2D, "Choose if the property is 2D (ex. wind velocity)")
        '
        'RadioDim1D
        '
        Me.RadioDim1D.Checked = True
        Me.RadioDim1D.Location = New System.Drawing.Point(16, 24)
        Me.RadioDim1D.Name = "RadioDim1D"
        Me.RadioDim1D.Size = New System.Drawing.Size(40, 24)
        Me.RadioDim1D.TabIndex = 22
        Me.RadioDim1D.TabStop = True
        Me.RadioDim1D.Text = "1D"
        Me.ToolTip1.SetToolTip(Me.RadioDim1D, "Choose if the property is 1D")
        '
        'TabPageTime
        '
        Me.TabPageTime.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupFileFormat, Me.GroupSource})
        Me.TabPageTime.Location = New System.Drawing.Point(4, 22)
        Me.TabPageTime.Name = "TabPageTime"
        Me.TabPageTime.Size = New System.Drawing.Size(328, 222)
        Me.TabPageTime.TabIndex = 4
        Me.TabPageTime.Text = "Time"
        '
        'GroupFileFormat
        '
        Me.GroupFileFormat.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label10, Me.Label11, Me.txtDataColumn2, Me.txtDataColumn1, Me.Button2, Me.txtSourceFile, Me.RadioFileASCII, Me.RadioFileEU})
        Me.GroupFileFormat.Location = New System.Drawing.Point(112, 16)
        Me.GroupFileFormat.Name = "GroupFileFormat"
        Me.GroupFileFormat.Size = New System.Drawing.Size(200, 192)
        Me.GroupFileFormat.TabIndex = 26
        Me.GroupFileFormat.TabStop = False
        Me.GroupFileFormat.Text = "File"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(24, 152)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 23)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "Data Column"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(24, 120)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 23)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "Data Column"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDataColumn2
        '
        Me.txtDataColumn2.Location = New System.Drawing.Point(144, 152)
        Me.txtDataColumn2.Name = "txtDataColumn2"
        Me.txtDataColumn2.ReadOnly = True
        Me.txtDataColumn2.Size = New System.Drawing.Size(48, 20)
        Me.txtDataColumn2.TabIndex = 29
        Me.txtDataColumn2.Text = "0"
        Me.txtDataColumn2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDataColumn1
        '
        Me.txtDataColumn1.Location = New System.Drawing.Point(144, 120)
        Me.txtDataColumn1.Name = "txtDataColumn1"
        Me.txtDataColumn1.Size = New System.Drawing.Size(48, 20)
        Me.txtDataColumn1.TabIndex = 28
        Me.txtDataColumn1.Text = "0"
        Me.txtDataColumn1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(120, 88)
        Me.Button2.Name = "Button2"
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Browse..."
        '
        'txtSourceFile
        '
        Me.txtSourceFile.Location = New System.Drawing.Point(16, 88)
        Me.txtSourceFile.Name = "txtSourceFile"
        Me.txtSourceFile.TabIndex = 2
        Me.txtSourceFile.Text = ""
        Me.ToolTip1.SetToolTip(Me.txtSourceFile, "File with the data in ASCII columns")
        '
        'RadioFileASCII
        '
        Me.RadioFileASCII.Location = New System.Drawing.Point(16, 56)
        Me.RadioFileASCII.Name = "RadioFileASCII"
        Me.RadioFileASCII.TabIndex = 1
        Me.RadioFileASCII.Text = "ASCII Columns"
        '
        'RadioFileEU
        '
        Me.RadioFileEU.Checked = True
        Me.RadioFileEU.Location = New System.Drawing.Point(16, 24)
        Me.RadioFileEU.Name = "RadioFileEU"
        Me.RadioFileEU.Size = New System.Drawing.Size(120, 24)
        Me.RadioFileEU.TabIndex = 0
        Me.RadioFileEU.TabStop = True
        Me.RadioFileEU.Text = "European Center"
        '
        'GroupSource
        '
        Me.GroupSource.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioSourceFile, Me.RadioSourceModel})
        Me.GroupSource.Location = New System.Drawing.Point(8, 16)
        Me.GroupSource.Name = "GroupSource"
        Me.GroupSource.Size = New System.Drawing.Size(88, 88)
        Me.GroupSource.TabIndex = 25
        Me.GroupSource.TabStop = False
        Me.GroupSource.Text = "Main Source"
        '
        'RadioSourceFile
        '
        Me.RadioSourceFile.Checked = True
        Me.RadioSourceFile.Location = New System.Drawing.Point(16, 56)
        Me.RadioSourceFile.Name = "RadioSourceFile"
        Me.RadioSourceFile.Size = New System.Drawing.Size(56, 24)
        Me.RadioSourceFile.TabIndex = 1
        Me.RadioSourceFile.TabStop = True
        Me.RadioSourceFile.Text = "File"
        Me.ToolTip1.SetToolTip(Me.RadioSourceFile, "Check if the values are stored in a file")
        '
        'RadioSourceModel
        '
        Me.RadioSourceModel.Location = New System.Drawing.Point(16, 24)
        Me.RadioSourceModel.Name = "RadioSourceModel"
        Me.RadioSourceModel.Size = New System.Drawing.Size(56, 24)
        Me.RadioSourceModel.TabIndex = 0
        Me.RadioSourceModel.Text = "Model"
        Me.ToolTip1.SetToolTip(Me.RadioSourceModel, "Check if the values are given by the model")
        '
        'TabPageExtra
        '
        Me.TabPageExtra.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupWind, Me.GroupSolar, Me.GroupBox4})
        Me.TabPageExtra.Location = New System.Drawing.Point(4, 22)
        Me.TabPageExtra.Name = "TabPageExtra"
        Me.TabPageExtra.Size = New System.Drawing.Size(328, 222)
        Me.TabPageExtra.TabIndex = 3
        Me.TabPageExtra.Text = "Extra"
        '
        'GroupWind
        '
        Me.GroupWind.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtCDWind, Me.chkUseCDWind})
        Me.GroupWind.Location = New System.Drawing.Point(8, 144)
        Me.GroupWind.Name = "GroupWind"
        Me.GroupWind.Size = New System.Drawing.Size(200, 64)
        Me.GroupWind.TabIndex = 26
        Me.GroupWind.TabStop = False
        Me.GroupWind.Text = "Wind"
        '
        'txtCDWind
        '
        Me.txtCDWind.Location = New System.Drawing.Point(144, 24)
        Me.txtCDWind.Name = "txtCDWind"
        Me.txtCDWind.ReadOnly = True
        Me.txtCDWind.Size = New System.Drawing.Size(48, 20)
        Me.txtCDWind.TabIndex = 23
        Me.txtCDWind.Text = "0"
        Me.txtCDWind.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkUseCDWind
        '
        Me.chkUseCDWind.Location = New System.Drawing.Point(16, 24)
        Me.chkUseCDWind.Name = "chkUseCDWind"
        Me.chkUseCDWind.TabIndex = 22
        Me.chkUseCDWind.Text = "Define CDWind"
        '
        'GroupSolar
        '
        Me.GroupSolar.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label6, Me.txtAlbedo})
        Me.GroupSolar.Location = New System.Drawing.Point(8, 80)
        Me.GroupSolar.Name = "GroupSolar"
        Me.GroupSolar.Size = New System.Drawing.Size(200, 56)
        Me.GroupSolar.TabIndex = 25
        Me.GroupSolar.TabStop = False
        Me.GroupSolar.Text = "Solar Radiation"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 23)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Albedo"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAlbedo
        '
        Me.txtAlbedo.Location = New System.Drawing.Point(144, 24)
        Me.txtAlbedo.Name = "txtAlbedo"
        Me.txtAlbedo.Size = New System.Drawing.Size(48, 20)
        Me.txtAlbedo.TabIndex = 24
        Me.txtAlbedo.Text = "0"
        Me.txtAlbedo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtRandomComponent, Me.chkUseRandom})
        Me.GroupBox4.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(200, 56)
        Me.GroupBox4.TabIndex = 21
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Random Component"
        '
        'txtRandomComponent
        '
        Me.txtRandomComponent.Location = New System.Drawing.Point(144, 24)
        Me.txtRandomComponent.Name = "txtRandomComponent"
        Me.txtRandomComponent.ReadOnly = True
        Me.txtRandomComponent.Size = New System.Drawing.Size(48, 20)
        Me.txtRandomComponent.TabIndex = 22
        Me.txtRandomComponent.Text = "0"
        Me.txtRandomComponent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkUseRandom
        '
        Me.chkUseRandom.Location = New System.Drawing.Point(16, 19)
        Me.chkUseRandom.Name = "chkUseRandom"
        Me.chkUseRandom.TabIndex = 21
        Me.chkUseRandom.Text = "Random Value"
        Me.ToolTip1.SetToolTip(Me.chkUseRandom, "Check if the property has a random value")
        '
        'TabPageOutput
        '
        Me.TabPageOutput.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtDTInstant, Me.txtFirstInstant, Me.chkHDF, Me.Button3, Me.txtStatisticsFile, Me.chkStatistic, Me.chkTimeSerie})
        Me.TabPageOutput.Location = New System.Drawing.Point(4, 22)
        Me.TabPageOutput.Name = "TabPageOutput"
        Me.TabPageOutput.Size = New System.Drawing.Size(328, 222)
        Me.TabPageOutput.TabIndex = 5
        Me.TabPageOutput.Text = "Output"
        '
        'txtDTInstant
        '
        Me.txtDTInstant.Location = New System.Drawing.Point(136, 144)
        Me.txtDTInstant.Name = "txtDTInstant"
        Me.txtDTInstant.ReadOnly = True
        Me.txtDTInstant.Size = New System.Drawing.Size(72, 20)
        Me.txtDTInstant.TabIndex = 6
        Me.txtDTInstant.Text = ""
        Me.txtDTInstant.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFirstInstant
        '
        Me.txtFirstInstant.Location = New System.Drawing.Point(56, 144)
        Me.txtFirstInstant.Name = "txtFirstInstant"
        Me.txtFirstInstant.ReadOnly = True
        Me.txtFirstInstant.Size = New System.Drawing.Size(64, 20)
        Me.txtFirstInstant.TabIndex = 5
        Me.txtFirstInstant.Text = ""
        Me.txtFirstInstant.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkHDF
        '
        Me.chkHDF.Location = New System.Drawing.Point(16, 112)
        Me.chkHDF.Name = "chkHDF"
        Me.chkHDF.TabIndex = 4
        Me.chkHDF.Text = "HDF"
        Me.ToolTip1.SetToolTip(Me.chkHDF, "Check to enable HDF output (matrix output of the whole domain)")
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.Location = New System.Drawing.Point(240, 80)
        Me.Button3.Name = "Button3"
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Browse..."
        '
        'txtStatisticsFile
        '
        Me.txtStatisticsFile.Location = New System.Drawing.Point(56, 80)
        Me.txtStatisticsFile.Name = "txtStatisticsFile"
        Me.txtStatisticsFile.ReadOnly = True
        Me.txtStatisticsFile.Size = New System.Drawing.Size(152, 20)
        Me.txtStatisticsFile.TabIndex = 2
        Me.txtStatisticsFile.Text = ""
        '
        'chkStatistic
        '
        Me.chkStatistic.Location = New System.Drawing.Point(16, 48)
        Me.chkStatistic.Name = "chkStatistic"
        Me.chkStatistic.TabIndex = 1
        Me.chkStatistic.Text = "Statistic"
        Me.ToolTip1.SetToolTip(Me.chkStatistic, "Check to calculate the statistics of the property (Minimum, Maximum, etc)")
        '
        'chkTimeSerie
        '
        Me.chkTimeSerie.Location = New System.Drawing.Point(16, 16)
        Me.chkTimeSerie.Name = "chkTimeSerie"
        Me.chkTimeSerie.Size = New System.Drawing.Size(88, 24)
        Me.chkTimeSerie.TabIndex = 0
        Me.chkTimeSerie.Text = "Time Serie"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = "dat"
        Me.OpenFileDialog1.Filter = "DAT Files|*.dat|All Files|*.*"
        Me.OpenFileDialog1.Title = "Choose Boxes File..."
        '
        'SurfaceProperty
        '
        Me.AcceptButton = Me.ButtonOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(362, 367)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabControl1, Me.ComboBoxUnits, Me.ButtonCancel, Me.ButtonOK, Me.Label3, Me.txtDescription, Me.Label2, Me.txtName, Me.Label1})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SurfaceProperty"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "SurfaceProperty"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageGeneral.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPageSpace.ResumeLayout(False)
        Me.GroupBoxFile.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.TabPageTime.ResumeLayout(False)
        Me.GroupFileFormat.ResumeLayout(False)
        Me.GroupSource.ResumeLayout(False)
        Me.TabPageExtra.ResumeLayout(False)
        Me.GroupWind.ResumeLayout(False)
        Me.GroupSolar.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.TabPageOutput.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
