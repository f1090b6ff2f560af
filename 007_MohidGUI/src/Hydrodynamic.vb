' Edits the hydrodynamic keyword data file behind a form. On load, ReadDataFile looks up each
' keyword and fills the matching check box, text box or combo box. On OK, WriteDataFile deletes
' the file and writes every control back as keyword lines in the same order. Several keys are read
' and written only when an earlier control enables them, so the controlling keys must be set
' first. Output time settings live on a separate OutputOptions form that both methods reach into
' directly, while the CheckedChanged and browse handlers keep dependent inputs enabled in step
' with the options that gate them.
Imports Mohid_Base
Imports System.IO

Partial Public Class Hydrodynamic
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Path of the data file, set only by the one-argument constructor. With the parameterless
    ''' constructor it stays Nothing, File.Exists then returns False, and ReadDataFile leaves the
    ''' designer defaults.
    ''' </summary>
    Private DataFile As String

    Private Const NoRadiation_ As Integer = 0
    Private Const FlatherWindWave_ As Integer = 1
    Private Const FlatherLocalSolution_ As Integer = 2
    Private Const BlumbergKantha_ As Integer = 3
    Private Const NoLocalSolution_ As Integer = 1
    Private Const Submodel_ As Integer = 2
    Private Const AssimilationField_ As Integer = 3
    Private Const Gauge_ As Integer = 4
    Private Const AssimilaPlusSubModel_ As Integer = 5

    ''' <summary>
    ''' One instance is kept for the form's lifetime, so values typed into it survive between
    ''' ShowDialog calls and are still there when WriteDataFile reads them. A form shown with
    ''' ShowDialog is hidden, not disposed, when closed. ReadDataFile fills its text boxes before
    ''' the user ever opens it.
    ''' </summary>
    Private OutputOptions As New OutputOptions()

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' DF is only stored here; nothing is read until the Load event.
    ''' </summary>
    Public Sub New(ByVal DF As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        DataFile = DF

    End Sub

    ''' <summary>
    ''' Any exception while reading shows one message and still lets the form open. Controls keep
    ''' whatever values were set before the failing key, and the rest stay at designer defaults.
    ''' </summary>
    Private Sub Hydrodynamic_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ReadDataFile()
        Catch ex As Exception
            MsgBox("Error Reading " + DataFile, MsgBoxStyle.Critical, "Error")
        End Try

    End Sub

    ''' <summary>
    ''' Fills the controls from the data file, one keyword per call, with the control property given
    ''' as the target. Keys that depend on another option are looked up only after that option's
    ''' control has been set, for example WAVE_DIRECTION after RADIATION, and INERTIAL_PERIODS after
    ''' BAROCLINIC and RAMP. Reordering the calls would make those tests use stale control values.
    ''' Setting a Checked value here raises the CheckedChanged handlers below when the value
    ''' actually changes, which updates the enabled state of dependent inputs.
    ''' </summary>
    Private Sub ReadDataFile()

        Dim Cadena As String
        Dim Found As Integer

        ' A missing file is not treated as an error: the form opens with its designer defaults,
        ' and a later OK creates the file.
        If Not File.Exists(DataFile) Then
            Exit Sub
        End If

        Dim MyDataFile As New EnterData(DataFile)
        MyDataFile.GetDataLog("BAROCLINIC", chkBaroclinic.Checked, 0, 0)
        MyDataFile.GetDataLog("CONTINUOUS", chkContinous.Checked, 0, 0)
        MyDataFile.GetDataLog("TIDE", chkTide.Checked, 0, 0)
        MyDataFile.GetDataLog("ENTERING_WAVE", chkEnteringWave.Checked, 0, 0)
        MyDataFile.GetDataStr("RADIATION", ComboBarotropicRadiation.Text, 0, 0)
        ' With RADIATION "1", WAVE_DIRECTION and both minimum keys are read; with "2", only
        ' MIN_VELOCITY and MIN_COMPONENT are read; any other value skips all three, matching
        ' WriteDataFile.
        If ComboBarotropicRadiation.Text = "1" Then MyDataFile.GetDataStr("WAVE_DIRECTION", txtWaveDirection.Text, 0, 0)
        If ComboBarotropicRadiation.Text = "1" Or ComboBarotropicRadiation.Text = "2" Then
            MyDataFile.GetDataStr("MIN_VELOCITY", txtMinVelocity.Text, 0, 0)
            MyDataFile.GetDataStr("MIN_COMPONENT", txtMinComponent.Text, 0, 0)
        End If
        MyDataFile.GetDataLog("WATER_DISCHARGES", chkWaterDischarges.Checked, 0, 0)
        MyDataFile.GetDataLog("RESIDUAL", chkResidual.Checked, 0, 0)
        MyDataFile.GetDataLog("ENERGY", chkEnergy.Checked, 0, 0)
        MyDataFile.GetDataStr("UP_CENTER", txtUpStream_CenterDif.Text, 0, 0)
        MyDataFile.GetDataStr("IMPLICIT_VERTADVECTION", txtImplicitVertAdvection.Text, 0, 0)
        MyDataFile.GetDataStr("IMPLICIT_VERTDIFFUSION", txtImplicitVertDiffusion.Text, 0, 0)
        MyDataFile.GetDataStr("DISCRETIZATION", ComboDiscretization.Text, 0, 0)
        MyDataFile.GetDataStr("UPSTREAM", ComboUpstream.Text, 0, 0)
        MyDataFile.GetDataLog("TIME_SERIE", chkTimeSerie.Checked, 0, 0)
        MyDataFile.GetDataStr("EVOLUTION", ComboEvolution.Text, 0, 0)
        MyDataFile.GetDataLog("CORIOLIS", chkCoriolis.Checked, 0, 0)
        MyDataFile.GetDataLog("VOLUMEVARIATION", chkVolumeVariation.Checked, 0, 0)
        MyDataFile.GetDataLog("HORIZONTALADVECTION", chkHorizontalAdv.Checked, 0, 0)
        MyDataFile.GetDataLog("HORIZONTALDIFFUSION", chkHorizontalDiff.Checked, 0, 0)
        MyDataFile.GetDataLog("INITIAL_ELEVATION", chkInitialElevation.Checked, 0, 0)
        ' The value box is consulted only after INITIAL_ELEVATION has set its check box on the
        ' line above.
        If chkInitialElevation.Checked Then MyDataFile.GetDataStr("INITIAL_ELEVATION_VALUE", txtInitialElevationValue.Text, 0, 0)
        MyDataFile.GetDataStr("INITIAL_VEL_U", txtInitialVelU.Text, 0, 0)
        MyDataFile.GetDataStr("INITIAL_VEL_V", txtInitialVelV.Text, 0, 0)
        ' The baroclinic keys are nested: BOUNDARYBAROCLINIC and RAMP need BAROCLINIC,
        ' INERTIAL_PERIODS also needs RAMP, and RAMP_START also needs CONTINUOUS.
        If chkBaroclinic.Checked Then
            MyDataFile.GetDataLog("BOUNDARYBAROCLINIC", chkBoundaryBaroclinic.Checked, 0, 0)
            MyDataFile.GetDataLog("RAMP", chkBaroclinicRamp.Checked, 0, 0)
            If chkBaroclinicRamp.Checked Then
                MyDataFile.GetDataStr("INERTIAL_PERIODS", txtInertialPeriods.Text, 0, 0)
                If chkContinous.Checked Then MyDataFile.GetDataTime("RAMP_START", RampStart.Value, 0, 0)
            End If
        End If
        MyDataFile.GetDataLog("VERTICALADVECTION", chkVerticalAdvection.Checked, 0, 0)
        MyDataFile.GetDataLog("VERTICALDIFFUSION", chkVerticalDiffusion.Checked, 0, 0)
        MyDataFile.GetDataStr("VELTANGENTIALBOUNDARY", ComboVelTangentialBoundary.Text, 0, 0)
        MyDataFile.GetDataStr("VELNORMALBOUNDARY", ComboVelNormalBoundary.Text, 0, 0)
        MyDataFile.GetDataLog("NULL_BOUND_HORADV", chkNullBoundaryHorAdv.Checked, 0, 0)
        MyDataFile.GetDataLog("TIDEPOTENTIAL", chkTidePotencial.Checked, 0, 0)
        MyDataFile.GetDataLog("WIND", chkWind.Checked, 0, 0)
        If chkWind.Checked Then MyDataFile.GetDataStr("WIND_SMOOTH_PERIOD", txtWindSmoothPeriod.Text, 0, 0)
        MyDataFile.GetDataLog("ATM_PRESSURE", chkAtmPressure.Checked, 0, 0)
        MyDataFile.GetDataLog("SURFACEWATERFLUX", chkSurfaceWaterFlux.Checked, 0, 0)
        MyDataFile.GetDataStr("HMIN_CHEZY", txtHminChezy.Text, 0, 0)
        MyDataFile.GetDataStr("VMIN_CHEZY", txtVminChezy.Text, 0, 0)
        MyDataFile.GetDataLog("DATA_ASSIMILATION", chkRelaxation.Checked, 0, 0)
        MyDataFile.GetDataLog("IMPLICIT_HORADVECTION", chkImplicitHorAdv.Checked, 0, 0)
        MyDataFile.GetDataLog("RECORDING", chkRecording.Checked, 0, 0)
        MyDataFile.GetDataLog("MOMENTUM_DISCHARGE", chkMomentumDischarge.Checked, 0, 0)
        MyDataFile.GetDataStr("SLOWSTART", txtSlowStart.Text, 0, 0)
        MyDataFile.GetDataStr("HMIN_ADVECTION", txtHminAdvection.Text, 0, 0)
        MyDataFile.GetDataLog("LOCAL_DENSITY", chkLocalDensity.Checked, 0, 0)
        MyDataFile.GetDataLog("CYCLIC_BOUNDARY", chkCycleBoundary.Checked, 0, 0)
        If chkCycleBoundary.Checked Then MyDataFile.GetDataLog("CYCLE_BOUND_EXPLICIT", chkCycleBoundaryExplicit.Checked, 0, 0)
        MyDataFile.GetDataLog("CONSERVATIVE_HOR_DIF", chkConservativeHorDiff.Checked, 0, 0)
        MyDataFile.GetDataLog("BIHARMONIC", chkBiharmonic.Checked, 0, 0)
        MyDataFile.GetDataStr("BIHARMONIC_COEF", txtBiharmonicCoef.Text, 0, 0)
        MyDataFile.GetDataLog("SUBMODEL", chkSubmodel.Checked, 0, 0)
        MyDataFile.GetDataLog("MISSING_NULL", chkMissingNull.Checked, 0, 0)
        MyDataFile.GetDataLog("DEADZONE", chkDeadZone.Checked, 0, 0)
        If chkDeadZone.Checked Then MyDataFile.GetDataStr("DEADZONE_FILE", txtDeadZoneFile.Text, 0, 0)
        MyDataFile.GetDataStr("BAROCLINIC_RADIATION", ComboBaroclinicRadiation.Text, 0, 0)
        MyDataFile.GetDataStr("LOCAL_SOLUTION", ComboLocalSolution.Text, 0, 0)
        MyDataFile.GetDataLog("BOTTOMWATERFLUX", chkBottomWaterFlux.Checked, 0, 0)
        MyDataFile.GetDataLog("SLIPPING_CONDITION", chkSlipping.Checked, 0, 0)
        MyDataFile.GetDataLog("NONHYDROSTATIC", chkNonHydrostatic.Checked, 0, 0)
        MyDataFile.GetDataLog("STATISTICS", chkStatistics.Checked, 0, 0)
        If chkStatistics.Checked Then MyDataFile.GetDataStr("STATISTICS_FILE", txtStatisticFile.Text, 0, 0)
        ' BOXFLUXES is always looked up. A non-empty path then ticks chkBoxFluxes, because the
        ' file has no separate on/off key for box fluxes, and only then is BOX_TIME_SERIE read.
        MyDataFile.GetDataStr("BOXFLUXES", txtBoxFluxFile.Text, 0, 0)
        If txtBoxFluxFile.Text <> "" Then
            chkBoxFluxes.Checked = True
            MyDataFile.GetDataLog("BOX_TIME_SERIE", chkBoxTimeSeries.Checked, 0, 0)
        End If
        ' DT_OUTPUT_TIME goes to the OutputOptions form and is read only when TIME_SERIE is on.
        If chkTimeSerie.Checked Then MyDataFile.GetDataStr("DT_OUTPUT_TIME", OutputOptions.txtDTOutputTime.Text, 0, 0)
        ' Here the fourth argument is a variable, so the code can learn whether the key exists. A
        ' value of 1 is taken as found, and that is the only sign used to tick chkHDF.
        MyDataFile.GetDataStr("OUTPUT_TIME", Cadena, 0, Found)
        If Found = 1 Then
            chkHDF.Checked = True
            ' OUTPUT_TIME holds the first output time and the interval, separated by a space or a
            ' tab. For example, "0 3600" gives txtHDFFirst "0" and txtHDFDT "3600". The space added
            ' at the end makes a value with no separator, such as "0", give an empty txtHDFDT.
            Cadena = Cadena.Replace(ControlChars.Tab, " ") & " "
            OutputOptions.txtHDFFirst.Text = Cadena.Substring(0, Cadena.IndexOf(" "))
            OutputOptions.txtHDFDT.Text = Trim(Cadena.Substring(Cadena.IndexOf(" ")))
        End If
        ' TLAG_FILE belongs to RADIATION "3", the same value that enables the TLAG controls in
        ' ComboBarotropicRadiation_SelectedIndexChanged.
        If ComboBarotropicRadiation.Text = "3" Then MyDataFile.GetDataStr("TLAG_FILE", txtTLAGFile.Text, 0, 0)
        MyDataFile.GetDataLog("BRFORCE", chkBrforce.Checked, 0, 0)

    End Sub

    ''' <summary>
    ''' Rewrites the whole file from the current controls. Every keyword is written in the order
    ''' ReadDataFile reads it, and the same conditions gate the dependent keys, so a saved file
    ''' loads back into the same control state.
    ''' </summary>
    Private Sub WriteDataFile()

        ' Deleting first means that a key skipped below, such as WAVE_DIRECTION when RADIATION is
        ' not "1", disappears from the file instead of keeping an old value.
        If File.Exists(DataFile) Then File.Delete(DataFile)

        Dim DataFileWriter As New OutData(DataFile)
        DataFileWriter.WriteDataLine("BAROCLINIC", chkBaroclinic.Checked)
        DataFileWriter.WriteDataLine("CONTINUOUS", chkContinous.Checked)
        DataFileWriter.WriteDataLine("TIDE", chkTide.Checked)
        DataFileWriter.WriteDataLine("ENTERING_WAVE", chkEnteringWave.Checked)
        DataFileWriter.WriteDataLine("RADIATION", ComboBarotropicRadiation.Text)
        If ComboBarotropicRadiation.Text = "1" Then DataFileWriter.WriteDataLine("WAVE_DIRECTION", txtWaveDirection.Text)
        If ComboBarotropicRadiation.Text = "1" Or ComboBarotropicRadiation.Text = "2" Then
            DataFileWriter.WriteDataLine("MIN_VELOCITY", txtMinVelocity.Text)
            DataFileWriter.WriteDataLine("MIN_COMPONENT", txtMinComponent.Text)
        End If
        DataFileWriter.WriteDataLine("WATER_DISCHARGES", chkWaterDischarges.Checked)
        DataFileWriter.WriteDataLine("RESIDUAL", chkResidual.Checked)
        DataFileWriter.WriteDataLine("ENERGY", chkEnergy.Checked)
        DataFileWriter.WriteDataLine("UP_CENTER", txtUpStream_CenterDif.Text)
        DataFileWriter.WriteDataLine("IMPLICIT_VERTADVECTION", txtImplicitVertAdvection.Text)
        DataFileWriter.WriteDataLine("IMPLICIT_VERTDIFFUSION", txtImplicitVertDiffusion.Text)
        DataFileWriter.WriteDataLine("DISCRETIZATION", ComboDiscretization.Text)
        DataFileWriter.WriteDataLine("UPSTREAM", ComboUpstream.Text)
        DataFileWriter.WriteDataLine("TIME_SERIE", chkTimeSerie.Checked)
        DataFileWriter.WriteDataLine("EVOLUTION", ComboEvolution.Text)
        DataFileWriter.WriteDataLine("CORIOLIS", chkCoriolis.Checked)
        DataFileWriter.WriteDataLine("VOLUMEVARIATION", chkVolumeVariation.Checked)
        DataFileWriter.WriteDataLine("HORIZONTALADVECTION", chkHorizontalAdv.Checked)
        DataFileWriter.WriteDataLine("HORIZONTALDIFFUSION", chkHorizontalDiff.Checked)
        DataFileWriter.WriteDataLine("INITIAL_ELEVATION", chkInitialElevation.Checked)
        If chkInitialElevation.Checked Then DataFileWriter.WriteDataLine("INITIAL_ELEVATION_VALUE", txtInitialElevationValue.Text)
        DataFileWriter.WriteDataLine("INITIAL_VEL_U", txtInitialVelU.Text)
        DataFileWriter.WriteDataLine("INITIAL_VEL_V", txtInitialVelV.Text)
        If chkBaroclinic.Checked Then
            DataFileWriter.WriteDataLine("BOUNDARYBAROCLINIC", chkBoundaryBaroclinic.Checked)
            DataFileWriter.WriteDataLine("RAMP", chkBaroclinicRamp.Checked)
            If chkBaroclinicRamp.Checked Then
                DataFileWriter.WriteDataLine("INERTIAL_PERIODS", txtInertialPeriods.Text)
                ' RAMP_START is written under the same three conditions ReadDataFile uses, and it
                ' is read back there with GetDataTime.
                If chkContinous.Checked Then DataFileWriter.WriteDataLine("RAMP_START", RampStart.Value)
            End If
        End If
        DataFileWriter.WriteDataLine("VERTICALADVECTION", chkVerticalAdvection.Checked)
        DataFileWriter.WriteDataLine("VERTICALDIFFUSION", chkVerticalDiffusion.Checked)
        DataFileWriter.WriteDataLine("VELTANGENTIALBOUNDARY", ComboVelTangentialBoundary.Text)
        DataFileWriter.WriteDataLine("VELNORMALBOUNDARY", ComboVelNormalBoundary.Text)
        DataFileWriter.WriteDataLine("NULL_BOUND_HORADV", chkNullBoundaryHorAdv.Checked)
        DataFileWriter.WriteDataLine("TIDEPOTENTIAL", chkTidePotencial.Checked)
        DataFileWriter.WriteDataLine("WIND", chkWind.Checked)
        If chkWind.Checked Then DataFileWriter.WriteDataLine("WIND_SMOOTH_PERIOD", txtWindSmoothPeriod.Text)
        DataFileWriter.WriteDataLine("ATM_PRESSURE", chkAtmPressure.Checked)
        DataFileWriter.WriteDataLine("SURFACEWATERFLUX", chkSurfaceWaterFlux.Checked)
        DataFileWriter.WriteDataLine("HMIN_CHEZY", txtHminChezy.Text)
        DataFileWriter.WriteDataLine("VMIN_CHEZY", txtVminChezy.Text)
        DataFileWriter.WriteDataLine("DATA_ASSIMILATION", chkRelaxation.Checked)
        DataFileWriter.WriteDataLine("IMPLICIT_HORADVECTION", chkImplicitHorAdv.Checked)
        DataFileWriter.WriteDataLine("RECORDING", chkRecording.Checked)
        DataFileWriter.WriteDataLine("MOMENTUM_DISCHARGE", chkMomentumDischarge.Checked)
        DataFileWriter.WriteDataLine("SLOWSTART", txtSlowStart.Text)
        DataFileWriter.WriteDataLine("HMIN_ADVECTION", txtHminAdvection.Text)
        DataFileWriter.WriteDataLine("LOCAL_DENSITY", chkLocalDensity.Checked)
        DataFileWriter.WriteDataLine("CYCLIC_BOUNDARY", chkCycleBoundary.Checked)
        If chkCycleBoundary.Checked Then DataFileWriter.WriteDataLine("CYCLE_BOUND_EXPLICIT", chkCycleBoundaryExplicit.Checked)
        DataFileWriter.WriteDataLine("CONSERVATIVE_HOR_DIF", chkConservativeHorDiff.Checked)
        DataFileWriter.WriteDataLine("BIHARMONIC", chkBiharmonic.Checked)
        DataFileWriter.WriteDataLine("BIHARMONIC_COEF", txtBiharmonicCoef.Text)
        DataFileWriter.WriteDataLine("SUBMODEL", chkSubmodel.Checked)
        DataFileWriter.WriteDataLine("MISSING_NULL", chkMissingNull.Checked)
        DataFileWriter.WriteDataLine("DEADZONE", chkDeadZone.Checked)
        If chkDeadZone.Checked Then DataFileWriter.WriteDataLine("DEADZONE_FILE", txtDeadZoneFile.Text)
        DataFileWriter.WriteDataLine("BAROCLINIC_RADIATION", ComboBaroclinicRadiation.Text)
        DataFileWriter.WriteDataLine("LOCAL_SOLUTION", ComboLocalSolution.Text)
        DataFileWriter.WriteDataLine("BOTTOMWATERFLUX", chkBottomWaterFlux.Checked)
        DataFileWriter.WriteDataLine("SLIPPING_CONDITION", chkSlipping.Checked)
        DataFileWriter.WriteDataLine("NONHYDROSTATIC", chkNonHydrostatic.Checked)
        DataFileWriter.WriteDataLine("STATISTICS", chkStatistics.Checked)
        If chkStatistics.Checked Then DataFileWriter.WriteDataLine("STATISTICS_FILE", txtStatisticFile.Text)
        ' Box flux keys are written whenever the path box is non-empty, whatever chkBoxFluxes
        ' shows. On reading, the non-empty path is what ticks chkBoxFluxes again.
        If txtBoxFluxFile.Text <> "" Then
            DataFileWriter.WriteDataLine("BOXFLUXES", txtBoxFluxFile.Text)
            DataFileWriter.WriteDataLine("BOX_TIME_SERIE", chkBoxTimeSeries.Checked)
        End If
        If chkTimeSerie.Checked Then DataFileWriter.WriteDataLine("DT_OUTPUT_TIME", OutputOptions.txtDTOutputTime.Text)
        ' The two parts are joined by one space, which is the separator ReadDataFile splits on;
        ' for example, First "0" and DT "3600" write "0 3600". With chkHDF clear the key is
        ' omitted, and the next read leaves chkHDF unticked.
        If chkHDF.Checked Then DataFileWriter.WriteDataLine("OUTPUT_TIME", OutputOptions.txtHDFFirst.Text + " " + OutputOptions.txtHDFDT.Text)
        If ComboBarotropicRadiation.Text = "3" Then DataFileWriter.WriteDataLine("TLAG_FILE", txtTLAGFile.Text)
        DataFileWriter.WriteDataLine("BRFORCE", chkBrforce.Checked)
        DataFileWriter.Finish()

    End Sub

    ''' <summary>
    ''' Saves every setting by rewriting the data file from the current control values; edits are
    ''' written only when OK is pressed.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        WriteDataFile()
    End Sub

    ''' <summary>
    ''' WIND_SMOOTH_PERIOD is written only with WIND on, so the box is editable only then.
    ''' </summary>
    Private Sub chkWind_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkWind.CheckedChanged
        txtWindSmoothPeriod.Enabled = chkWind.Checked
    End Sub

    Private Sub chkBiharmonic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBiharmonic.CheckedChanged
        txtBiharmonicCoef.Enabled = chkBiharmonic.Checked
    End Sub

    ''' <summary>
    ''' Enables GroupBaroclinic only while the baroclinic option is ticked. The keys gated on
    ''' chkBaroclinic in WriteDataFile are likewise written only in that case.
    ''' </summary>
    Private Sub chkBaroclinic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBaroclinic.CheckedChanged
        GroupBaroclinic.Enabled = chkBaroclinic.Checked
    End Sub

    ''' <summary>
    ''' Opens the same OutputOptions instance modally each time, so earlier entries and values
    ''' loaded from the file are shown again.
    ''' </summary>
    Private Sub ButtonOutputOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOutputOptions.Click
        OutputOptions.ShowDialog()
    End Sub

    ''' <summary>
    ''' A cancelled dialog leaves the current path unchanged.
    ''' </summary>
    Private Sub btnBrowseStatistic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseStatistic.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            txtStatisticFile.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub btnBrowseBoxFlux_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseBoxFlux.Click
        If OpenFileDialog2.ShowDialog() = DialogResult.OK Then
            txtBoxFluxFile.Text = OpenFileDialog2.FileName
        End If
    End Sub

    ''' <summary>
    ''' STATISTICS_FILE is read and written only when STATISTICS is on, so the path box and browse
    ''' button follow that check box.
    ''' </summary>
    Private Sub chkStatistics_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkStatistics.CheckedChanged
        txtStatisticFile.Enabled = chkStatistics.Checked
        btnBrowseStatistic.Enabled = chkStatistics.Checked
    End Sub

    ''' <summary>
    ''' chkBoxFluxes has no key of its own. It only enables the path and time series controls, and
    ''' ReadDataFile ticks it when BOXFLUXES holds a path.
    ''' </summary>
    Private Sub chkBoxFluxes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBoxFluxes.CheckedChanged
        txtBoxFluxFile.Enabled = chkBoxFluxes.Checked
        btnBrowseBoxFlux.Enabled = chkBoxFluxes.Checked
        chkBoxTimeSeries.Enabled = chkBoxFluxes.Checked
    End Sub

    ''' <summary>
    ''' Only radiation option "3" uses TLAG_FILE, so the path box and its browse button are enabled
    ''' for that text and disabled for any other.
    ''' </summary>
    Private Sub ComboBarotropicRadiation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBarotropicRadiation.SelectedIndexChanged
        If ComboBarotropicRadiation.Text = "3" Then
            txtTLAGFile.Enabled = True
            btnBrowseTLAG.Enabled = True
        Else
            txtTLAGFile.Enabled = False
            btnBrowseTLAG.Enabled = False
        End If
    End Sub

    Private Sub btnBrowseTLAG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseTLAG.Click
        If OpenFileTLAG.ShowDialog() = DialogResult.OK Then
            txtTLAGFile.Text = OpenFileTLAG.FileName
        End If
    End Sub

    ''' <summary>
    ''' As with the other browse buttons, a cancelled dialog keeps the existing path.
    ''' </summary>
    Private Sub btnBrowseDeadZone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseDeadZone.Click
        If OpenFileDeadZone.ShowDialog() = DialogResult.OK Then
            txtDeadZoneFile.Text = OpenFileDeadZone.FileName
        End If
    End Sub

    ''' <summary>
    ''' DEADZONE_FILE is stored only when DEADZONE is on, so its path controls are enabled only
    ''' then.
    ''' </summary>
    Private Sub chkDeadZone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDeadZone.CheckedChanged
        txtDeadZoneFile.Enabled = chkDeadZone.Checked
        btnBrowseDeadZone.Enabled = chkDeadZone.Checked
    End Sub

End Class
