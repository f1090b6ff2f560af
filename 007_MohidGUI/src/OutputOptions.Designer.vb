<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OutputOptions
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
    Friend WithEvents LabelHDFFirst As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.GroupTimeSerie = New System.Windows.Forms.GroupBox()
        Me.txtDTOutputTime = New System.Windows.Forms.TextBox()
        Me.LabelTimeSerie = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelHDFDT = New System.Windows.Forms.Label()
        Me.LabelHDFFirst = New System.Windows.Forms.Label()
        Me.txtHDFDT = New System.Windows.Forms.TextBox()
        Me.txtHDFFirst = New System.Windows.Forms.TextBox()
        Me.GroupTimeSerie.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonOK
        '
        Me.ButtonOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonOK.Location = New System.Drawing.Point(72, 216)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.TabIndex = 0
        Me.ButtonOK.Text = "OK"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(152, 216)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.TabIndex = 1
        Me.ButtonCancel.Text = "Cancel"
        '
        'GroupTimeSerie
        '
        Me.GroupTimeSerie.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtDTOutputTime, Me.LabelTimeSerie})
        Me.GroupTimeSerie.Location = New System.Drawing.Point(16, 16)
        Me.GroupTimeSerie.Name = "GroupTimeSerie"
        Me.GroupTimeSerie.Size = New System.Drawing.Size(264, 80)
        Me.GroupTimeSerie.TabIndex = 21
        Me.GroupTimeSerie.TabStop = False
        Me.GroupTimeSerie.Text = "Time Series"
        '
        'txtDTOutputTime
        '
        Me.txtDTOutputTime.Location = New System.Drawing.Point(136, 24)
        Me.txtDTOutputTime.Name = "txtDTOutputTime"
        Me.txtDTOutputTime.TabIndex = 17
        Me.txtDTOutputTime.Text = ""
        '
        'LabelTimeSerie
        '
        Me.LabelTimeSerie.Location = New System.Drawing.Point(16, 24)
        Me.LabelTimeSerie.Name = "LabelTimeSerie"
        Me.LabelTimeSerie.Size = New System.Drawing.Size(112, 16)
        Me.LabelTimeSerie.TabIndex = 16
        Me.LabelTimeSerie.Text = "Time series time step"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelHDFDT, Me.LabelHDFFirst, Me.txtHDFDT, Me.txtHDFFirst})
        Me.GroupBox1.Location = New System.Drawing.Point(16, 104)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(264, 104)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "HDF Format"
        '
        'LabelHDFDT
        '
        Me.LabelHDFDT.Location = New System.Drawing.Point(16, 61)
        Me.LabelHDFDT.Name = "LabelHDFDT"
        Me.LabelHDFDT.Size = New System.Drawing.Size(112, 23)
        Me.LabelHDFDT.TabIndex = 25
        Me.LabelHDFDT.Text = "Output time step"
        '
        'LabelHDFFirst
        '
        Me.LabelHDFFirst.Location = New System.Drawing.Point(16, 29)
        Me.LabelHDFFirst.Name = "LabelHDFFirst"
        Me.LabelHDFFirst.Size = New System.Drawing.Size(112, 23)
        Me.LabelHDFFirst.TabIndex = 24
        Me.LabelHDFFirst.Text = "Instant for first output"
        '
        'txtHDFDT
        '
        Me.txtHDFDT.Location = New System.Drawing.Point(136, 64)
        Me.txtHDFDT.Name = "txtHDFDT"
        Me.txtHDFDT.TabIndex = 23
        Me.txtHDFDT.Text = ""
        '
        'txtHDFFirst
        '
        Me.txtHDFFirst.Location = New System.Drawing.Point(136, 32)
        Me.txtHDFFirst.Name = "txtHDFFirst"
        Me.txtHDFFirst.TabIndex = 22
        Me.txtHDFFirst.Text = ""
        '
        'OutputOptions
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(290, 248)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1, Me.GroupTimeSerie, Me.ButtonCancel, Me.ButtonOK})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "OutputOptions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Output options"
        Me.GroupTimeSerie.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents LabelHDFDT As System.Windows.Forms.Label
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelTimeSerie As System.Windows.Forms.Label
    Friend WithEvents txtDTOutputTime As System.Windows.Forms.TextBox
    Friend WithEvents txtHDFFirst As System.Windows.Forms.TextBox
    Friend WithEvents txtHDFDT As System.Windows.Forms.TextBox
    Friend WithEvents GroupTimeSerie As System.Windows.Forms.GroupBox

End Class
