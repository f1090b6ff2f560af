' Drives a Windows Forms dialog for editing a surface property. As radio buttons and check boxes
' change, it makes text fields read-only or editable and turns groups on or off. The space-mode
' handlers (constant, box, file), the 1D handler and the file-format handlers (ASCII or EU) each
' work out which value and column boxes can be edited from the checked state of the other
' controls. Three browse buttons share one open-file dialog to fill their file-name boxes. On
' load, the name text decides whether the solar and wind groups stay enabled, and an empty units
' box is given the first list item.
Partial Public Class SurfaceProperty

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Bound to CheckedChanged, so it runs both when the constant option is checked and when it is
    ''' unchecked, and disables the file group in both cases.
    ''' </summary>
    Private Sub RadioSpaceConstant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioSpaceConstant.CheckedChanged
        GroupBoxFile.Enabled = False
    End Sub

    ''' <summary>
    ''' Also bound to CheckedChanged in both directions. In 1D mode only the first box value can be
    ''' edited; in any other dimension both can be edited.
    ''' </summary>
    Private Sub RadioSpaceBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioSpaceBox.CheckedChanged
        Dim Aux As Boolean = True
        GroupBoxFile.Enabled = True
        If RadioDim1D.Checked = Aux Then
            txtBoxesValue1.ReadOnly = False
            txtBoxesValue2.ReadOnly = True
        Else
            txtBoxesValue1.ReadOnly = False
            txtBoxesValue2.ReadOnly = False
        End If

    End Sub
    ''' <summary>
    ''' Handles Click, not CheckedChanged, so it runs only when the user clicks this option. Both
    ''' box value fields become read-only here.
    ''' </summary>
    Private Sub RadioSpaceFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioSpaceFile.Click
        GroupBoxFile.Enabled = True
        txtBoxesValue1.ReadOnly = True
        txtBoxesValue2.ReadOnly = True
    End Sub
    ''' <summary>
    ''' Applies the 1D rule only to the areas that are active: box values when space box is checked,
    ''' data columns when ASCII is checked, and the second default in every case. For example,
    ''' choosing 1D with ASCII leaves column 1 editable and makes column 2 and default 2 read-only.
    ''' </summary>
    Private Sub RadioDim1D_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioDim1D.CheckedChanged
        Dim Aux As Boolean = True
        If RadioSpaceBox.Checked = Aux Then
            If RadioDim1D.Checked = Aux Then
                txtBoxesValue1.ReadOnly = False
                txtBoxesValue2.ReadOnly = True
            Else
                txtBoxesValue1.ReadOnly = False
                txtBoxesValue2.ReadOnly = False
            End If
        End If
        '----
        If RadioFileASCII.Checked = Aux Then
            If RadioDim1D.Checked = Aux Then
                txtDataColumn1.ReadOnly = False
                txtDataColumn2.ReadOnly = True
            Else
                txtDataColumn1.ReadOnly = False
                txtDataColumn2.ReadOnly = False

            End If
        End If
        '---
        If RadioDim1D.Checked = Aux Then
            txtDefault2.ReadOnly = True
        Else
            txtDefault2.ReadOnly = False
        End If
    End Sub

    ''' <summary>
    ''' A blank FileName after OK leaves the text box as it was, just as Cancel does.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim ResultOpenFileDialog As DialogResult
        ResultOpenFileDialog = OpenFileDialog1.ShowDialog

        If ResultOpenFileDialog = DialogResult.OK Then
            If OpenFileDialog1.FileName = "" Then
                Exit Sub
            End If
            txtFileName.Text = OpenFileDialog1.FileName
        End If
    End Sub

    ''' <summary>
    ''' A time-constant choice disables the whole time tab, and any other choice enables it.
    ''' </summary>
    Private Sub RadioTimeConstant_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioTimeConstant.CheckedChanged
        Dim Aux As Boolean = True
        If RadioTimeConstant.Checked = Aux Then
            TabPageTime.Enabled = False
        Else
            TabPageTime.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' File-format options can be changed only while the source is a file.
    ''' </summary>
    Private Sub RadioSourceFile_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioSourceFile.CheckedChanged
        Dim Aux As Boolean = True
        If RadioSourceFile.Checked = Aux Then
            GroupFileFormat.Enabled = True
        Else
            GroupFileFormat.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' EU format makes both data columns read-only. Leaving EU restores the 1D rule: in 1D only
    ''' column 1 can be edited, otherwise both can.
    ''' </summary>
    Private Sub RadioFileEU_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioFileEU.CheckedChanged
        Dim Aux As Boolean = True
        If RadioFileEU.Checked = Aux Then
            txtDataColumn1.ReadOnly = True
            txtDataColumn2.ReadOnly = True
        Else
            If RadioDim1D.Checked = Aux Then
                txtDataColumn1.ReadOnly = False
                txtDataColumn2.ReadOnly = True
            Else
                txtDataColumn1.ReadOnly = False
                txtDataColumn2.ReadOnly = False
            End If
        End If

    End Sub


    Private Sub chkUseCDWind_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUseCDWind.CheckedChanged
        If chkUseCDWind.Checked = True Then
            txtCDWind.ReadOnly = False
        Else
            txtCDWind.ReadOnly = True
        End If
    End Sub

    ''' <summary>
    ''' The names are compared exactly and with case. This class never turns the solar or wind
    ''' groups back on after load.
    ''' </summary>
    Private Sub SurfaceProperty_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If txtName.Text <> "solar radiation" Then
            GroupSolar.Enabled = False
        End If

        If txtName.Text <> "wind velocity" Then
            GroupWind.Enabled = False
        End If

        ' Needs at least one item in the units list; with an empty list, Items(0) throws.
        If ComboBoxUnits.Text = "" Then
            ComboBoxUnits.Text = ComboBoxUnits.Items(0)
        End If
    End Sub

    ''' <summary>
    ''' The statistics file box and its browse button, Button3, are switched on and off together.
    ''' </summary>
    Private Sub chkStatistic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkStatistic.CheckedChanged
        Dim Aux As Boolean = True
        If chkStatistic.Checked = Aux Then
            txtStatisticsFile.ReadOnly = False
            Button3.Enabled = True
        Else
            txtStatisticsFile.ReadOnly = True
            Button3.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The first-instant and time-step fields can be edited only while HDF output is checked.
    ''' </summary>
    Private Sub chkHDF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHDF.CheckedChanged
        Dim Aux As Boolean = True
        If chkHDF.Checked = Aux Then
            txtFirstInstant.ReadOnly = False
            txtDTInstant.ReadOnly = False
        Else
            txtFirstInstant.ReadOnly = True
            txtDTInstant.ReadOnly = True
        End If
    End Sub

    Private Sub chkUseRandom_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUseRandom.CheckedChanged
        Dim Aux As Boolean = True
        If chkUseRandom.Checked = Aux Then
            txtRandomComponent.ReadOnly = False
        Else
            txtRandomComponent.ReadOnly = True
        End If
    End Sub

    ''' <summary>
    ''' Uses the same OpenFileDialog1 as Button1 and Button2, so it opens with whatever file name
    ''' was chosen last.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim ResultOpenFileDialog As DialogResult
        ResultOpenFileDialog = OpenFileDialog1.ShowDialog

        If ResultOpenFileDialog = DialogResult.OK Then
            If OpenFileDialog1.FileName = "" Then
                Exit Sub
            End If
            txtStatisticsFile.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim ResultOpenFileDialog As DialogResult
        ResultOpenFileDialog = OpenFileDialog1.ShowDialog

        If ResultOpenFileDialog = DialogResult.OK Then
            If OpenFileDialog1.FileName = "" Then
                Exit Sub
            End If
            txtSourceFile.Text = OpenFileDialog1.FileName
        End If
    End Sub

    ''' <summary>
    ''' The ramp period field and its units combo are switched on and off together.
    ''' </summary>
    Private Sub chkUseRamp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUseRamp.CheckedChanged
        Dim Aux As Boolean = True
        If chkUseRamp.Checked = Aux Then
            txtRampPeridos.ReadOnly = False
            ComboBoxRampUnits.Enabled = True
        Else
            txtRampPeridos.ReadOnly = True
            ComboBoxRampUnits.Enabled = False
        End If
    End Sub

End Class
