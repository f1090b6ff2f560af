<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Main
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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Main))
        Me.DataGrid1 = New System.Windows.Forms.DataGrid()
        Me.ctxTasks = New System.Windows.Forms.ContextMenu()
        Me.mnuAddTask = New System.Windows.Forms.MenuItem()
        Me.mnuDeleteTask = New System.Windows.Forms.MenuItem()
        Me.mnuPickFile = New System.Windows.Forms.MenuItem()
        Me.btnPickFile = New System.Windows.Forms.Button()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.grpboxStatus = New System.Windows.Forms.GroupBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnHide = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu()
        Me.mnuShow = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.btnAddTask = New System.Windows.Forms.Button()
        Me.btnDeleteTask = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpboxStatus.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGrid1
        '
        Me.DataGrid1.ContextMenu = Me.ctxTasks
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid1.Location = New System.Drawing.Point(8, 16)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.Size = New System.Drawing.Size(784, 176)
        Me.DataGrid1.TabIndex = 0
        '
        'ctxTasks
        '
        Me.ctxTasks.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAddTask, Me.mnuDeleteTask, Me.mnuPickFile})
        '
        'mnuAddTask
        '
        Me.mnuAddTask.Index = 0
        Me.mnuAddTask.MergeType = System.Windows.Forms.MenuMerge.Replace
        Me.mnuAddTask.Text = "Add task"
        '
        'mnuDeleteTask
        '
        Me.mnuDeleteTask.Index = 1
        Me.mnuDeleteTask.Text = "Delete task"
        '
        'mnuPickFile
        '
        Me.mnuPickFile.Index = 2
        Me.mnuPickFile.Text = "Pick an executable file"
        '
        'btnPickFile
        '
        Me.btnPickFile.Location = New System.Drawing.Point(440, 208)
        Me.btnPickFile.Name = "btnPickFile"
        Me.btnPickFile.Size = New System.Drawing.Size(96, 32)
        Me.btnPickFile.TabIndex = 1
        Me.btnPickFile.Text = "Pick an Executable File"
        '
        'btnStart
        '
        Me.btnStart.Location = New System.Drawing.Point(240, 16)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(120, 40)
        Me.btnStart.TabIndex = 2
        Me.btnStart.Text = "Start"
        '
        'btnStop
        '
        Me.btnStop.Location = New System.Drawing.Point(240, 64)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(120, 40)
        Me.btnStop.TabIndex = 3
        Me.btnStop.Text = "Stop"
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(8, 24)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(208, 24)
        Me.lblStatus.TabIndex = 4
        Me.lblStatus.Text = "MelvaFen is currently stopped"
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(72, 64)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(96, 32)
        Me.btnRefresh.TabIndex = 5
        Me.btnRefresh.Text = "Refresh Status"
        '
        'grpboxStatus
        '
        Me.grpboxStatus.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblStatus, Me.btnRefresh, Me.btnStart, Me.btnStop})
        Me.grpboxStatus.Location = New System.Drawing.Point(8, 200)
        Me.grpboxStatus.Name = "grpboxStatus"
        Me.grpboxStatus.Size = New System.Drawing.Size(376, 120)
        Me.grpboxStatus.TabIndex = 6
        Me.grpboxStatus.TabStop = False
        Me.grpboxStatus.Text = "Status"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(672, 208)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(112, 32)
        Me.btnSave.TabIndex = 7
        Me.btnSave.Text = "Save"
        '
        'btnHide
        '
        Me.btnHide.Location = New System.Drawing.Point(672, 288)
        Me.btnHide.Name = "btnHide"
        Me.btnHide.Size = New System.Drawing.Size(112, 32)
        Me.btnHide.TabIndex = 8
        Me.btnHide.Text = "Hide"
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(672, 248)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(112, 32)
        Me.btnExit.TabIndex = 9
        Me.btnExit.Text = "Exit"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenu = Me.ContextMenu1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "MelvaFen"
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuShow, Me.MenuItem2, Me.MenuItem3})
        '
        'mnuShow
        '
        Me.mnuShow.Index = 0
        Me.mnuShow.Text = "Show"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.Text = "Hide"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 2
        Me.MenuItem3.Text = "Exit"
        '
        'btnAddTask
        '
        Me.btnAddTask.Location = New System.Drawing.Point(440, 248)
        Me.btnAddTask.Name = "btnAddTask"
        Me.btnAddTask.Size = New System.Drawing.Size(96, 32)
        Me.btnAddTask.TabIndex = 10
        Me.btnAddTask.Text = "Add Task"
        '
        'btnDeleteTask
        '
        Me.btnDeleteTask.Location = New System.Drawing.Point(440, 288)
        Me.btnDeleteTask.Name = "btnDeleteTask"
        Me.btnDeleteTask.Size = New System.Drawing.Size(96, 32)
        Me.btnDeleteTask.TabIndex = 11
        Me.btnDeleteTask.Text = "Delete Task"
        '
        'Timer1
        '
        Me.Timer1.Interval = 60000
        '
        'Main
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 325)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnDeleteTask, Me.btnAddTask, Me.btnExit, Me.btnHide, Me.btnSave, Me.grpboxStatus, Me.btnPickFile, Me.DataGrid1})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.Text = "MelvaFen"
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpboxStatus.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuShow As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPickFile As System.Windows.Forms.MenuItem
    Friend WithEvents btnPickFile As System.Windows.Forms.Button
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents mnuDeleteTask As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAddTask As System.Windows.Forms.MenuItem
    Friend WithEvents ctxTasks As System.Windows.Forms.ContextMenu
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents btnDeleteTask As System.Windows.Forms.Button
    Friend WithEvents btnAddTask As System.Windows.Forms.Button
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnHide As System.Windows.Forms.Button
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents grpboxStatus As System.Windows.Forms.GroupBox

End Class
