<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Consolidation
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

    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents ButtonInitializePorosity As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonOutputOptions As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkTimeSerie As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkHDF As System.Windows.Forms.CheckBox
    Friend WithEvents SelectFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TabPageGlobal As System.Windows.Forms.TabPage
    Friend WithEvents txtStationary As System.Windows.Forms.TextBox
    Friend WithEvents txtDT As System.Windows.Forms.TextBox
    Friend WithEvents txtTortuosity As System.Windows.Forms.TextBox
    Friend WithEvents txtDecay As System.Windows.Forms.TextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.SelectFile = New System.Windows.Forms.OpenFileDialog
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider
        Me.TabPageGlobal = New System.Windows.Forms.TabPage
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtDT = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtTortuosity = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDecay = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtStationary = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.chkHDF = New System.Windows.Forms.CheckBox
        Me.chkTimeSerie = New System.Windows.Forms.CheckBox
        Me.ButtonOutputOptions = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.ButtonInitializePorosity = New System.Windows.Forms.Button
        Me.TabPageGlobal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonOK
        '
        Me.ButtonOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonOK.Location = New System.Drawing.Point(112, 400)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.TabIndex = 0
        Me.ButtonOK.Text = "OK"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(192, 400)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.TabIndex = 1
        Me.ButtonCancel.Text = "Cancel"
        '
        'ErrorProvider
        '
        Me.ErrorProvider.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.AlwaysBlink
        Me.ErrorProvider.DataMember = Nothing
        '
        'TabPageGlobal
        '
        Me.TabPageGlobal.Controls.AddRange(New System.Windows.Forms.Control() {Me.ButtonInitializePorosity, Me.GroupBox4, Me.Label3, Me.txtDT, Me.GroupBox1})
        Me.TabPageGlobal.Location = New System.Drawing.Point(4, 22)
        Me.TabPageGlobal.Name = "TabPageGlobal"
        Me.TabPageGlobal.Size = New System.Drawing.Size(368, 358)
        Me.TabPageGlobal.TabIndex = 0
        Me.TabPageGlobal.Text = "Global Parameters"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 16)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Time step"
        '
        'txtDT
        '
        Me.txtDT.Location = New System.Drawing.Point(240, 8)
        Me.txtDT.Name = "txtDT"
        Me.txtDT.TabIndex = 5
        Me.txtDT.Text = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtTortuosity, Me.Label4, Me.txtDecay, Me.Label2, Me.txtStationary, Me.Label1})
        Me.GroupBox1.Location = New System.Drawing.Point(16, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(344, 96)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Global parameters"
        '
        'txtTortuosity
        '
        Me.txtTortuosity.Location = New System.Drawing.Point(224, 64)
        Me.txtTortuosity.Name = "txtTortuosity"
        Me.txtTortuosity.TabIndex = 5
        Me.txtTortuosity.Text = "1"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(152, 16)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Tortuosity"
        '
        'txtDecay
        '
        Me.txtDecay.Location = New System.Drawing.Point(224, 40)
        Me.txtDecay.Name = "txtDecay"
        Me.txtDecay.TabIndex = 3
        Me.txtDecay.Text = "2160000"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(152, 23)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Consolidation decay term"
        '
        'txtStationary
        '
        Me.txtStationary.Location = New System.Drawing.Point(224, 16)
        Me.txtStationary.Name = "txtStationary"
        Me.txtStationary.TabIndex = 1
        Me.txtStationary.Text = "0.02"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Stationary porosity"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPageGlobal})
        Me.TabControl1.ItemSize = New System.Drawing.Size(98, 18)
        Me.TabControl1.Location = New System.Drawing.Point(16, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(376, 384)
        Me.TabControl1.TabIndex = 6
        '
        'chkHDF
        '
        Me.chkHDF.Location = New System.Drawing.Point(16, 64)
        Me.chkHDF.Name = "chkHDF"
        Me.chkHDF.Size = New System.Drawing.Size(160, 35)
        Me.chkHDF.TabIndex = 22
        Me.chkHDF.Text = "Outputs in HDF format"
        '
        'chkTimeSerie
        '
        Me.chkTimeSerie.Location = New System.Drawing.Point(16, 24)
        Me.chkTimeSerie.Name = "chkTimeSerie"
        Me.chkTimeSerie.Size = New System.Drawing.Size(160, 32)
        Me.chkTimeSerie.TabIndex = 15
        Me.chkTimeSerie.Text = "Output time series"
        '
        'ButtonOutputOptions
        '
        Me.ButtonOutputOptions.Location = New System.Drawing.Point(224, 56)
        Me.ButtonOutputOptions.Name = "ButtonOutputOptions"
        Me.ButtonOutputOptions.Size = New System.Drawing.Size(104, 24)
        Me.ButtonOutputOptions.TabIndex = 9
        Me.ButtonOutputOptions.Text = "Edit..."
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.AddRange(New System.Windows.Forms.Control() {Me.chkHDF, Me.chkTimeSerie, Me.ButtonOutputOptions})
        Me.GroupBox4.Location = New System.Drawing.Point(16, 232)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(344, 120)
        Me.GroupBox4.TabIndex = 9
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Output options"
        '
        'ButtonInitializePorosity
        '
        Me.ButtonInitializePorosity.Location = New System.Drawing.Point(136, 168)
        Me.ButtonInitializePorosity.Name = "ButtonInitializePorosity"
        Me.ButtonInitializePorosity.Size = New System.Drawing.Size(96, 23)
        Me.ButtonInitializePorosity.TabIndex = 10
        Me.ButtonInitializePorosity.Text = "InitializePorosity"
        '
        'Consolidation
        '
        Me.AcceptButton = Me.ButtonOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(402, 432)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabControl1, Me.ButtonCancel, Me.ButtonOK})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Consolidation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Consolidation"
        Me.TabPageGlobal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
