Imports Mohid_Base

Partial Class MM5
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
    Friend WithEvents MM5Output As Mohid_Base.ReadFile
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents MM5Grid As Mohid_Base.ReadFile
    Friend WithEvents MM5Original As ReadFile
    Friend WithEvents HelpProvider As System.Windows.Forms.HelpProvider
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.MM5Original = New Mohid_Base.ReadFile()
        Me.MM5Output = New Mohid_Base.ReadFile()
        Me.MM5Grid = New Mohid_Base.ReadFile()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.HelpProvider = New System.Windows.Forms.HelpProvider()
        Me.SuspendLayout()
        '
        'MM5Original
        '
        Me.MM5Original.File = ""
        Me.MM5Original.FileFilter = "Data files (*.dat)|*.dat|All files(*.*)|*.*"
        Me.MM5Original.FileID = "MM5 original file"
        Me.HelpProvider.SetHelpKeyword(Me.MM5Original, "MM5 Format.htm#MM5OriginalFile")
        Me.HelpProvider.SetHelpNavigator(Me.MM5Original, System.Windows.Forms.HelpNavigator.Topic)
        Me.MM5Original.Location = New System.Drawing.Point(8, 8)
        Me.MM5Original.Name = "MM5Original"
        Me.MM5Original.NewFile = False
        Me.MM5Original.NewFileDefaultName = ""
        Me.HelpProvider.SetShowHelp(Me.MM5Original, True)
        Me.MM5Original.Size = New System.Drawing.Size(384, 24)
        Me.MM5Original.TabIndex = 0
        '
        'MM5Output
        '
        Me.MM5Output.File = ""
        Me.MM5Output.FileFilter = "HDF5 files (*.hdf5)|*.hdf5|All files(*.*)|*.*"
        Me.MM5Output.FileID = "Output file"
        Me.HelpProvider.SetHelpKeyword(Me.MM5Output, "MM5 Format.htm#MM5OutputFile")
        Me.HelpProvider.SetHelpNavigator(Me.MM5Output, System.Windows.Forms.HelpNavigator.Topic)
        Me.MM5Output.Location = New System.Drawing.Point(8, 72)
        Me.MM5Output.Name = "MM5Output"
        Me.MM5Output.NewFile = True
        Me.MM5Output.NewFileDefaultName = "NewFile"
        Me.HelpProvider.SetShowHelp(Me.MM5Output, True)
        Me.MM5Output.Size = New System.Drawing.Size(384, 24)
        Me.MM5Output.TabIndex = 1
        '
        'MM5Grid
        '
        Me.MM5Grid.File = ""
        Me.MM5Grid.FileFilter = "Data files (*.dat)|*.dat|All files(*.*)|*.*"
        Me.MM5Grid.FileID = "Generated MM5 grid"
        Me.HelpProvider.SetHelpKeyword(Me.MM5Grid, "MM5 Format.htm#MM5GridFile")
        Me.HelpProvider.SetHelpNavigator(Me.MM5Grid, System.Windows.Forms.HelpNavigator.Topic)
        Me.MM5Grid.Location = New System.Drawing.Point(9, 40)
        Me.MM5Grid.Name = "MM5Grid"
        Me.MM5Grid.NewFile = True
        Me.MM5Grid.NewFileDefaultName = "NewGrid"
        Me.HelpProvider.SetShowHelp(Me.MM5Grid, True)
        Me.MM5Grid.Size = New System.Drawing.Size(384, 24)
        Me.MM5Grid.TabIndex = 2
        '
        'ButtonOK
        '
        Me.ButtonOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonOK.Location = New System.Drawing.Point(128, 104)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.TabIndex = 3
        Me.ButtonOK.Text = "OK"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(208, 104)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.TabIndex = 4
        Me.ButtonCancel.Text = "Cancel"
        '
        'HelpProvider
        '
        Me.HelpProvider.HelpNamespace = System.Windows.Forms.Application.StartupPath & "\MohidHelp.chm"
        '
        'MM5
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(394, 136)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.ButtonCancel, Me.ButtonOK, Me.MM5Grid, Me.MM5Output, Me.MM5Original})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpProvider.SetHelpKeyword(Me, "MM5 Format.htm")
        Me.HelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MM5"
        Me.HelpProvider.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "MM5"
        Me.ResumeLayout(False)

    End Sub

End Class
