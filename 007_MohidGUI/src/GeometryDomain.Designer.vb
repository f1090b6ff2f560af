<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GeometryDomain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(GeometryDomain))
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.txtDomainType = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtLayers = New System.Windows.Forms.TextBox
        Me.chkEquiDist = New System.Windows.Forms.CheckBox
        Me.txtLayerThick = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDomainDepth = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtTotalThickness = New System.Windows.Forms.TextBox
        Me.txtToleranceDepth = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.txtDisplaceLimit = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtGridMoveDump = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtMinEvolLayer = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtMinInitialLayer = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtID = New System.Windows.Forms.TextBox
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(192, 256)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.TabIndex = 12
        Me.ButtonCancel.Text = "Cancel"
        '
        'ButtonOK
        '
        Me.ButtonOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonOK.Location = New System.Drawing.Point(112, 256)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.TabIndex = 11
        Me.ButtonOK.Text = "OK"
        '
        'txtDomainType
        '
        Me.txtDomainType.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtDomainType.Enabled = False
        Me.txtDomainType.Location = New System.Drawing.Point(72, 8)
        Me.txtDomainType.Name = "txtDomainType"
        Me.txtDomainType.Size = New System.Drawing.Size(128, 20)
        Me.txtDomainType.TabIndex = 14
        Me.txtDomainType.Text = "TextBox1"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 23)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Type"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 23)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Number of Layers"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLayers
        '
        Me.txtLayers.Location = New System.Drawing.Point(152, 40)
        Me.txtLayers.Name = "txtLayers"
        Me.txtLayers.Size = New System.Drawing.Size(32, 20)
        Me.txtLayers.TabIndex = 16
        Me.txtLayers.Text = "1"
        Me.txtLayers.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkEquiDist
        '
        Me.chkEquiDist.Location = New System.Drawing.Point(200, 40)
        Me.chkEquiDist.Name = "chkEquiDist"
        Me.chkEquiDist.Size = New System.Drawing.Size(80, 24)
        Me.chkEquiDist.TabIndex = 17
        Me.chkEquiDist.Text = "Equidistant"
        '
        'txtLayerThick
        '
        Me.txtLayerThick.Location = New System.Drawing.Point(112, 72)
        Me.txtLayerThick.Name = "txtLayerThick"
        Me.txtLayerThick.Size = New System.Drawing.Size(256, 20)
        Me.txtLayerThick.TabIndex = 19
        Me.txtLayerThick.Text = ""
        Me.txtLayerThick.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 23)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Layers Thickness"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 23)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Upper Depth [m]"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDomainDepth
        '
        Me.txtDomainDepth.Location = New System.Drawing.Point(144, 104)
        Me.txtDomainDepth.Name = "txtDomainDepth"
        Me.txtDomainDepth.Size = New System.Drawing.Size(40, 20)
        Me.txtDomainDepth.TabIndex = 21
        Me.txtDomainDepth.Text = "-99.0"
        Me.txtDomainDepth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(200, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 23)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "Total Thickness"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTotalThickness
        '
        Me.txtTotalThickness.Location = New System.Drawing.Point(328, 104)
        Me.txtTotalThickness.Name = "txtTotalThickness"
        Me.txtTotalThickness.Size = New System.Drawing.Size(40, 20)
        Me.txtTotalThickness.TabIndex = 23
        Me.txtTotalThickness.Text = ""
        Me.txtTotalThickness.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtToleranceDepth
        '
        Me.txtToleranceDepth.Location = New System.Drawing.Point(144, 136)
        Me.txtToleranceDepth.Name = "txtToleranceDepth"
        Me.txtToleranceDepth.Size = New System.Drawing.Size(40, 20)
        Me.txtToleranceDepth.TabIndex = 25
        Me.txtToleranceDepth.Text = "0.05"
        Me.txtToleranceDepth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 136)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 23)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "Tolerance Depth [m]"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label10, Me.ComboBox1, Me.txtDisplaceLimit, Me.Label9, Me.txtGridMoveDump, Me.Label8, Me.txtMinEvolLayer, Me.Label7})
        Me.GroupBox1.Location = New System.Drawing.Point(8, 168)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(368, 80)
        Me.GroupBox1.TabIndex = 26
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Lagrangian Domain"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(192, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 23)
        Me.Label10.TabIndex = 40
        Me.Label10.Text = "Initialize as"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox1
        '
        Me.ComboBox1.Items.AddRange(New Object() {"SIGMA", "CARTESIAN"})
        Me.ComboBox1.Location = New System.Drawing.Point(280, 16)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox1.TabIndex = 39
        Me.ComboBox1.Text = "SIGMA"
        '
        'txtDisplaceLimit
        '
        Me.txtDisplaceLimit.Location = New System.Drawing.Point(136, 16)
        Me.txtDisplaceLimit.Name = "txtDisplaceLimit"
        Me.txtDisplaceLimit.Size = New System.Drawing.Size(40, 20)
        Me.txtDisplaceLimit.TabIndex = 38
        Me.txtDisplaceLimit.Text = "1000"
        Me.txtDisplaceLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(112, 23)
        Me.Label9.TabIndex = 37
        Me.Label9.Text = "Displace Limit [m]"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtGridMoveDump
        '
        Me.txtGridMoveDump.Location = New System.Drawing.Point(320, 48)
        Me.txtGridMoveDump.Name = "txtGridMoveDump"
        Me.txtGridMoveDump.Size = New System.Drawing.Size(40, 20)
        Me.txtGridMoveDump.TabIndex = 36
        Me.txtGridMoveDump.Text = "0.0"
        Me.txtGridMoveDump.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(192, 48)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(112, 23)
        Me.Label8.TabIndex = 35
        Me.Label8.Text = "Grid Movem. Dump"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMinEvolLayer
        '
        Me.txtMinEvolLayer.Location = New System.Drawing.Point(136, 48)
        Me.txtMinEvolLayer.Name = "txtMinEvolLayer"
        Me.txtMinEvolLayer.Size = New System.Drawing.Size(40, 20)
        Me.txtMinEvolLayer.TabIndex = 34
        Me.txtMinEvolLayer.Text = "0.0"
        Me.txtMinEvolLayer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 23)
        Me.Label7.TabIndex = 33
        Me.Label7.Text = "Min. Evol. Layer. Thick"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMinInitialLayer
        '
        Me.txtMinInitialLayer.Location = New System.Drawing.Point(328, 136)
        Me.txtMinInitialLayer.Name = "txtMinInitialLayer"
        Me.txtMinInitialLayer.Size = New System.Drawing.Size(40, 20)
        Me.txtMinInitialLayer.TabIndex = 30
        Me.txtMinInitialLayer.Text = "0.05"
        Me.txtMinInitialLayer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(200, 136)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(112, 23)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "Min. Initial Layer Thickness"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(264, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 23)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "ID"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtID
        '
        Me.txtID.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtID.Enabled = False
        Me.txtID.Location = New System.Drawing.Point(312, 8)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(56, 20)
        Me.txtID.TabIndex = 28
        Me.txtID.Text = ""
        Me.txtID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GeometryDomain
        '
        Me.AcceptButton = Me.ButtonOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(384, 285)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtMinInitialLayer, Me.Label12, Me.txtID, Me.Label11, Me.GroupBox1, Me.txtToleranceDepth, Me.Label6, Me.txtTotalThickness, Me.Label5, Me.txtDomainDepth, Me.Label4, Me.txtLayerThick, Me.Label3, Me.chkEquiDist, Me.txtLayers, Me.Label2, Me.txtDomainType, Me.Label1, Me.ButtonCancel, Me.ButtonOK})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "GeometryDomain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Vertical Domain"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents chkEquiDist As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents txtDomainType As System.Windows.Forms.TextBox
    Friend WithEvents txtLayers As System.Windows.Forms.TextBox
    Friend WithEvents txtLayerThick As System.Windows.Forms.TextBox
    Friend WithEvents txtToleranceDepth As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTotalThickness As System.Windows.Forms.TextBox
    Friend WithEvents txtDomainDepth As System.Windows.Forms.TextBox
    Friend WithEvents txtMinEvolLayer As System.Windows.Forms.TextBox
    Friend WithEvents txtGridMoveDump As System.Windows.Forms.TextBox
    Friend WithEvents txtMinInitialLayer As System.Windows.Forms.TextBox
    Friend WithEvents txtDisplaceLimit As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
End Class
