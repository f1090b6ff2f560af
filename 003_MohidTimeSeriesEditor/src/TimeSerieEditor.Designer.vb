Partial Class TimeSerieEditor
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
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxX As System.Windows.Forms.ComboBox
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents btnGraph As System.Windows.Forms.Button
    Friend WithEvents OpenTimeSerie As System.Windows.Forms.OpenFileDialog
    Friend WithEvents txtLocI As System.Windows.Forms.TextBox
    Friend WithEvents txtLocJ As System.Windows.Forms.TextBox
    Friend WithEvents ChkProperties As System.Windows.Forms.CheckedListBox
    Friend WithEvents txtInitialDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtLocK As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuOpen As System.Windows.Forms.MenuItem
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtCurrentFile As System.Windows.Forms.TextBox
    Friend WithEvents txtTimeUnits As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(TimeSerieEditor))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuOpen = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mnuExit = New System.Windows.Forms.MenuItem
        Me.OpenTimeSerie = New System.Windows.Forms.OpenFileDialog
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtCurrentFile = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtTimeUnits = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtInitialDate = New System.Windows.Forms.DateTimePicker
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtLocK = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtLocJ = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtLocI = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ComboBoxX = New System.Windows.Forms.ComboBox
        Me.btnGraph = New System.Windows.Forms.Button
        Me.ChkProperties = New System.Windows.Forms.CheckedListBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuOpen, Me.MenuItem1, Me.mnuExit})
        Me.mnuFile.ShowShortcut = False
        Me.mnuFile.Text = "&File"
        '
        'mnuOpen
        '
        Me.mnuOpen.Index = 0
        Me.mnuOpen.Text = "Open..."
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 1
        Me.MenuItem1.Text = "-"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 2
        Me.mnuExit.Text = "Exit"
        '
        'OpenTimeSerie
        '
        Me.OpenTimeSerie.RestoreDirectory = True
        Me.OpenTimeSerie.ShowReadOnly = True
        Me.OpenTimeSerie.Title = "Open Time Serie"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 23)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Current File"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCurrentFile
        '
        Me.txtCurrentFile.Enabled = False
        Me.txtCurrentFile.Location = New System.Drawing.Point(88, 8)
        Me.txtCurrentFile.Name = "txtCurrentFile"
        Me.txtCurrentFile.Size = New System.Drawing.Size(304, 20)
        Me.txtCurrentFile.TabIndex = 3
        Me.txtCurrentFile.Text = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtTimeUnits, Me.Label3, Me.txtInitialDate, Me.Label9, Me.Label13, Me.txtLocK, Me.Label10, Me.txtLocJ, Me.Label2, Me.txtLocI})
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(16, 48)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(376, 120)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Time Serie Header"
        '
        'txtTimeUnits
        '
        Me.txtTimeUnits.Location = New System.Drawing.Point(224, 56)
        Me.txtTimeUnits.Name = "txtTimeUnits"
        Me.txtTimeUnits.Size = New System.Drawing.Size(136, 20)
        Me.txtTimeUnits.TabIndex = 11
        Me.txtTimeUnits.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(144, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 23)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Time Units"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtInitialDate
        '
        Me.txtInitialDate.CustomFormat = "yyyy-MMM-dd HH:mm:ss"
        Me.txtInitialDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtInitialDate.Location = New System.Drawing.Point(224, 24)
        Me.txtInitialDate.Name = "txtInitialDate"
        Me.txtInitialDate.ShowUpDown = True
        Me.txtInitialDate.Size = New System.Drawing.Size(136, 20)
        Me.txtInitialDate.TabIndex = 8
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(144, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 23)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "Initial Date"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 88)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 23)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Localization K"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLocK
        '
        Me.txtLocK.Location = New System.Drawing.Point(88, 88)
        Me.txtLocK.Name = "txtLocK"
        Me.txtLocK.Size = New System.Drawing.Size(40, 20)
        Me.txtLocK.TabIndex = 4
        Me.txtLocK.Text = ""
        Me.txtLocK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 56)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 23)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Localization J"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLocJ
        '
        Me.txtLocJ.Location = New System.Drawing.Point(88, 56)
        Me.txtLocJ.Name = "txtLocJ"
        Me.txtLocJ.Size = New System.Drawing.Size(40, 20)
        Me.txtLocJ.TabIndex = 2
        Me.txtLocJ.Text = ""
        Me.txtLocJ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 23)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Localization I"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLocI
        '
        Me.txtLocI.Location = New System.Drawing.Point(88, 24)
        Me.txtLocI.Name = "txtLocI"
        Me.txtLocI.Size = New System.Drawing.Size(40, 20)
        Me.txtLocI.TabIndex = 0
        Me.txtLocI.Text = ""
        Me.txtLocI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label4, Me.ComboBoxX, Me.btnGraph, Me.ChkProperties})
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Location = New System.Drawing.Point(16, 176)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(376, 104)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Chart"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(200, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 23)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "X Axis"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBoxX
        '
        Me.ComboBoxX.Items.AddRange(New Object() {"Days", "Hours", "Minutes", "Seconds"})
        Me.ComboBoxX.Location = New System.Drawing.Point(280, 16)
        Me.ComboBoxX.Name = "ComboBoxX"
        Me.ComboBoxX.Size = New System.Drawing.Size(88, 21)
        Me.ComboBoxX.TabIndex = 2
        Me.ComboBoxX.Text = "Hours"
        '
        'btnGraph
        '
        Me.btnGraph.Enabled = False
        Me.btnGraph.Location = New System.Drawing.Point(280, 48)
        Me.btnGraph.Name = "btnGraph"
        Me.btnGraph.Size = New System.Drawing.Size(88, 23)
        Me.btnGraph.TabIndex = 1
        Me.btnGraph.Text = "View Chart"
        '
        'ChkProperties
        '
        Me.ChkProperties.CheckOnClick = True
        Me.ChkProperties.Location = New System.Drawing.Point(8, 16)
        Me.ChkProperties.Name = "ChkProperties"
        Me.ChkProperties.Size = New System.Drawing.Size(176, 79)
        Me.ChkProperties.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label5})
        Me.GroupBox3.Enabled = False
        Me.GroupBox3.Location = New System.Drawing.Point(16, 288)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(376, 72)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Spreadsheet"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(88, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(200, 24)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "To Do"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TimeSerieEditor
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(404, 377)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox3, Me.GroupBox2, Me.GroupBox1, Me.txtCurrentFile, Me.Label1})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "TimeSerieEditor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Time Serie Editor"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
