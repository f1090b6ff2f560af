<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Geometry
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Geometry))
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ButtonAdd = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnMoveDown = New System.Windows.Forms.Button()
        Me.btnMoveUp = New System.Windows.Forms.Button()
        Me.ButtonClearAll = New System.Windows.Forms.Button()
        Me.ButtonClear = New System.Windows.Forms.Button()
        Me.ListDomains = New System.Windows.Forms.ListBox()
        Me.ButtonEdit = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtCoefXV = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtCoefXU = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtCoefV = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtCoefU = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.chkImpermeability = New System.Windows.Forms.CheckBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtMinimumDepth = New System.Windows.Forms.TextBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(184, 336)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.TabIndex = 11
        Me.ButtonCancel.Text = "Cancel"
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(104, 336)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.TabIndex = 10
        Me.ButtonOK.Text = "OK"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage1, Me.TabPage2})
        Me.TabControl1.Location = New System.Drawing.Point(8, 88)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(344, 240)
        Me.TabControl1.TabIndex = 15
        '
        'TabPage1
        '
        Me.TabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox2, Me.GroupBox1})
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(336, 214)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Domains"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.ButtonAdd, Me.ComboBox1})
        Me.GroupBox2.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(320, 56)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Avaliable Vertical Domains"
        '
        'ButtonAdd
        '
        Me.ButtonAdd.Location = New System.Drawing.Point(232, 24)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.TabIndex = 10
        Me.ButtonAdd.Text = "Add..."
        '
        'ComboBox1
        '
        Me.ComboBox1.Items.AddRange(New Object() {"CARTESIAN", "FIXSEDIMENT", "FIXSPACING", "HARMONIC", "LAGRANGIAN", "SIGMA"})
        Me.ComboBox1.Location = New System.Drawing.Point(16, 24)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(184, 21)
        Me.ComboBox1.Sorted = True
        Me.ComboBox1.TabIndex = 3
        Me.ComboBox1.Text = "SIGMA"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnMoveDown, Me.btnMoveUp, Me.ButtonClearAll, Me.ButtonClear, Me.ListDomains, Me.ButtonEdit})
        Me.GroupBox1.Location = New System.Drawing.Point(8, 72)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(320, 136)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Vertical Domains"
        '
        'btnMoveDown
        '
        Me.btnMoveDown.Location = New System.Drawing.Point(128, 104)
        Me.btnMoveDown.Name = "btnMoveDown"
        Me.btnMoveDown.TabIndex = 14
        Me.btnMoveDown.Text = "Move Down"
        '
        'btnMoveUp
        '
        Me.btnMoveUp.Location = New System.Drawing.Point(16, 104)
        Me.btnMoveUp.Name = "btnMoveUp"
        Me.btnMoveUp.TabIndex = 13
        Me.btnMoveUp.Text = "Move Up"
        '
        'ButtonClearAll
        '
        Me.ButtonClearAll.Location = New System.Drawing.Point(232, 88)
        Me.ButtonClearAll.Name = "ButtonClearAll"
        Me.ButtonClearAll.TabIndex = 12
        Me.ButtonClearAll.Text = "Clear All..."
        '
        'ButtonClear
        '
        Me.ButtonClear.Location = New System.Drawing.Point(232, 56)
        Me.ButtonClear.Name = "ButtonClear"
        Me.ButtonClear.TabIndex = 11
        Me.ButtonClear.Text = "Clear..."
        '
        'ListDomains
        '
        Me.ListDomains.Location = New System.Drawing.Point(16, 24)
        Me.ListDomains.Name = "ListDomains"
        Me.ListDomains.Size = New System.Drawing.Size(184, 69)
        Me.ListDomains.TabIndex = 10
        '
        'ButtonEdit
        '
        Me.ButtonEdit.Location = New System.Drawing.Point(231, 24)
        Me.ButtonEdit.Name = "ButtonEdit"
        Me.ButtonEdit.TabIndex = 9
        Me.ButtonEdit.Text = "Edit..."
        '
        'TabPage2
        '
        Me.TabPage2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label6, Me.txtCoefXV, Me.Label5, Me.txtCoefXU, Me.Label4, Me.txtCoefV, Me.Label3, Me.txtCoefU})
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(336, 214)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Impermeability"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 112)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 23)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Coeficient X - V"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCoefXV
        '
        Me.txtCoefXV.Location = New System.Drawing.Point(120, 112)
        Me.txtCoefXV.Name = "txtCoefXV"
        Me.txtCoefXV.Size = New System.Drawing.Size(48, 20)
        Me.txtCoefXV.TabIndex = 8
        Me.txtCoefXV.Text = "0.0"
        Me.txtCoefXV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 23)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Coeficient X - U"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCoefXU
        '
        Me.txtCoefXU.Location = New System.Drawing.Point(120, 80)
        Me.txtCoefXU.Name = "txtCoefXU"
        Me.txtCoefXU.Size = New System.Drawing.Size(48, 20)
        Me.txtCoefXU.TabIndex = 6
        Me.txtCoefXU.Text = "0.0"
        Me.txtCoefXU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 23)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Coeficient V"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCoefV
        '
        Me.txtCoefV.Location = New System.Drawing.Point(120, 48)
        Me.txtCoefV.Name = "txtCoefV"
        Me.txtCoefV.Size = New System.Drawing.Size(48, 20)
        Me.txtCoefV.TabIndex = 4
        Me.txtCoefV.Text = "1.0"
        Me.txtCoefV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 23)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Coeficient U"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCoefU
        '
        Me.txtCoefU.Location = New System.Drawing.Point(120, 16)
        Me.txtCoefU.Name = "txtCoefU"
        Me.txtCoefU.Size = New System.Drawing.Size(48, 20)
        Me.txtCoefU.TabIndex = 2
        Me.txtCoefU.Text = "1.0"
        Me.txtCoefU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.chkImpermeability, Me.ComboBox2, Me.Label2, Me.Label1, Me.txtMinimumDepth})
        Me.GroupBox3.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(344, 72)
        Me.GroupBox3.TabIndex = 14
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "General Options"
        '
        'chkImpermeability
        '
        Me.chkImpermeability.Location = New System.Drawing.Point(8, 40)
        Me.chkImpermeability.Name = "chkImpermeability"
        Me.chkImpermeability.TabIndex = 5
        Me.chkImpermeability.Text = "Impermeability"
        '
        'ComboBox2
        '
        Me.ComboBox2.ItemHeight = 13
        Me.ComboBox2.Items.AddRange(New Object() {"1", "2"})
        Me.ComboBox2.Location = New System.Drawing.Point(88, 16)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox2.TabIndex = 4
        Me.ComboBox2.Text = "1"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 23)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Faces Option"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(160, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Minimum Depth [m]"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMinimumDepth
        '
        Me.txtMinimumDepth.Location = New System.Drawing.Point(272, 16)
        Me.txtMinimumDepth.Name = "txtMinimumDepth"
        Me.txtMinimumDepth.Size = New System.Drawing.Size(48, 20)
        Me.txtMinimumDepth.TabIndex = 0
        Me.txtMinimumDepth.Text = "0.1"
        Me.txtMinimumDepth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Geometry
        '
        Me.AcceptButton = Me.ButtonOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(362, 367)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabControl1, Me.GroupBox3, Me.ButtonCancel, Me.ButtonOK})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Geometry"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Geometry"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnMoveDown As System.Windows.Forms.Button
    Friend WithEvents btnMoveUp As System.Windows.Forms.Button
    Friend WithEvents ButtonClearAll As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ButtonClear As System.Windows.Forms.Button
    Friend WithEvents ListDomains As System.Windows.Forms.ListBox
    Friend WithEvents ButtonEdit As System.Windows.Forms.Button
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents txtMinimumDepth As System.Windows.Forms.TextBox
    Friend WithEvents chkImpermeability As System.Windows.Forms.CheckBox
    Friend WithEvents txtCoefU As System.Windows.Forms.TextBox
    Friend WithEvents txtCoefV As System.Windows.Forms.TextBox
    Friend WithEvents txtCoefXV As System.Windows.Forms.TextBox
    Friend WithEvents txtCoefXU As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button

End Class
