' A Windows form for one run's settings: the start and end times, the time step DT, the
' variable-step flag, the splitting mode, and which modules are in use. The four-argument
' constructor stores the run ID and directory, then builds the module list and the path of the
' run's Model data file. On load, the form reads that file if it exists and fills a checked list
' from each module's InUse flag. OK copies the check states back into InUse and rewrites the data
' file from scratch. The iteration box is recomputed whenever DT or either date changes.
Option Strict On
Option Explicit On 

Imports Mohid_Base

Public Class Run

    ''' <summary>
    ''' Builds only the controls: RunID stays 0, Modules stays empty and Datafile stays Nothing.
    ''' IO.File.Exists returns False for Nothing, so ReadDataFile exits at once when this form
    ''' loads.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Public Sub New(ByVal ID As Integer, ByVal Dir As String, ByVal SetActiveState As Boolean, ByVal SimType As Simulation.SimulationTypes)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        RunID = ID
        ' SimDir must be set before RegisterModules, because every path built there concatenates
        ' it.
        SimDir = Dir
        RegisterModules(ID, SetActiveState, SimType)
    End Sub

    Public TNode As New myTreeNode(myTreeNode.TypeData, 0, 0, "Run")
    Public RunID As Integer
    Public SimDir As String
    Public PrevID As Integer
    ''' <summary>
    ''' Holds MohidModule objects in the order RegisterModules adds them. That order fixes both the
    ''' list order on screen and the order WriteDataFile visits them.
    ''' </summary>
    Public Modules As New Collection
    Public Description As String = "Comments go here"

    ''' <summary>
    ''' Set only in RegisterModules; for ID 3 it becomes ProjectDir &amp; SimDir &amp;
    ''' "\data\Model_3.dat", since Format(3, "G") gives "3".
    ''' </summary>
    Dim Datafile As String

    Private Sub Run_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtRunID.Text = CStr(RunID)
        ' Reading the file sets the date and DT controls, which raises their change handlers and
        ' refreshes the iteration count.
        ReadDataFile()

        'Fill the listboxes with the modules
        chkListModules.Items.Clear()
        Dim M As MohidModule
        For Each M In Modules
            ' Each item's text is the module's BaseName and its check state is InUse; ButtonOK
            ' matches items back to modules by that text.
            chkListModules.Items.Add(M.BaseName, M.InUse)
        Next
        TabControl1.SelectedTab = TabPage1
    End Sub

    ''' <summary>
    ''' For each module, InUse is cleared and then set again if any checked item's text equals its
    ''' BaseName exactly (case-sensitive). The work is modules times checked items, and it relies on
    ''' the BaseNames from RegisterModules being distinct.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Dim M As MohidModule
        Dim ChosenModule As Object
        'The inuse variable is set to false
        'For each module in the chkListed (those which are to be in use)
        '	The InUse of the respective module mohidmodel is set to true
        For Each M In Modules
            M.InUse = False
            For Each ChosenModule In chkListModules.CheckedItems
                If M.BaseName.Equals(CType(ChosenModule, String)) Then M.InUse = True
            Next
        Next
        ' Must run after the loop, because WriteDataFile reads the updated InUse flags.
        WriteDataFile()
    End Sub

    ''' <summary>
    ''' Every module follows the same three steps: construct it, call ConstructFileNames with the
    ''' same SimDir and ID, and add it to Modules. The second constructor argument is True for Model
    ''' and Atmosphere, follows setMohid for the water modules and for Basin Geometry, and is False
    ''' for the rest.
    ''' </summary>
    Private Sub RegisterModules(ByVal ID As Integer, ByVal SetActiveState As Boolean, ByVal SimType As Simulation.SimulationTypes)
        Datafile = lProject.ProjectDir & SimDir & "\data\" & "Model" & "_" & Format(ID, "G") & ".dat"

        Dim ModuleModel As MohidModule
        Dim ModuleAtmosphere As MohidModule

        ' Model is the only module given the form itself as its last argument; Geometry,
        ' Hydrodynamic, Surface, Consolidation and HydrodynamicFile get objects built on their own
        ' data files.
        ModuleModel = New MohidModule(SetActiveState, True, "Model", 12, "IN_MODEL", Nothing, Nothing, Nothing, Me)
        ModuleModel.ConstructFileNames(SimDir, ID)
        Modules.Add(ModuleModel)

        ModuleAtmosphere = New MohidModule(SetActiveState, True, "Atmosphere", 5, "SURF_DAT", "SURF_HDF", Nothing, Nothing, Nothing)
        ModuleAtmosphere.ConstructFileNames(SimDir, ID)
        Modules.Add(ModuleAtmosphere)

        Dim setMohid As Boolean
        ' setMohid is True only for a MohidWater simulation. That value goes to Geometry,
        ' InterfaceWaterAir, InterfaceSedimentWater, Hydrodynamic, Turbulence and WaterProperties.
        If SimType = Simulation.SimulationTypes.MohidWater Then
        setMohid = True
        Else
            setMohid = False
        End If
        Dim ModuleGeometry As MohidModule
        ' Uses the same naming pattern as Datafile; for ID 3 this is ...\data\Geometry_3.dat.
        Dim geometry As New Geometry(lProject.ProjectDir & SimDir & "\data\" & "Geometry" & "_" & Format(ID, "G") & ".dat")
        ModuleGeometry = New MohidModule(SetActiveState, setMohid, "Geometry", 17, "DOMAIN", Nothing, Nothing, Nothing, geometry)
        ModuleGeometry.ConstructFileNames(SimDir, ID)
        Modules.Add(ModuleGeometry)

        Dim ModuleInterfaceWaterAir As MohidModule

        ModuleInterfaceWaterAir = New MohidModule(SetActiveState, setMohid, "InterfaceWaterAir", 5, "AIRW_DAT", "AIRW_HDF", "AIRW_FIN", "AIRW_INI", Nothing)
        ModuleInterfaceWaterAir.ConstructFileNames(SimDir, ID)
        Modules.Add(ModuleInterfaceWaterAir)

        Dim ModuleInterfaceSedimentWater As MohidModule

        ModuleInterfaceSedimentWater = New MohidModule(SetActiveState, setMohid, "InterfaceSedimentWater", 5, "BOT_DAT", "BOT_HDF", "BOT_FIN", "BOT_INI", Nothing)
        ModuleInterfaceSedimentWater.ConstructFileNames(SimDir, ID)
        Modules.Add(ModuleInterfaceSedimentWater)

        Dim ModuleBottom As MohidModule

        ModuleBottom = New MohidModule(SetActiveState, False, "Bottom", 5, "BOT_DAT", "BOT_HDF", "BOT_FIN", "BOT_INI", Nothing)
        ModuleBottom.ConstructFileNames(SimDir, ID)
        Modules.Add(ModuleBottom)

        Dim ModuleHydrodynamic As MohidModule

        Dim hydro As New Hydrodynamic(lProject.ProjectDir & SimDir & "\data\" & "Hydrodynamic" & "_" & Format(ID, "G") & ".dat")
        ModuleHydrodynamic = New MohidModule(SetActiveState, setMohid, "Hydrodynamic", 18, "IN_DAD3D", "OUT_DESF", "OUT_FIN", "IN_CNDI", hydro)
        ModuleHydrodynamic.ConstructFileNames(SimDir, ID)
        Modules.Add(ModuleHydrodynamic)

        Dim ModuleTurbulence As MohidModule

        ModuleTurbulence = New MohidModule(SetActiveState, setMohid, "Turbulence", 5, "IN_TURB", "TURB_HDF", Nothing, Nothing, Nothing)
        ModuleTurbulence.ConstructFileNames(SimDir, ID)
        Modules.Add(ModuleTurbulence)

        Dim ModuleWaterProperties As MohidModule

        ModuleWaterProperties = New MohidModule(SetActiveState, setMohid, "WaterProperties", 5, "DISPQUAL", "EUL_HDF", "EUL_FIN", "EUL_INI", Nothing)
        ModuleWaterProperties.ConstructFileNames(SimDir, ID)
        Modules.Add(ModuleWaterProperties)

        Dim ModuleFreeVerticalMovement As MohidModule

        ModuleFreeVerticalMovement = New MohidModule(SetActiveState, False, "Free Vertical Movement", 5, "FREE_DAT", Nothing, Nothing, Nothing, Nothing)
        ModuleFreeVerticalMovement.ConstructFileNames(SimDir, ID)
        Modules.Add(ModuleFreeVerticalMovement)

        Dim ModuleSurface As MohidModule
        Dim ModuleLagrangian As MohidModule

        Dim Surface As New Surface(lProject.ProjectDir & SimDir & "\data\" & "Surface" & "_" & Format(ID, "G") & ".dat")
        ModuleSurface = New MohidModule(SetActiveState, False, "Surface", 11, "SURF_DAT", "SURF_HDF", Nothing, Nothing, Surface)
        ModuleSurface.ConstructFileNames(SimDir, ID)
        Modules.Add(ModuleSurface)

        ModuleLagrangian = New MohidModule(SetActiveState, False, "Lagrangian", 5, "PARTIC_DATA", "PARTIC_HDF", "PARTIC_FIN", "PARTIC_INI", Nothing)
        ModuleLagrangian.ConstructFileNames(SimDir, ID)
        Modules.Add(ModuleLagrangian)

        Dim ModuleDischarges As MohidModule

        ModuleDischarges = New MohidModule(SetActiveState, False, "Discharges", 14, "DISCHARG", Nothing, Nothing, Nothing, Nothing)
        ModuleDischarges.ConstructFileNames(SimDir, ID)
        Modules.Add(ModuleDischarges)


        Dim ModuleWaterQuality As MohidModule

        ModuleWaterQuality = New MohidModule(SetActiveState, False, "WaterQuality", 5, "WQDATA", Nothing, Nothing, Nothing, Nothing)
        ModuleWaterQuality.ConstructFileNames(SimDir, ID)
        Modules.Add(ModuleWaterQuality)

        Dim ModuleCEQUALW2 As MohidModule

        ModuleCEQUALW2 = New MohidModule(SetActiveState, False, "CEQUALW2", 5, "CEQUALW2_DATA", Nothing, Nothing, Nothing, Nothing)
        ModuleCEQUALW2.ConstructFileNames(SimDir, ID)
        Modules.Add(ModuleCEQUALW2)

        Dim ModuleLife As MohidModule

        ModuleLife = New MohidModule(SetActiveState, False, "Life", 5, "LIFE_DATA", Nothing, Nothing, Nothing, Nothing)
        ModuleLife.ConstructFileNames(SimDir, ID)
        Modules.Add(ModuleLife)

        Dim ModuleSediment As MohidModule

        ModuleSediment = New MohidModule(SetActiveState, False, "Sediment", 5, "SED_DAT", "SED_HDF", "SED_FIN", "SED_INI", Nothing)
        ModuleSediment.ConstructFileNames(SimDir, ID)
        Modules.Add(ModuleSediment)

        Dim ModuleAssimilation As MohidModule

        ModuleAssimilation = New MohidModule(SetActiveState, False, "Assimilation", 5, "ASSIMILA_DAT", "ASSIMILA_HDF", Nothing, Nothing, Nothing)
        ModuleAssimilation.ConstructFileNames(SimDir, ID)
        Modules.Add(ModuleAssimilation)

        Dim ModuleSoil As MohidModule

        ModuleSoil = New MohidModule(SetActiveState, False, "Soil", 5, "SOIL_DATA", "OUT_SOIL", "OUT_CONT_SOIL", "INI_SOIL", Nothing)
        ModuleSoil.ConstructFileNames(SimDir, ID)
        Modules.Add(ModuleSoil)

        Dim ModuleConsolidation As MohidModule
        Dim consolidation As New Consolidation(lProject.ProjectDir & SimDir & "\data\" & "Consolidation" & "_" & Format(ID, "G") & ".dat")
        ModuleConsolidation = New MohidModule(SetActiveState, False, "Consolidation", 5, "CON_DAT", "CON_HDF", "CON_FIN", "CON_INI", consolidation)
        ModuleConsolidation.ConstructFileNames(SimDir, ID)
        Modules.Add(ModuleConsolidation)

        Dim ModuleHydrodynamicFile As MohidModule
        Dim hydrodynamicFile As New HydrodynamicFile(lProject.ProjectDir & SimDir & "\data\" & "HydrodynamicFile" & "_" & Format(ID, "G") & ".dat")
        ModuleHydrodynamicFile = New MohidModule(SetActiveState, False, "HydrodynamicFile", 16, "IN_HYDRO_FILE", Nothing, Nothing, Nothing, hydrodynamicFile)
        ModuleHydrodynamicFile.ConstructFileNames(SimDir, ID)
        Modules.Add(ModuleHydrodynamicFile)


        Dim moduleSedimentQuality As MohidModule
        moduleSedimentQuality = New MohidModule(SetActiveState, False, "SedimentQuality", 5, Nothing, Nothing, Nothing, Nothing, Nothing)
        moduleSedimentQuality.ConstructFileNames(SimDir, ID)
        Modules.Add(moduleSedimentQuality)

        Dim ModuleGotm As MohidModule
        'TurbulenceModel
        ModuleGotm = New MohidModule(SetActiveState, False, "GOTM", 5, "TURB_GOTM", Nothing, "TURB_FIN", "TURB_INI", Nothing)
        ModuleGotm.ConstructFileNames(SimDir, ID)
        Modules.Add(ModuleGotm)

        Dim ModuleWaves As MohidModule
        'Waves prevista para a Versão 4.2
        ModuleWaves = New MohidModule(SetActiveState, False, "Waves", 5, "WAVES_DAT", Nothing, Nothing, Nothing, Nothing)
        ModuleWaves.ConstructFileNames(SimDir, ID)
        Modules.Add(ModuleWaves)

        ' setMohid is reused here for a MohidLand test. Modules built earlier already hold the
        ' water value, so this new value reaches only Basin Geometry.
        If SimType = Simulation.SimulationTypes.MohidLand Then
            setMohid = True
        Else
            setMohid = False
        End If

        Dim ModuleBasinGeometry As MohidModule

        'Basin Geometry 1 Odd number, so the file version will be 3.0
        'instead of 2.0 of normal same number modules.
        ModuleBasinGeometry = New MohidModule(SetActiveState, setMohid, "Basin Geometry", 5, "IN_BASIN", "BASIN_HDF", Nothing, Nothing, Nothing)
        ModuleBasinGeometry.ConstructFileNames(SimDir, ID)
        Modules.Add(ModuleBasinGeometry)

    End Sub

    ''' <summary>
    ''' The file is deleted and rewritten completely, so nothing from a previous save survives
    ''' unless it is written again below.
    ''' </summary>
    Private Sub WriteDataFile()
        Dim FLOW As OutData
        Dim M As MohidModule

        'If the datafile exists, delete it.
        If IO.File.Exists(Datafile) Then
            IO.File.Delete(Datafile)
        End If

        'Create a file where the data will go.
        FLOW = New OutData(Datafile)
        'Write the Time part
        FLOW.WriteDataLine("START", CType(StartDate.Value, Date))
        FLOW.WriteDataLine("END", CType(EndDate.Value, Date))
        ' DT is written as the raw text of the box; the TextChanged handler is what keeps it
        ' numeric.
        FLOW.WriteDataLine("DT", txtDT.Text)
        FLOW.WriteDataLine("VARIABLEDT", chkVariableDT.Checked)

        ' If RadioNone is not checked, Double_Splitting is written.
        If RadioNone.Checked = True Then
            FLOW.WriteDataLine("SPLITTING", "No_Splitting")
        Else
            FLOW.WriteDataLine("SPLITTING", "Double_Splitting")
        End If

        'Write the modules part
        For Each M In Modules
            If M.BaseName.Equals("Lagrangian") Then
                If M.InUse Then
                    FLOW.WriteDataLine("LAGRANGEANE", "1")
                    FLOW.WriteDataLine("LAGRANGIAN", "1")
                End If
            ElseIf M.BaseName.Equals("Waves") Then
                If M.InUse Then FLOW.WriteDataLine("WAVES", "1")
            ElseIf M.BaseName.Equals("Sediment") Then
                If M.InUse Then FLOW.WriteDataLine("SEDIMENT_COLUMN", "1")
            ElseIf M.BaseName.Equals("Consolidation") Then
                If M.InUse Then FLOW.WriteDataLine("SEDIMENT_COLUMN", "1")
            End If
        Next

        FLOW.Finish()
    End Sub

    ''' <summary>
    ''' If the file is missing, it returns without touching the controls, so they keep their
    ''' designer values; for example, a run saved for the first time starts from those defaults.
    ''' </summary>
    Sub ReadDataFile()
        Dim Str As String
        Dim EnterData As EnterData
        Dim iflag As Integer
        Dim VariableDT As Boolean
        If Not IO.File.Exists(Datafile) Then Exit Sub
        EnterData = New EnterData(Datafile)

        ' Str starts empty, so if SPLITTING is not set by the read, the Equals test below still
        ' has a string and falls to the Else branch.
        Str = ""

        'Time
        'ReadDate
        EnterData.GetDataTime("START", StartDate.Value, 0, 0)
        EnterData.GetDataTime("END", EndDate.Value, 0, 0)

        EnterData.GetDataStr("DT", txtDT.Text, 1, 0)
        EnterData.GetDataLog("VARIABLEDT", chkVariableDT.Checked, 0, 0)

        EnterData.GetDataStr("SPLITTING", Str, 0, 0)
        ' Only the exact text No_Splitting checks RadioNone; any other value, or none at all,
        ' unchecks it.
        If Str.Equals("No_Splitting") Then
            RadioNone.Checked = True
        Else
            RadioNone.Checked = False
        End If

    End Sub

    Private Sub txtDT_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDT.TextChanged
        ' On non-numeric text the box is reset to 60. That assignment raises TextChanged again,
        ' and the nested call passes this check, so the iteration count is computed twice.
        If Not IsNumeric(txtDT.Text) Then
            MsgBox("DT must be a numeric value", MsgBoxStyle.Information, "Information")
            txtDT.Text = CStr(60.0#)
        End If
        ' Iterations = seconds between the dates divided by DT. For example, a one-hour span with
        ' DT 60 gives 3600 / 60 = 60. The "/" operator returns a Double, so a span of 100 with DT
        ' 30 shows 3.333..., and an end before the start gives a negative count.
        txtIterations.Text = CStr(DateDiff(DateInterval.Second, StartDate.Value, EndDate.Value) / Val(txtDT.Text))
    End Sub

    Private Sub StartDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StartDate.ValueChanged
        ' Repeats the formula without checking DT. Val of empty text is 0, and Double division by
        ' 0 gives an infinite or NaN result instead of an exception.
        txtIterations.Text = CStr(DateDiff(DateInterval.Second, StartDate.Value, EndDate.Value) / Val(txtDT.Text))
    End Sub

    Private Sub EndDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EndDate.ValueChanged
        ' Same calculation as for the start date, so the count follows whichever date changed.
        txtIterations.Text = CStr(DateDiff(DateInterval.Second, StartDate.Value, EndDate.Value) / Val(txtDT.Text))
    End Sub
End Class
