Partial Class ImagesToCreate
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
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents ColFinalFolder As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColIMS As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnClearAll As System.Windows.Forms.Button
    Friend WithEvents ColDSD As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents OpenIMS As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents OpenDSD As System.Windows.Forms.OpenFileDialog
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ImagesToCreate))
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColIMS = New System.Windows.Forms.ColumnHeader()
        Me.ColDSD = New System.Windows.Forms.ColumnHeader()
        Me.ColFinalFolder = New System.Windows.Forms.ColumnHeader()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.OpenIMS = New System.Windows.Forms.OpenFileDialog()
        Me.OpenDSD = New System.Windows.Forms.OpenFileDialog()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnClearAll = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ListView1
        '
        Me.ListView1.CheckBoxes = True
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColIMS, Me.ColDSD, Me.ColFinalFolder})
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListView1.LabelEdit = True
        Me.ListView1.Location = New System.Drawing.Point(8, 16)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(456, 120)
        Me.ListView1.TabIndex = 0
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColIMS
        '
        Me.ColIMS.Text = "IMS File"
        Me.ColIMS.Width = 150
        '
        'ColDSD
        '
        Me.ColDSD.Text = "DSD File"
        Me.ColDSD.Width = 150
        '
        'ColFinalFolder
        '
        Me.ColFinalFolder.Text = "Dest. Folder"
        Me.ColFinalFolder.Width = 150
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(160, 184)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(240, 184)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(392, 144)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.TabIndex = 4
        Me.btnAdd.Text = "Add..."
        '
        'OpenIMS
        '
        Me.OpenIMS.DefaultExt = "ims"
        Me.OpenIMS.Filter = "Image Settings|*.ims|All Files|*.*"
        Me.OpenIMS.RestoreDirectory = True
        Me.OpenIMS.Title = "Select Image Settings..."
        '
        'OpenDSD
        '
        Me.OpenDSD.DefaultExt = "dsd"
        Me.OpenDSD.Filter = "Data Set Definition|*.dsd|All Files|*.*"
        Me.OpenDSD.RestoreDirectory = True
        Me.OpenDSD.Title = "Select Data Set Definition..."
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(200, 144)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.TabIndex = 5
        Me.btnClear.Text = "Clear"
        '
        'btnClearAll
        '
        Me.btnClearAll.Location = New System.Drawing.Point(8, 144)
        Me.btnClearAll.Name = "btnClearAll"
        Me.btnClearAll.TabIndex = 6
        Me.btnClearAll.Text = "Clear All"
        '
        'ImagesToCreate
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(474, 215)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnClearAll, Me.btnClear, Me.btnAdd, Me.btnCancel, Me.btnOK, Me.ListView1})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ImagesToCreate"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Images To Create"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub

End Class
