Partial Class ExecuteMohid
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ExecuteMohid))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.RadioLow = New System.Windows.Forms.RadioButton
        Me.RadioNormal = New System.Windows.Forms.RadioButton
        Me.txtBatchFile = New System.Windows.Forms.TextBox
        Me.CheckLaunch = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chkCreateTidal = New System.Windows.Forms.CheckBox
        Me.chkDeleteAfterZIP = New System.Windows.Forms.CheckBox
        Me.chkCreateImages = New System.Windows.Forms.CheckBox
        Me.LabelDelay = New System.Windows.Forms.Label
        Me.txtDelay = New System.Windows.Forms.TextBox
        Me.chkConvertGif = New System.Windows.Forms.CheckBox
        Me.chkZipBMPs = New System.Windows.Forms.CheckBox
        Me.chkGifAnim = New System.Windows.Forms.CheckBox
        Me.GroupBoxOperational = New System.Windows.Forms.GroupBox
        Me.btnTimeSeries = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnTidalSettings = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnImages = New System.Windows.Forms.Button
        Me.chkCreateTimeSeries = New System.Windows.Forms.CheckBox
        Me.GroupBoxModel = New System.Windows.Forms.GroupBox
        Me.btnMPISetttings = New System.Windows.Forms.Button
        Me.CheckMPI = New System.Windows.Forms.CheckBox
        Me.chkRunMohid = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.RadioFile = New System.Windows.Forms.RadioButton
        Me.RadioScreen = New System.Windows.Forms.RadioButton
        Me.CheckCreateNom = New System.Windows.Forms.CheckBox
        Me.chkTimeSeries = New System.Windows.Forms.CheckBox
        Me.HelpProvider = New System.Windows.Forms.HelpProvider
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBoxOperational.SuspendLayout()
        Me.GroupBoxModel.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.RadioLow, Me.RadioNormal, Me.txtBatchFile, Me.CheckLaunch, Me.Label2})
        Me.HelpProvider.SetHelpKeyword(Me.GroupBox1, "Mohid Graphical User Interface.htm#LaunchBatchFileOptions")
        Me.HelpProvider.SetHelpNavigator(Me.GroupBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.GroupBox1.Location = New System.Drawing.Point(368, 384)
        Me.GroupBox1.Name = "GroupBox1"
        Me.HelpProvider.SetShowHelp(Me.GroupBox1, True)
        Me.GroupBox1.Size = New System.Drawing.Size(232, 104)
        Me.GroupBox1.TabIndex = 27
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Batch File"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 16)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Priority"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioLow
        '
        Me.RadioLow.Checked = True
        Me.RadioLow.Location = New System.Drawing.Point(168, 80)
        Me.RadioLow.Name = "RadioLow"
        Me.RadioLow.Size = New System.Drawing.Size(48, 16)
        Me.RadioLow.TabIndex = 18
        Me.RadioLow.TabStop = True
        Me.RadioLow.Text = "Low"
        '
        'RadioNormal
        '
        Me.RadioNormal.Location = New System.Drawing.Point(96, 80)
        Me.RadioNormal.Name = "RadioNormal"
        Me.RadioNormal.Size = New System.Drawing.Size(64, 16)
        Me.RadioNormal.TabIndex = 17
        Me.RadioNormal.Text = "Normal"
        '
        'txtBatchFile
        '
        Me.txtBatchFile.Location = New System.Drawing.Point(96, 48)
        Me.txtBatchFile.Name = "txtBatchFile"
        Me.txtBatchFile.Size = New System.Drawing.Size(120, 20)
        Me.txtBatchFile.TabIndex = 16
        Me.txtBatchFile.Text = "Mohid.bat"
        '
        'CheckLaunch
        '
        Me.CheckLaunch.Checked = True
        Me.CheckLaunch.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckLaunch.Location = New System.Drawing.Point(8, 16)
        Me.CheckLaunch.Name = "CheckLaunch"
        Me.CheckLaunch.Size = New System.Drawing.Size(112, 24)
        Me.CheckLaunch.TabIndex = 15
        Me.CheckLaunch.Text = "Launch after OK"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 16)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "Batch File"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TreeView1
        '
        Me.TreeView1.CheckBoxes = True
        Me.TreeView1.ImageList = Me.ImageList1
        Me.TreeView1.Location = New System.Drawing.Point(8, 16)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(352, 472)
        Me.TreeView1.TabIndex = 26
        Me.TreeView1.TabStop = False
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(312, 504)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.TabIndex = 24
        Me.ButtonCancel.Text = "Cancel"
        '
        'ButtonOK
        '
        Me.ButtonOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonOK.Location = New System.Drawing.Point(232, 504)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.TabIndex = 23
        Me.ButtonOK.Text = "OK"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.chkCreateTidal, Me.chkDeleteAfterZIP, Me.chkCreateImages, Me.LabelDelay, Me.txtDelay, Me.chkConvertGif, Me.chkZipBMPs, Me.chkGifAnim})
        Me.GroupBox2.Location = New System.Drawing.Point(368, 128)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(232, 120)
        Me.GroupBox2.TabIndex = 37
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Images"
        '
        'chkCreateTidal
        '
        Me.chkCreateTidal.Location = New System.Drawing.Point(8, 88)
        Me.chkCreateTidal.Name = "chkCreateTidal"
        Me.chkCreateTidal.Size = New System.Drawing.Size(128, 24)
        Me.chkCreateTidal.TabIndex = 46
        Me.chkCreateTidal.Text = "Create Tidal Comp."
        '
        'chkDeleteAfterZIP
        '
        Me.chkDeleteAfterZIP.Enabled = False
        Me.chkDeleteAfterZIP.Location = New System.Drawing.Point(112, 40)
        Me.chkDeleteAfterZIP.Name = "chkDeleteAfterZIP"
        Me.chkDeleteAfterZIP.TabIndex = 45
        Me.chkDeleteAfterZIP.Text = "Delete After Zip"
        '
        'chkCreateImages
        '
        Me.chkCreateImages.Location = New System.Drawing.Point(8, 16)
        Me.chkCreateImages.Name = "chkCreateImages"
        Me.chkCreateImages.TabIndex = 44
        Me.chkCreateImages.Text = "Create Images"
        '
        'LabelDelay
        '
        Me.LabelDelay.Enabled = False
        Me.LabelDelay.Location = New System.Drawing.Point(112, 64)
        Me.LabelDelay.Name = "LabelDelay"
        Me.LabelDelay.Size = New System.Drawing.Size(64, 24)
        Me.LabelDelay.TabIndex = 43
        Me.LabelDelay.Text = "Delay (ms)"
        Me.LabelDelay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDelay
        '
        Me.txtDelay.Enabled = False
        Me.txtDelay.Location = New System.Drawing.Point(176, 64)
        Me.txtDelay.Name = "txtDelay"
        Me.txtDelay.Size = New System.Drawing.Size(40, 20)
        Me.txtDelay.TabIndex = 42
        Me.txtDelay.Text = "500"
        Me.txtDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkConvertGif
        '
        Me.chkConvertGif.Location = New System.Drawing.Point(112, 16)
        Me.chkConvertGif.Name = "chkConvertGif"
        Me.chkConvertGif.TabIndex = 41
        Me.chkConvertGif.Text = "Convert To GIF"
        '
        'chkZipBMPs
        '
        Me.chkZipBMPs.Location = New System.Drawing.Point(8, 40)
        Me.chkZipBMPs.Name = "chkZipBMPs"
        Me.chkZipBMPs.Size = New System.Drawing.Size(80, 24)
        Me.chkZipBMPs.TabIndex = 38
        Me.chkZipBMPs.Text = "Zip BMPs"
        '
        'chkGifAnim
        '
        Me.chkGifAnim.Location = New System.Drawing.Point(8, 64)
        Me.chkGifAnim.Name = "chkGifAnim"
        Me.chkGifAnim.Size = New System.Drawing.Size(96, 24)
        Me.chkGifAnim.TabIndex = 37
        Me.chkGifAnim.Text = "GIF Animation"
        '
        'GroupBoxOperational
        '
        Me.GroupBoxOperational.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnTimeSeries, Me.Label6, Me.Label5, Me.btnTidalSettings, Me.Label4, Me.btnImages, Me.chkCreateTimeSeries})
        Me.GroupBoxOperational.Enabled = False
        Me.GroupBoxOperational.Location = New System.Drawing.Point(368, 256)
        Me.GroupBoxOperational.Name = "GroupBoxOperational"
        Me.GroupBoxOperational.Size = New System.Drawing.Size(232, 120)
        Me.GroupBoxOperational.TabIndex = 41
        Me.GroupBoxOperational.TabStop = False
        Me.GroupBoxOperational.Text = "Operational Model"
        '
        'btnTimeSeries
        '
        Me.btnTimeSeries.Location = New System.Drawing.Point(144, 40)
        Me.btnTimeSeries.Name = "btnTimeSeries"
        Me.btnTimeSeries.TabIndex = 22
        Me.btnTimeSeries.Text = "Settings"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 44)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(144, 16)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "Auto. TimeSeries Creation"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 24)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "Auto. Tidal Comparison"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnTidalSettings
        '
        Me.btnTidalSettings.Location = New System.Drawing.Point(144, 88)
        Me.btnTidalSettings.Name = "btnTidalSettings"
        Me.btnTidalSettings.TabIndex = 19
        Me.btnTidalSettings.Text = "Settings..."
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(129, 24)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Auto. Image Creation"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnImages
        '
        Me.btnImages.Location = New System.Drawing.Point(144, 64)
        Me.btnImages.Name = "btnImages"
        Me.btnImages.TabIndex = 17
        Me.btnImages.Text = "Settings..."
        '
        'chkCreateTimeSeries
        '
        Me.chkCreateTimeSeries.Location = New System.Drawing.Point(8, 15)
        Me.chkCreateTimeSeries.Name = "chkCreateTimeSeries"
        Me.chkCreateTimeSeries.Size = New System.Drawing.Size(128, 24)
        Me.chkCreateTimeSeries.TabIndex = 47
        Me.chkCreateTimeSeries.Text = "Create Time Series"
        '
        'GroupBoxModel
        '
        Me.GroupBoxModel.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnMPISetttings, Me.CheckMPI, Me.chkRunMohid, Me.Label3, Me.RadioFile, Me.RadioScreen, Me.CheckCreateNom})
        Me.HelpProvider.SetHelpKeyword(Me.GroupBoxModel, "Mohid Graphical User Interface.htm#LaunchModelOptions")
        Me.HelpProvider.SetHelpNavigator(Me.GroupBoxModel, System.Windows.Forms.HelpNavigator.Topic)
        Me.GroupBoxModel.Location = New System.Drawing.Point(368, 8)
        Me.GroupBoxModel.Name = "GroupBoxModel"
        Me.HelpProvider.SetShowHelp(Me.GroupBoxModel, True)
        Me.GroupBoxModel.Size = New System.Drawing.Size(232, 104)
        Me.GroupBoxModel.TabIndex = 42
        Me.GroupBoxModel.TabStop = False
        Me.GroupBoxModel.Text = "Model"
        '
        'btnMPISetttings
        '
        Me.btnMPISetttings.Enabled = False
        Me.btnMPISetttings.Location = New System.Drawing.Point(144, 72)
        Me.btnMPISetttings.Name = "btnMPISetttings"
        Me.btnMPISetttings.TabIndex = 47
        Me.btnMPISetttings.Text = "Settings..."
        '
        'CheckMPI
        '
        Me.CheckMPI.Enabled = False
        Me.CheckMPI.Location = New System.Drawing.Point(32, 72)
        Me.CheckMPI.Name = "CheckMPI"
        Me.CheckMPI.Size = New System.Drawing.Size(72, 24)
        Me.CheckMPI.TabIndex = 46
        Me.CheckMPI.Text = "Use MPI"
        '
        'chkRunMohid
        '
        Me.chkRunMohid.Location = New System.Drawing.Point(8, 16)
        Me.chkRunMohid.Name = "chkRunMohid"
        Me.chkRunMohid.Size = New System.Drawing.Size(80, 24)
        Me.chkRunMohid.TabIndex = 45
        Me.chkRunMohid.Text = "Run Mohid"
        '
        'Label3
        '
        Me.Label3.Enabled = False
        Me.Label3.Location = New System.Drawing.Point(8, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 16)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "Output"
        '
        'RadioFile
        '
        Me.RadioFile.Enabled = False
        Me.RadioFile.Location = New System.Drawing.Point(160, 48)
        Me.RadioFile.Name = "RadioFile"
        Me.RadioFile.Size = New System.Drawing.Size(48, 16)
        Me.RadioFile.TabIndex = 43
        Me.RadioFile.Text = "File"
        '
        'RadioScreen
        '
        Me.RadioScreen.Checked = True
        Me.RadioScreen.Enabled = False
        Me.RadioScreen.Location = New System.Drawing.Point(80, 48)
        Me.RadioScreen.Name = "RadioScreen"
        Me.RadioScreen.Size = New System.Drawing.Size(64, 16)
        Me.RadioScreen.TabIndex = 42
        Me.RadioScreen.TabStop = True
        Me.RadioScreen.Text = "Screen"
        '
        'CheckCreateNom
        '
        Me.CheckCreateNom.Checked = True
        Me.CheckCreateNom.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckCreateNom.Enabled = False
        Me.CheckCreateNom.Location = New System.Drawing.Point(104, 16)
        Me.CheckCreateNom.Name = "CheckCreateNom"
        Me.CheckCreateNom.Size = New System.Drawing.Size(112, 24)
        Me.CheckCreateNom.TabIndex = 41
        Me.CheckCreateNom.Text = "Create Nomfichs"
        '
        'chkTimeSeries
        '
        Me.chkTimeSeries.Location = New System.Drawing.Point(96, 88)
        Me.chkTimeSeries.Name = "chkTimeSeries"
        Me.chkTimeSeries.Size = New System.Drawing.Size(128, 24)
        Me.chkTimeSeries.TabIndex = 47
        Me.chkTimeSeries.Text = "Create Tidal Comp."
        '
        'HelpProvider
        '
        Me.HelpProvider.HelpNamespace = System.Windows.Forms.Application.StartupPath & "\MohidHelp.chm"
        '
        'ExecuteMohid
        '
        Me.AcceptButton = Me.ButtonOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(618, 535)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBoxModel, Me.GroupBoxOperational, Me.GroupBox2, Me.GroupBox1, Me.TreeView1, Me.ButtonCancel, Me.ButtonOK})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.HelpProvider.SetHelpKeyword(Me, "Mohid Graphical User Interface.htm#LaunchMohid")
        Me.HelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ExecuteMohid"
        Me.HelpProvider.SetShowHelp(Me, True)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Launch Mohid"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBoxOperational.ResumeLayout(False)
        Me.GroupBoxModel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CheckMPI As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtBatchFile As System.Windows.Forms.TextBox
    Friend WithEvents CheckLaunch As System.Windows.Forms.CheckBox
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RadioLow As System.Windows.Forms.RadioButton
    Friend WithEvents RadioNormal As System.Windows.Forms.RadioButton
    Friend WithEvents chkZipBMPs As System.Windows.Forms.CheckBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents chkGifAnim As System.Windows.Forms.CheckBox
    Friend WithEvents chkConvertGif As System.Windows.Forms.CheckBox
    Friend WithEvents LabelDelay As System.Windows.Forms.Label
    Friend WithEvents RadioFile As System.Windows.Forms.RadioButton
    Friend WithEvents txtDelay As System.Windows.Forms.TextBox
    Friend WithEvents chkCreateImages As System.Windows.Forms.CheckBox
    Friend WithEvents chkDeleteAfterZIP As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents btnTidalSettings As System.Windows.Forms.Button
    Friend WithEvents btnImages As System.Windows.Forms.Button
    Friend WithEvents chkCreateTidal As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents GroupBoxModel As System.Windows.Forms.GroupBox
    Friend WithEvents RadioScreen As System.Windows.Forms.RadioButton
    Friend WithEvents CheckCreateNom As System.Windows.Forms.CheckBox
    Friend WithEvents chkRunMohid As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxOperational As System.Windows.Forms.GroupBox
    Friend WithEvents btnTimeSeries As System.Windows.Forms.Button
    Friend WithEvents chkTimeSeries As System.Windows.Forms.CheckBox
    Friend WithEvents chkCreateTimeSeries As System.Windows.Forms.CheckBox
    Friend WithEvents btnMPISetttings As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents HelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents Label6 As System.Windows.Forms.Label

End Class
