' Form for editing one simulation's settings: the bathymetry and tidal file paths, the simulation
' type, and three output-settings dialogs it keeps. Browse buttons fill a path box from a file
' dialog that opens in the project directory. Each box's TextChanged handler enables its Edit
' button only while the path names an existing file, and Edit hides the form until the external
' editor closes. The type lives in a public field that the radio buttons set and that Load copies
' back into the radios, so assign it before the form is shown.
Partial Public Class Simulation
    Public Enum SimulationTypes
        MohidWater = 0
        MohidLand = 1
    End Enum

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Load treats any value other than MohidLand as MohidWater.
    ''' </summary>
    Public SimulationType As SimulationTypes = SimulationTypes.MohidWater

    Public Description As String = "Comments go here"
    Public SimID As Integer
    Public PrevID As Integer
    Public SimDir As String
    Public TNode As New myTreeNode(myTreeNode.TypeSimulation, 0, 0, "Simulation")

    Public Runs As New Collection()

    ''' <summary>
    ''' These dialogs are created once and reused by ShowDialog, so their settings carry over
    ''' between openings.
    ''' </summary>
    Public DlgImagesToCreate As New ImagesToCreate()
    Public DlgTidalChartsToCreate As New TidalChartsToCreate()
    Public DlgTimeSeriesToCreate As New TimeSeriesToCreate()

    ''' <summary>
    ''' Defaults to this computer's name.
    ''' </summary>
    Public MPIComp As String = System.Environment.MachineName

    Private Sub ButtonEditBathymetry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEditBathymetry.Click
        ' Shell waits for the editor to exit because Wait is True. The path is quoted so that
        ' paths containing spaces reach the editor as one argument.
        Me.Hide()
        Shell(lOptions.TextEditor & " """ & txtBathymetry.Text & """", AppWinStyle.NormalFocus, True)
        Me.Show()
    End Sub

    Private Sub txtBathymetry_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBathymetry.TextChanged
        ' File.Exists returns False for an empty or malformed path, so a blank box leaves Edit
        ' disabled.
        If System.IO.File.Exists(txtBathymetry.Text) Then
            ButtonEditBathymetry.Enabled = True
        Else
            ButtonEditBathymetry.Enabled = False
        End If
    End Sub

    Private Sub BrowseBathymetry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseBathymetry.Click
        OpenFileBathymetry.InitialDirectory = lProject.ProjectDir
        If OpenFileBathymetry.ShowDialog() = DialogResult.OK Then
            If OpenFileBathymetry.FileName <> "" Then
                txtBathymetry.Text = OpenFileBathymetry.FileName
            End If
        End If
    End Sub

    Private Sub BrowseTidal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseTidal.Click
        OpenFileTidal.InitialDirectory = lProject.ProjectDir
        If OpenFileTidal.ShowDialog() = DialogResult.OK Then
            If OpenFileTidal.FileName <> "" Then
                txtTidal.Text = OpenFileTidal.FileName
            End If
        End If
    End Sub

    Private Sub ButtonEditTidal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEditTidal.Click
        Me.Hide()
        Shell("notepad """ & txtTidal.Text & """", AppWinStyle.NormalFocus, True)
        Me.Show()
    End Sub

    Private Sub txtTidal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTidal.TextChanged
        If System.IO.File.Exists(txtTidal.Text) Then
            ButtonEditTidal.Enabled = True
        Else
            ButtonEditTidal.Enabled = False
        End If
    End Sub

    Private Sub btnTidalSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTidalSettings.Click
        DlgTidalChartsToCreate.ShowDialog()
    End Sub

    Private Sub btnImages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImages.Click
        DlgImagesToCreate.ShowDialog()
    End Sub

    Private Sub btnTimeSeriesSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTimeSeriesSettings.Click
        DlgTimeSeriesToCreate.ShowDialog()
    End Sub

    ''' <summary>
    ''' Only the newly checked radio acts, because the one being unchecked also raises
    ''' CheckedChanged.
    ''' </summary>
    Private Sub RadioWater_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioWater.CheckedChanged
        If RadioWater.Checked Then
            Me.SimulationType = SimulationTypes.MohidWater
            ' GroupBox1 is enabled only for water simulations; choosing land disables it.
            Me.GroupBox1.Enabled = True
        End If
    End Sub

    Private Sub RadioLand_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioLand.CheckedChanged
        If RadioLand.Checked Then
            Me.SimulationType = SimulationTypes.MohidLand
            Me.GroupBox1.Enabled = False
        End If
    End Sub

    Private Sub Simulation_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting Checked raises the CheckedChanged handlers, which set GroupBox1's state to match
        ' the loaded type.
        If Me.SimulationType = SimulationTypes.MohidLand Then
            Me.RadioLand.Checked = True
        ElseIf Me.SimulationType = SimulationTypes.MohidWater Then
            Me.RadioWater.Checked = True
        Else 'Not initialized
            Me.RadioWater.Checked = True
        End If
    End Sub
End Class
