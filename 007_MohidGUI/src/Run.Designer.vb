Partial Class Run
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

    Friend WithEvents chkVariableDT As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents EndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtDT As System.Windows.Forms.TextBox
    Friend WithEvents txtRunName As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RadioNone As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents RadioDouble As System.Windows.Forms.RadioButton
    Friend WithEvents txtRunID As System.Windows.Forms.TextBox
    Friend WithEvents txtIterations As System.Windows.Forms.TextBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents chkListModules As System.Windows.Forms.CheckedListBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents StartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents HelpProvider As System.Windows.Forms.HelpProvider
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Run))
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.txtIterations = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.EndDate = New System.Windows.Forms.DateTimePicker
        Me.StartDate = New System.Windows.Forms.DateTimePicker
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioDouble = New System.Windows.Forms.RadioButton
        Me.RadioNone = New System.Windows.Forms.RadioButton
        Me.chkVariableDT = New System.Windows.Forms.CheckBox
        Me.txtDT = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.chkListModules = New System.Windows.Forms.CheckedListBox
        Me.txtRunID = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtRunName = New System.Windows.Forms.TextBox
        Me.HelpProvider = New System.Windows.Forms.HelpProvider
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonOK
        '
        Me.ButtonOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonOK.Location = New System.Drawing.Point(112, 240)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.TabIndex = 8
        Me.ButtonOK.Text = "OK"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(192, 240)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.TabIndex = 9
        Me.ButtonCancel.Text = "Cancel"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage1, Me.TabPage2})
        Me.TabControl1.Location = New System.Drawing.Point(8, 48)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(360, 184)
        Me.TabControl1.TabIndex = 14
        '
        'TabPage1
        '
        Me.TabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtIterations, Me.Label6, Me.EndDate, Me.StartDate, Me.GroupBox1, Me.chkVariableDT, Me.txtDT, Me.Label5, Me.Label3, Me.Label2})
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(352, 158)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Time"
        '
        'txtIterations
        '
        Me.txtIterations.Location = New System.Drawing.Point(296, 48)
        Me.txtIterations.Name = "txtIterations"
        Me.txtIterations.ReadOnly = True
        Me.txtIterations.Size = New System.Drawing.Size(48, 20)
        Me.txtIterations.TabIndex = 30
        Me.txtIterations.Text = ""
        Me.txtIterations.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(232, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 20)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Iterations"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EndDate
        '
        Me.EndDate.CustomFormat = "dd-MMM-yyyy HH:mm:ss"
        Me.EndDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        HelpProvider.SetHelpKeyword(Me.EndDate, "Mohid Graphical User Interface.htm#DurationOfTheRun")
        HelpProvider.SetHelpNavigator(Me.EndDate, System.Windows.Forms.HelpNavigator.Topic)
        Me.EndDate.Location = New System.Drawing.Point(64, 48)
        Me.EndDate.Name = "EndDate"
        HelpProvider.SetShowHelp(Me.EndDate, True)
        Me.EndDate.ShowUpDown = True
        Me.EndDate.Size = New System.Drawing.Size(136, 20)
        Me.EndDate.TabIndex = 28
        Me.EndDate.Value = New Date(2002, 10, 31, 13, 0, 0, 0)
        '
        'StartDate
        '
        Me.StartDate.CustomFormat = "dd-MMM-yyyy HH:mm:ss"
        Me.StartDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        HelpProvider.SetHelpKeyword(Me.StartDate, "Mohid Graphical User Interface.htm#DurationOfTheRun")
        HelpProvider.SetHelpNavigator(Me.StartDate, System.Windows.Forms.HelpNavigator.Topic)
        Me.StartDate.Location = New System.Drawing.Point(64, 16)
        Me.StartDate.Name = "StartDate"
        HelpProvider.SetShowHelp(Me.StartDate, True)
        Me.StartDate.ShowUpDown = True
        Me.StartDate.Size = New System.Drawing.Size(136, 20)
        Me.StartDate.TabIndex = 27
        Me.StartDate.Value = New Date(2002, 10, 31, 12, 0, 0, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioDouble, Me.RadioNone})
        Me.GroupBox1.Location = New System.Drawing.Point(16, 80)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(176, 48)
        Me.GroupBox1.TabIndex = 23
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Splitting Method"
        '
        'RadioDouble
        '
        Me.RadioDouble.Checked = True
        Me.RadioDouble.Location = New System.Drawing.Point(96, 16)
        Me.RadioDouble.Name = "RadioDouble"
        Me.RadioDouble.Size = New System.Drawing.Size(64, 24)
        Me.RadioDouble.TabIndex = 1
        Me.RadioDouble.TabStop = True
        Me.RadioDouble.Text = "Double"
        '
        'RadioNone
        '
        Me.RadioNone.Location = New System.Drawing.Point(16, 16)
        Me.RadioNone.Name = "RadioNone"
        Me.RadioNone.Size = New System.Drawing.Size(64, 24)
        Me.RadioNone.TabIndex = 0
        Me.RadioNone.Text = "None"
        '
        'chkVariableDT
        '
        Me.chkVariableDT.Location = New System.Drawing.Point(256, 80)
        Me.chkVariableDT.Name = "chkVariableDT"
        Me.chkVariableDT.Size = New System.Drawing.Size(88, 24)
        Me.chkVariableDT.TabIndex = 22
        Me.chkVariableDT.Text = "Variable DT"
        '
        'txtDT
        '
        HelpProvider.SetHelpKeyword(Me.txtDT, "Mohid Graphical User Interface.htm#TimeStep")
        HelpProvider.SetHelpNavigator(Me.txtDT, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtDT.Location = New System.Drawing.Point(296, 16)
        Me.txtDT.Name = "txtDT"
        HelpProvider.SetShowHelp(Me.txtDT, True)
        Me.txtDT.Size = New System.Drawing.Size(48, 20)
        Me.txtDT.TabIndex = 21
        Me.txtDT.Text = "60."
        Me.txtDT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(248, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 20)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "DT (s)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 20)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "End"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 20)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Start"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage2
        '
        Me.TabPage2.Controls.AddRange(New System.Windows.Forms.Control() {Me.chkListModules})
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(352, 158)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Associated Modules"
        '
        'chkListModules
        '
        Me.chkListModules.CheckOnClick = True
        Me.chkListModules.Location = New System.Drawing.Point(8, 8)
        Me.chkListModules.Name = "chkListModules"
        Me.chkListModules.Size = New System.Drawing.Size(336, 139)
        Me.chkListModules.TabIndex = 16
        '
        'txtRunID
        '
        Me.txtRunID.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtRunID.Enabled = False
        Me.txtRunID.Location = New System.Drawing.Point(264, 16)
        Me.txtRunID.Name = "txtRunID"
        Me.txtRunID.TabIndex = 25
        Me.txtRunID.Text = "TextBox3"
        Me.txtRunID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(216, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 20)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Run ID"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 20)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Run name"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRunName
        '
        Me.txtRunName.Location = New System.Drawing.Point(80, 16)
        Me.txtRunName.Name = "txtRunName"
        Me.txtRunName.TabIndex = 22
        Me.txtRunName.Text = "TextBox1"
        '
        'HelpProvider
        '
        Me.HelpProvider.HelpNamespace = System.Windows.Forms.Application.StartupPath & "\MohidHelp.chm"
        '
        'Run
        '
        Me.AcceptButton = Me.ButtonOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(378, 271)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtRunID, Me.Label4, Me.Label1, Me.txtRunName, Me.TabControl1, Me.ButtonCancel, Me.ButtonOK})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        HelpProvider.SetHelpKeyword(Me, "Mohid Graphical User Interface.htm#Runs")
        HelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Run"
        HelpProvider.SetShowHelp(Me, True)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Run"
        Me.TopMost = True
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
