<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProjectOptions
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FileTextEditor As Mohid_Base.ReadFile
    Friend WithEvents FileMohidPost As Mohid_Base.ReadFile
    Friend WithEvents FileTimeSeriesEditor As Mohid_Base.ReadFile
    Friend WithEvents FileMohidGIS As Mohid_Base.ReadFile
    Friend WithEvents FileMelvaFen As Mohid_Base.ReadFile
    Friend WithEvents FileConvertToHDF5 As Mohid_Base.ReadFile
    Friend WithEvents FileMohidWater As Mohid_Base.ReadFile
    Friend WithEvents FileMohidLand As Mohid_Base.ReadFile
    Friend WithEvents FileTimeSeriesCreator As Mohid_Base.ReadFile
    Friend WithEvents FileTidalChartTool As Mohid_Base.ReadFile
    Friend WithEvents FileGifCreator As Mohid_Base.ReadFile
    Friend WithEvents FileZipCreator As Mohid_Base.ReadFile
    Friend WithEvents LabelRunName As System.Windows.Forms.Label
    Friend WithEvents ComboRunName As System.Windows.Forms.ComboBox
    Friend WithEvents GroupOpen As System.Windows.Forms.GroupBox
    Friend WithEvents RadioDialog As System.Windows.Forms.RadioButton
    Friend WithEvents RadioTextEditor As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.FileTextEditor = New Mohid_Base.ReadFile()
        Me.FileMohidPost = New Mohid_Base.ReadFile()
        Me.FileTimeSeriesEditor = New Mohid_Base.ReadFile()
        Me.FileMohidGIS = New Mohid_Base.ReadFile()
        Me.FileMelvaFen = New Mohid_Base.ReadFile()
        Me.FileConvertToHDF5 = New Mohid_Base.ReadFile()
        Me.FileMohidWater = New Mohid_Base.ReadFile()
        Me.FileMohidLand = New Mohid_Base.ReadFile()
        Me.FileTimeSeriesCreator = New Mohid_Base.ReadFile()
        Me.FileTidalChartTool = New Mohid_Base.ReadFile()
        Me.FileGifCreator = New Mohid_Base.ReadFile()
        Me.FileZipCreator = New Mohid_Base.ReadFile()
        Me.LabelRunName = New System.Windows.Forms.Label()
        Me.ComboRunName = New System.Windows.Forms.ComboBox()
        Me.GroupOpen = New System.Windows.Forms.GroupBox()
        Me.RadioDialog = New System.Windows.Forms.RadioButton()
        Me.RadioTextEditor = New System.Windows.Forms.RadioButton()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.GroupOpen.SuspendLayout()
        Me.SuspendLayout()
        '
        'FileTextEditor
        '
        Me.FileTextEditor.FileFilter = "Programs|*.exe|All Files|*.*"
        Me.FileTextEditor.FileID = "Text editor"
        Me.FileTextEditor.Location = New System.Drawing.Point(8, 8)
        Me.FileTextEditor.Name = "FileTextEditor"
        Me.FileTextEditor.Size = New System.Drawing.Size(464, 24)
        Me.FileTextEditor.TabIndex = 0
        '
        'FileMohidPost
        '
        Me.FileMohidPost.FileFilter = "Programs|*.exe|All Files|*.*"
        Me.FileMohidPost.FileID = "Post processor"
        Me.FileMohidPost.Location = New System.Drawing.Point(8, 36)
        Me.FileMohidPost.Name = "FileMohidPost"
        Me.FileMohidPost.Size = New System.Drawing.Size(464, 24)
        Me.FileMohidPost.TabIndex = 1
        '
        'FileTimeSeriesEditor
        '
        Me.FileTimeSeriesEditor.FileFilter = "Programs|*.exe|All Files|*.*"
        Me.FileTimeSeriesEditor.FileID = "Time series editor"
        Me.FileTimeSeriesEditor.Location = New System.Drawing.Point(8, 64)
        Me.FileTimeSeriesEditor.Name = "FileTimeSeriesEditor"
        Me.FileTimeSeriesEditor.Size = New System.Drawing.Size(464, 24)
        Me.FileTimeSeriesEditor.TabIndex = 2
        '
        'FileMohidGIS
        '
        Me.FileMohidGIS.FileFilter = "Programs|*.exe|All Files|*.*"
        Me.FileMohidGIS.FileID = "GIS"
        Me.FileMohidGIS.Location = New System.Drawing.Point(8, 92)
        Me.FileMohidGIS.Name = "FileMohidGIS"
        Me.FileMohidGIS.Size = New System.Drawing.Size(464, 24)
        Me.FileMohidGIS.TabIndex = 3
        '
        'FileMelvaFen
        '
        Me.FileMelvaFen.FileFilter = "Programs|*.exe|All Files|*.*"
        Me.FileMelvaFen.FileID = "MelvaFen"
        Me.FileMelvaFen.Location = New System.Drawing.Point(8, 120)
        Me.FileMelvaFen.Name = "FileMelvaFen"
        Me.FileMelvaFen.Size = New System.Drawing.Size(464, 24)
        Me.FileMelvaFen.TabIndex = 4
        '
        'FileConvertToHDF5
        '
        Me.FileConvertToHDF5.FileFilter = "Programs|*.exe|All Files|*.*"
        Me.FileConvertToHDF5.FileID = "ConvertToHDF5 GUI"
        Me.FileConvertToHDF5.Location = New System.Drawing.Point(8, 148)
        Me.FileConvertToHDF5.Name = "FileConvertToHDF5"
        Me.FileConvertToHDF5.Size = New System.Drawing.Size(464, 24)
        Me.FileConvertToHDF5.TabIndex = 5
        '
        'FileMohidWater
        '
        Me.FileMohidWater.FileFilter = "Programs|*.exe|All Files|*.*"
        Me.FileMohidWater.FileID = "Mohid Water"
        Me.FileMohidWater.Location = New System.Drawing.Point(8, 176)
        Me.FileMohidWater.Name = "FileMohidWater"
        Me.FileMohidWater.Size = New System.Drawing.Size(464, 24)
        Me.FileMohidWater.TabIndex = 6
        '
        'FileMohidLand
        '
        Me.FileMohidLand.FileFilter = "Programs|*.exe|All Files|*.*"
        Me.FileMohidLand.FileID = "Mohid Land"
        Me.FileMohidLand.Location = New System.Drawing.Point(8, 204)
        Me.FileMohidLand.Name = "FileMohidLand"
        Me.FileMohidLand.Size = New System.Drawing.Size(464, 24)
        Me.FileMohidLand.TabIndex = 7
        '
        'FileTimeSeriesCreator
        '
        Me.FileTimeSeriesCreator.FileFilter = "Programs|*.exe|All Files|*.*"
        Me.FileTimeSeriesCreator.FileID = "Time series creator"
        Me.FileTimeSeriesCreator.Location = New System.Drawing.Point(8, 232)
        Me.FileTimeSeriesCreator.Name = "FileTimeSeriesCreator"
        Me.FileTimeSeriesCreator.Size = New System.Drawing.Size(464, 24)
        Me.FileTimeSeriesCreator.TabIndex = 8
        '
        'FileTidalChartTool
        '
        Me.FileTidalChartTool.FileFilter = "Programs|*.exe|All Files|*.*"
        Me.FileTidalChartTool.FileID = "Tidal chart tool"
        Me.FileTidalChartTool.Location = New System.Drawing.Point(8, 260)
        Me.FileTidalChartTool.Name = "FileTidalChartTool"
        Me.FileTidalChartTool.Size = New System.Drawing.Size(464, 24)
        Me.FileTidalChartTool.TabIndex = 9
        '
        'FileGifCreator
        '
        Me.FileGifCreator.FileFilter = "Programs|*.exe|All Files|*.*"
        Me.FileGifCreator.FileID = "GIF creator"
        Me.FileGifCreator.Location = New System.Drawing.Point(8, 288)
        Me.FileGifCreator.Name = "FileGifCreator"
        Me.FileGifCreator.Size = New System.Drawing.Size(464, 24)
        Me.FileGifCreator.TabIndex = 10
        '
        'FileZipCreator
        '
        Me.FileZipCreator.FileFilter = "Programs|*.exe|All Files|*.*"
        Me.FileZipCreator.FileID = "ZIP creator"
        Me.FileZipCreator.Location = New System.Drawing.Point(8, 316)
        Me.FileZipCreator.Name = "FileZipCreator"
        Me.FileZipCreator.Size = New System.Drawing.Size(464, 24)
        Me.FileZipCreator.TabIndex = 11
        '
        'LabelRunName
        '
        Me.LabelRunName.Location = New System.Drawing.Point(8, 352)
        Me.LabelRunName.Name = "LabelRunName"
        Me.LabelRunName.Size = New System.Drawing.Size(128, 16)
        Me.LabelRunName.Text = "New run name"
        '
        'ComboRunName
        '
        Me.ComboRunName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboRunName.Items.AddRange(New Object() {"Run_<ID>", "Start date", "Start and end date", "Start date (yyyyMMdd)"})
        Me.ComboRunName.Location = New System.Drawing.Point(136, 348)
        Me.ComboRunName.Name = "ComboRunName"
        Me.ComboRunName.Size = New System.Drawing.Size(220, 21)
        Me.ComboRunName.TabIndex = 12
        '
        'GroupOpen
        '
        Me.GroupOpen.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioDialog, Me.RadioTextEditor})
        Me.GroupOpen.Location = New System.Drawing.Point(8, 380)
        Me.GroupOpen.Name = "GroupOpen"
        Me.GroupOpen.Size = New System.Drawing.Size(464, 48)
        Me.GroupOpen.TabIndex = 13
        Me.GroupOpen.TabStop = False
        Me.GroupOpen.Text = "Open module data files with"
        '
        'RadioDialog
        '
        Me.RadioDialog.Location = New System.Drawing.Point(12, 20)
        Me.RadioDialog.Name = "RadioDialog"
        Me.RadioDialog.Size = New System.Drawing.Size(200, 20)
        Me.RadioDialog.Text = "The module's dialog"
        '
        'RadioTextEditor
        '
        Me.RadioTextEditor.Location = New System.Drawing.Point(230, 20)
        Me.RadioTextEditor.Name = "RadioTextEditor"
        Me.RadioTextEditor.Size = New System.Drawing.Size(200, 20)
        Me.RadioTextEditor.Text = "The text editor"
        '
        'ButtonOK
        '
        Me.ButtonOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonOK.Location = New System.Drawing.Point(316, 440)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOK.TabIndex = 14
        Me.ButtonOK.Text = "OK"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(397, 440)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(75, 23)
        Me.ButtonCancel.TabIndex = 15
        Me.ButtonCancel.Text = "Cancel"
        '
        'ProjectOptions
        '
        Me.AcceptButton = Me.ButtonOK
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(480, 472)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.FileTextEditor, Me.FileMohidPost, Me.FileTimeSeriesEditor, Me.FileMohidGIS, Me.FileMelvaFen, Me.FileConvertToHDF5, Me.FileMohidWater, Me.FileMohidLand, Me.FileTimeSeriesCreator, Me.FileTidalChartTool, Me.FileGifCreator, Me.FileZipCreator, Me.LabelRunName, Me.ComboRunName, Me.GroupOpen, Me.ButtonOK, Me.ButtonCancel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ProjectOptions"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Options"
        Me.GroupOpen.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
