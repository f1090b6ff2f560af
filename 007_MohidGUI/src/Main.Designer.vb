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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Main))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mnuNew = New System.Windows.Forms.MenuItem
        Me.mnuOpen = New System.Windows.Forms.MenuItem
        Me.mnuClose = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.mnuSave = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.mnuRecentProjects = New System.Windows.Forms.MenuItem
        Me.mnuRecent1 = New System.Windows.Forms.MenuItem
        Me.mnuRecent2 = New System.Windows.Forms.MenuItem
        Me.mnuRecent3 = New System.Windows.Forms.MenuItem
        Me.mnuRecent4 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.mnuExit = New System.Windows.Forms.MenuItem
        Me.mnuEdit = New System.Windows.Forms.MenuItem
        Me.mnuInsertSimulation = New System.Windows.Forms.MenuItem
        Me.mnuInsertRun = New System.Windows.Forms.MenuItem
        Me.mnuDelete = New System.Windows.Forms.MenuItem
        Me.MenuItem13 = New System.Windows.Forms.MenuItem
        Me.mnuCopy = New System.Windows.Forms.MenuItem
        Me.mnuPaste = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.mnuProperties = New System.Windows.Forms.MenuItem
        Me.mnuMode = New System.Windows.Forms.MenuItem
        Me.mnuPreProc = New System.Windows.Forms.MenuItem
        Me.mnuPostProc = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.mnuLaunch = New System.Windows.Forms.MenuItem
        Me.mnuBathymViewer = New System.Windows.Forms.MenuItem
        Me.mnuHDF5Viewer = New System.Windows.Forms.MenuItem
        Me.mnuTimeSerieEdit = New System.Windows.Forms.MenuItem
        Me.mnuScheduler = New System.Windows.Forms.MenuItem
        Me.MenuConvertToHDF5 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.mnuOptions = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.MenuHelpFind = New System.Windows.Forms.MenuItem
        Me.MenuHelpContents = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.mnuAbout = New System.Windows.Forms.MenuItem
        Me.ToolBar1 = New System.Windows.Forms.ToolBar
        Me.ToolBarButtonNew = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonOpen = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonClose = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonSave = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton3 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonInsertSimulation = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonInsertRun = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonDelete = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonCopy = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonPaste = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarPre = New System.Windows.Forms.ToolBarButton
        Me.ToolBarPost = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton4 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarImages = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.Status1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusDate = New System.Windows.Forms.StatusBarPanel
        Me.StatusTime = New System.Windows.Forms.StatusBarPanel
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.TreeViewMenu = New System.Windows.Forms.ContextMenu
        Me.mnuInsertRunC = New System.Windows.Forms.MenuItem
        Me.mnuInsertSimulationC = New System.Windows.Forms.MenuItem
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
        Me.mnuExpandTree = New System.Windows.Forms.MenuItem
        Me.MenuItem11 = New System.Windows.Forms.MenuItem
        Me.ContextMenuItemProperties = New System.Windows.Forms.MenuItem
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.Splitter2 = New System.Windows.Forms.Splitter
        Me.Splitter3 = New System.Windows.Forms.Splitter
        Me.HelpProvider = New System.Windows.Forms.HelpProvider
        CType(Me.Status1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.mnuEdit, Me.mnuMode, Me.MenuItem4, Me.MenuItem9})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuNew, Me.mnuOpen, Me.mnuClose, Me.MenuItem5, Me.mnuSave, Me.MenuItem8, Me.mnuRecentProjects, Me.MenuItem7, Me.mnuExit})
        Me.MenuItem1.Text = "&Project"
        '
        'mnuNew
        '
        Me.mnuNew.Index = 0
        Me.mnuNew.Text = "New..."
        '
        'mnuOpen
        '
        Me.mnuOpen.Index = 1
        Me.mnuOpen.Text = "&Open..."
        '
        'mnuClose
        '
        Me.mnuClose.Enabled = False
        Me.mnuClose.Index = 2
        Me.mnuClose.Text = "Close"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 3
        Me.MenuItem5.Text = "-"
        '
        'mnuSave
        '
        Me.mnuSave.Enabled = False
        Me.mnuSave.Index = 4
        Me.mnuSave.Text = "Save"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 5
        Me.MenuItem8.Text = "-"
        '
        'mnuRecentProjects
        '
        Me.mnuRecentProjects.Index = 6
        Me.mnuRecentProjects.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuRecent1, Me.mnuRecent2, Me.mnuRecent3, Me.mnuRecent4})
        Me.mnuRecentProjects.Text = "Recent Projects"
        '
        'mnuRecent1
        '
        Me.mnuRecent1.Index = 0
        Me.mnuRecent1.Text = "Recent1"
        '
        'mnuRecent2
        '
        Me.mnuRecent2.Index = 1
        Me.mnuRecent2.Text = "Recent2"
        '
        'mnuRecent3
        '
        Me.mnuRecent3.Index = 2
        Me.mnuRecent3.Text = "Recent3"
        '
        'mnuRecent4
        '
        Me.mnuRecent4.Index = 3
        Me.mnuRecent4.Text = "Recent4"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 7
        Me.MenuItem7.Text = "-"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 8
        Me.mnuExit.Text = "Exit"
        '
        'mnuEdit
        '
        Me.mnuEdit.Index = 1
        Me.mnuEdit.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuInsertSimulation, Me.mnuInsertRun, Me.mnuDelete, Me.MenuItem13, Me.mnuCopy, Me.mnuPaste, Me.MenuItem3, Me.mnuProperties})
        Me.mnuEdit.Text = "&Edit"
        '
        'mnuInsertSimulation
        '
        Me.mnuInsertSimulation.Enabled = False
        Me.mnuInsertSimulation.Index = 0
        Me.mnuInsertSimulation.Text = "Insert Simulation"
        '
        'mnuInsertRun
        '
        Me.mnuInsertRun.Enabled = False
        Me.mnuInsertRun.Index = 1
        Me.mnuInsertRun.Text = "Insert Run"
        '
        'mnuDelete
        '
        Me.mnuDelete.Enabled = False
        Me.mnuDelete.Index = 2
        Me.mnuDelete.Text = "Delete"
        '
        'MenuItem13
        '
        Me.MenuItem13.Index = 3
        Me.MenuItem13.Text = "-"
        '
        'mnuCopy
        '
        Me.mnuCopy.Enabled = False
        Me.mnuCopy.Index = 4
        Me.mnuCopy.Shortcut = System.Windows.Forms.Shortcut.CtrlC
        Me.mnuCopy.Text = "Copy"
        '
        'mnuPaste
        '
        Me.mnuPaste.Enabled = False
        Me.mnuPaste.Index = 5
        Me.mnuPaste.Shortcut = System.Windows.Forms.Shortcut.CtrlV
        Me.mnuPaste.Text = "Paste"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 6
        Me.MenuItem3.Text = "-"
        '
        'mnuProperties
        '
        Me.mnuProperties.Index = 7
        Me.mnuProperties.Shortcut = System.Windows.Forms.Shortcut.F4
        Me.mnuProperties.Text = "Properties"
        '
        'mnuMode
        '
        Me.mnuMode.Index = 2
        Me.mnuMode.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuPreProc, Me.mnuPostProc})
        Me.mnuMode.Text = "Mode"
        '
        'mnuPreProc
        '
        Me.mnuPreProc.Enabled = False
        Me.mnuPreProc.Index = 0
        Me.mnuPreProc.Text = "Pre Processor"
        '
        'mnuPostProc
        '
        Me.mnuPostProc.Enabled = False
        Me.mnuPostProc.Index = 1
        Me.mnuPostProc.Text = "Post Processor"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 3
        Me.MenuItem4.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuLaunch, Me.mnuBathymViewer, Me.mnuHDF5Viewer, Me.mnuTimeSerieEdit, Me.mnuScheduler, Me.MenuConvertToHDF5, Me.MenuItem6, Me.mnuOptions})
        Me.MenuItem4.Text = "Tools"
        '
        'mnuLaunch
        '
        Me.mnuLaunch.Enabled = False
        Me.mnuLaunch.Index = 0
        Me.mnuLaunch.Shortcut = System.Windows.Forms.Shortcut.F12
        Me.mnuLaunch.Text = "Launch Mohid..."
        '
        'mnuBathymViewer
        '
        Me.mnuBathymViewer.Index = 1
        Me.mnuBathymViewer.Text = "Mohid GIS..."
        '
        'mnuHDF5Viewer
        '
        Me.mnuHDF5Viewer.Index = 2
        Me.mnuHDF5Viewer.Text = "Mohid Postprocessor..."
        '
        'mnuTimeSerieEdit
        '
        Me.mnuTimeSerieEdit.Index = 3
        Me.mnuTimeSerieEdit.Text = "Mohid Time Series Editor..."
        '
        'mnuScheduler
        '
        Me.mnuScheduler.Index = 4
        Me.mnuScheduler.Text = "MelvaFen..."
        '
        'MenuConvertToHDF5
        '
        Me.MenuConvertToHDF5.Index = 5
        Me.MenuConvertToHDF5.Text = "Mohid ConvertToHDF5..."
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 6
        Me.MenuItem6.Text = "-"
        '
        'mnuOptions
        '
        Me.mnuOptions.Index = 7
        Me.mnuOptions.Text = "Options..."
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 4
        Me.MenuItem9.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuHelpFind, Me.MenuHelpContents, Me.MenuItem2, Me.mnuAbout})
        Me.MenuItem9.Text = "Help"
        '
        'MenuHelpFind
        '
        Me.MenuHelpFind.Index = 0
        Me.MenuHelpFind.Text = "Search..."
        '
        'MenuHelpContents
        '
        Me.MenuHelpContents.Index = 1
        Me.MenuHelpContents.Text = "Contents..."
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 2
        Me.MenuItem2.Text = "-"
        '
        'mnuAbout
        '
        Me.mnuAbout.Index = 3
        Me.mnuAbout.Text = "About"
        '
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButtonNew, Me.ToolBarButtonOpen, Me.ToolBarButtonClose, Me.ToolBarButtonSave, Me.ToolBarButton3, Me.ToolBarButtonInsertSimulation, Me.ToolBarButtonInsertRun, Me.ToolBarButton1, Me.ToolBarButtonDelete, Me.ToolBarButtonCopy, Me.ToolBarButtonPaste, Me.ToolBarButton2, Me.ToolBarPre, Me.ToolBarPost, Me.ToolBarButton4})
        Me.ToolBar1.ButtonSize = New System.Drawing.Size(16, 15)
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.ToolBarImages
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(608, 24)
        Me.ToolBar1.TabIndex = 1
        '
        'ToolBarButtonNew
        '
        Me.ToolBarButtonNew.ImageIndex = 0
        Me.ToolBarButtonNew.ToolTipText = "New Project"
        '
        'ToolBarButtonOpen
        '
        Me.ToolBarButtonOpen.ImageIndex = 1
        Me.ToolBarButtonOpen.ToolTipText = "Open Project"
        '
        'ToolBarButtonClose
        '
        Me.ToolBarButtonClose.Enabled = False
        Me.ToolBarButtonClose.ImageIndex = 2
        Me.ToolBarButtonClose.ToolTipText = "Close Project"
        '
        'ToolBarButtonSave
        '
        Me.ToolBarButtonSave.Enabled = False
        Me.ToolBarButtonSave.ImageIndex = 8
        Me.ToolBarButtonSave.ToolTipText = "Save Project"
        '
        'ToolBarButton3
        '
        Me.ToolBarButton3.Enabled = False
        Me.ToolBarButton3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButtonInsertSimulation
        '
        Me.ToolBarButtonInsertSimulation.Enabled = False
        Me.ToolBarButtonInsertSimulation.ImageIndex = 3
        Me.ToolBarButtonInsertSimulation.ToolTipText = "Insert Simulation"
        '
        'ToolBarButtonInsertRun
        '
        Me.ToolBarButtonInsertRun.Enabled = False
        Me.ToolBarButtonInsertRun.ImageIndex = 4
        Me.ToolBarButtonInsertRun.ToolTipText = "Insert Run"
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.Enabled = False
        Me.ToolBarButton1.ImageIndex = 5
        Me.ToolBarButton1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButtonDelete
        '
        Me.ToolBarButtonDelete.Enabled = False
        Me.ToolBarButtonDelete.ImageIndex = 5
        Me.ToolBarButtonDelete.ToolTipText = "Delete"
        '
        'ToolBarButtonCopy
        '
        Me.ToolBarButtonCopy.Enabled = False
        Me.ToolBarButtonCopy.ImageIndex = 6
        Me.ToolBarButtonCopy.ToolTipText = "Copy"
        '
        'ToolBarButtonPaste
        '
        Me.ToolBarButtonPaste.Enabled = False
        Me.ToolBarButtonPaste.ImageIndex = 7
        Me.ToolBarButtonPaste.ToolTipText = "Paste"
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.Enabled = False
        Me.ToolBarButton2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarPre
        '
        Me.ToolBarPre.Enabled = False
        Me.ToolBarPre.ImageIndex = 9
        Me.ToolBarPre.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        '
        'ToolBarPost
        '
        Me.ToolBarPost.Enabled = False
        Me.ToolBarPost.ImageIndex = 10
        Me.ToolBarPost.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        '
        'ToolBarButton4
        '
        Me.ToolBarButton4.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarImages
        '
        Me.ToolBarImages.ColorDepth = System.Windows.Forms.ColorDepth.Depth16Bit
        Me.ToolBarImages.ImageSize = New System.Drawing.Size(16, 15)
        Me.ToolBarImages.ImageStream = CType(resources.GetObject("ToolBarImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ToolBarImages.TransparentColor = System.Drawing.Color.Transparent
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 307)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.Status1, Me.StatusDate, Me.StatusTime})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(608, 22)
        Me.StatusBar1.TabIndex = 8
        Me.StatusBar1.Text = "StatusBar1"
        '
        'Status1
        '
        Me.Status1.MinWidth = 50
        Me.Status1.Text = "No Project"
        Me.Status1.Width = 300
        '
        'StatusDate
        '
        Me.StatusDate.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.StatusDate.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.StatusDate.MinWidth = 50
        Me.StatusDate.ToolTipText = "Current Date"
        Me.StatusDate.Width = 70
        '
        'StatusTime
        '
        Me.StatusTime.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.StatusTime.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.StatusTime.MinWidth = 50
        Me.StatusTime.ToolTipText = "Current Time"
        Me.StatusTime.Width = 70
        '
        'TreeView1
        '
        Me.TreeView1.ContextMenu = Me.TreeViewMenu
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Left
        Me.HelpProvider.SetHelpKeyword(Me.TreeView1, "Mohid Graphical User Interface.htm#ProjectTree")
        Me.HelpProvider.SetHelpNavigator(Me.TreeView1, System.Windows.Forms.HelpNavigator.Topic)
        Me.TreeView1.HideSelection = False
        Me.TreeView1.ImageList = Me.ImageList1
        Me.TreeView1.Location = New System.Drawing.Point(0, 24)
        Me.TreeView1.Name = "TreeView1"
        Me.HelpProvider.SetShowHelp(Me.TreeView1, True)
        Me.TreeView1.Size = New System.Drawing.Size(200, 283)
        Me.TreeView1.TabIndex = 9
        Me.TreeView1.TabStop = False
        '
        'TreeViewMenu
        '
        Me.TreeViewMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuInsertRunC, Me.mnuInsertSimulationC, Me.MenuItem10, Me.mnuExpandTree, Me.MenuItem11, Me.ContextMenuItemProperties})
        '
        'mnuInsertRunC
        '
        Me.mnuInsertRunC.Index = 0
        Me.mnuInsertRunC.Text = "Insert Run"
        '
        'mnuInsertSimulationC
        '
        Me.mnuInsertSimulationC.Index = 1
        Me.mnuInsertSimulationC.Text = "Insert Simulation"
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 2
        Me.MenuItem10.Text = "-"
        '
        'mnuExpandTree
        '
        Me.mnuExpandTree.Index = 3
        Me.mnuExpandTree.Text = "Expand Tree"
        '
        'MenuItem11
        '
        Me.MenuItem11.Index = 4
        Me.MenuItem11.Text = "-"
        '
        'ContextMenuItemProperties
        '
        Me.ContextMenuItemProperties.Index = 5
        Me.ContextMenuItemProperties.Text = "Properties"
        '
        'Splitter1
        '
        Me.Splitter1.Location = New System.Drawing.Point(200, 24)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 283)
        Me.Splitter1.TabIndex = 10
        Me.Splitter1.TabStop = False
        '
        'ListView1
        '
        Me.ListView1.BackColor = System.Drawing.SystemColors.Window
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Top
        Me.HelpProvider.SetHelpKeyword(Me.ListView1, "Mohid Graphical User Interface.htm#RunFilesWindow")
        Me.HelpProvider.SetHelpNavigator(Me.ListView1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ListView1.Location = New System.Drawing.Point(203, 24)
        Me.ListView1.Name = "ListView1"
        Me.HelpProvider.SetShowHelp(Me.ListView1, True)
        Me.ListView1.Size = New System.Drawing.Size(405, 232)
        Me.ListView1.SmallImageList = Me.ImageList1
        Me.ListView1.TabIndex = 11
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Module"
        Me.ColumnHeader1.Width = 100
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "DataFile"
        Me.ColumnHeader2.Width = 200
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Last Access"
        Me.ColumnHeader3.Width = 120
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "moh"
        Me.SaveFileDialog1.FileName = "NewProject"
        Me.SaveFileDialog1.Filter = "Mohid Files|*.moh|All Files|*.*"
        Me.SaveFileDialog1.Title = "Save Project As..."
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = "moh"
        Me.OpenFileDialog1.Filter = "Mohid File|*.moh|Old Mohid Files|*.m2k|All Files|*.*"
        Me.OpenFileDialog1.Title = "Select Project File"
        '
        'SaveFileDialog2
        '
        Me.SaveFileDialog2.FileName = "doc1"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.Info
        Me.RichTextBox1.DetectUrls = False
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.HelpProvider.SetHelpKeyword(Me.RichTextBox1, "Mohid Graphical User Interface.htm#CommentsWindow")
        Me.HelpProvider.SetHelpNavigator(Me.RichTextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.RichTextBox1.Location = New System.Drawing.Point(203, 256)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.HelpProvider.SetShowHelp(Me.RichTextBox1, True)
        Me.RichTextBox1.Size = New System.Drawing.Size(405, 51)
        Me.RichTextBox1.TabIndex = 12
        Me.RichTextBox1.Text = ""
        '
        'Splitter2
        '
        Me.Splitter2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Splitter2.Location = New System.Drawing.Point(203, 304)
        Me.Splitter2.Name = "Splitter2"
        Me.Splitter2.Size = New System.Drawing.Size(405, 3)
        Me.Splitter2.TabIndex = 13
        Me.Splitter2.TabStop = False
        '
        'Splitter3
        '
        Me.Splitter3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter3.Location = New System.Drawing.Point(203, 256)
        Me.Splitter3.Name = "Splitter3"
        Me.Splitter3.Size = New System.Drawing.Size(405, 5)
        Me.Splitter3.TabIndex = 14
        Me.Splitter3.TabStop = False
        '
        'HelpProvider
        '
        Me.HelpProvider.HelpNamespace = Application.StartupPath & "\MohidHelp.chm"
        '
        'Main
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(608, 329)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Splitter3, Me.Splitter2, Me.RichTextBox1, Me.ListView1, Me.Splitter1, Me.TreeView1, Me.StatusBar1, Me.ToolBar1})
        Me.HelpProvider.SetHelpKeyword(Me, "Mohid Graphical User Interface.htm#MohidGUI")
        Me.HelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.MinimumSize = New System.Drawing.Size(200, 200)
        Me.Name = "Main"
        Me.HelpProvider.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mohid GUI"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Status1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents mnuAbout As System.Windows.Forms.MenuItem
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents HelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents mnuRecent1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRecent2 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRecent3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRecent4 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRecentProjects As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLaunch As System.Windows.Forms.MenuItem
    Friend WithEvents mnuInsertSimulationC As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExpandTree As System.Windows.Forms.MenuItem
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents mnuInsertRunC As System.Windows.Forms.MenuItem
    Friend WithEvents TreeViewMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents StatusTime As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusDate As System.Windows.Forms.StatusBarPanel
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Status1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents mnuEdit As System.Windows.Forms.MenuItem
    Friend WithEvents ToolBarButtonSave As System.Windows.Forms.ToolBarButton
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents SaveFileDialog2 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents mnuHDF5Viewer As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSave As System.Windows.Forms.MenuItem
    Friend WithEvents mnuBathymViewer As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPostProc As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPreProc As System.Windows.Forms.MenuItem
    Friend WithEvents mnuOptions As System.Windows.Forms.MenuItem
    Friend WithEvents mnuProperties As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonPaste As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonCopy As System.Windows.Forms.ToolBarButton
    Friend WithEvents Splitter2 As System.Windows.Forms.Splitter
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Splitter3 As System.Windows.Forms.Splitter
    Friend WithEvents ToolBarImages As System.Windows.Forms.ImageList
    Friend WithEvents ToolBarPre As System.Windows.Forms.ToolBarButton
    Friend WithEvents MenuHelpContents As System.Windows.Forms.MenuItem
    Friend WithEvents ToolBarPost As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonDelete As System.Windows.Forms.ToolBarButton
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents mnuNew As System.Windows.Forms.MenuItem
    Friend WithEvents ToolBarButtonInsertRun As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonInsertSimulation As System.Windows.Forms.ToolBarButton
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTimeSerieEdit As System.Windows.Forms.MenuItem
    Friend WithEvents ToolBarButton3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents mnuMode As System.Windows.Forms.MenuItem
    Friend WithEvents mnuScheduler As System.Windows.Forms.MenuItem
    Friend WithEvents ToolBarButtonClose As System.Windows.Forms.ToolBarButton
    Friend WithEvents ContextMenuItemProperties As System.Windows.Forms.MenuItem
    Friend WithEvents MenuConvertToHDF5 As System.Windows.Forms.MenuItem
    Friend WithEvents ToolBarButtonOpen As System.Windows.Forms.ToolBarButton
    Friend WithEvents MenuHelpFind As System.Windows.Forms.MenuItem
    Friend WithEvents ToolBarButtonNew As System.Windows.Forms.ToolBarButton
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents mnuPaste As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCopy As System.Windows.Forms.MenuItem
    Friend WithEvents mnuDelete As System.Windows.Forms.MenuItem
    Friend WithEvents mnuInsertRun As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuInsertSimulation As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuClose As System.Windows.Forms.MenuItem
    Friend WithEvents mnuOpen As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar

End Class
