Imports System.IO
Imports Xunit
Imports Mohid_Base
Imports Mohid_GUI

' Main keeps the project in shared fields, so these tests run one after another, each on a new
' window and project folder.
Public Class MainTests
    Implements IDisposable

    ''' <summary>
    ''' Each test uses its own random folder as the project folder, and Dispose deletes it.
    ''' </summary>
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' Answers is created before Window, so its timer is already running when the constructor of
    ''' Main opens its box.
    ''' </summary>
    Private ReadOnly Answers As New Dialogs
    Private ReadOnly Window As Main

    Public Sub New()
        Directory.CreateDirectory(Folder)
        ' The test host's own arguments reach ReadCommandLine as a project file that does not exist.
        Answers.Answer(Dialogs.Reply(DialogResult.OK))
        Window = New Main
        Window.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' If closing the project asks a question, the queued No answers it. An answer that is
        ' never used is dropped when Answers is disposed.
        Answers.Answer(Dialogs.Reply(DialogResult.No))
        Window.mnuClose.PerformClick()
        Window.Dispose()
        Answers.Dispose()
        Directory.Delete(Folder, True)
    End Sub

    Private Function NewProject() As TreeNode
        ' The handler fills in the project name and folder and confirms. It runs while mnuNew's
        ' click is still waiting on the modal dialog.
        Answers.Answer(Sub(F)
                           Dim Dialog As Project = CType(F, Project)
                           Dialog.TextBox1.Text = "Demo"
                           Dialog.TextBox3.Text = Folder
                           Dialog.ButtonOK.PerformClick()
                       End Sub)
        Window.mnuNew.PerformClick()
        ' The new project is the only root node of the tree.
        Return Window.TreeView1.Nodes(0)
    End Function

    Private Function InsertSimulation(ByVal Parent As TreeNode, Optional ByVal Bathymetry As String = "") As TreeNode
        ' The new simulation goes under the selected node.
        Window.TreeView1.SelectedNode = Parent
        Answers.Answer(Sub(F)
                           CType(F, Simulation).txtBathymetry.Text = Bathymetry
                           CType(F, Simulation).ButtonOK.PerformClick()
                       End Sub)
        Window.mnuInsertSimulation.PerformClick()
        ' This returns the parent's first child, which is the new simulation only when it is the
        ' first one. Later inserts do not use the result.
        Return Parent.Nodes(0)
    End Function

    Private Function InsertRun(ByVal Parent As TreeNode, Optional ByVal DT As String = Nothing) As TreeNode
        Window.TreeView1.SelectedNode = Parent
        Answers.Answer(Sub(F)
                           ' When DT is Nothing the Run dialog keeps its own value. The child in
                           ' the first test shows that this value is copied from the father.
                           If DT IsNot Nothing Then CType(F, Run).txtDT.Text = DT
                           CType(F, Run).ButtonOK.PerformClick()
                       End Sub)
        Window.mnuInsertRun.PerformClick()
        ' The new run is the parent's last child.
        Return Parent.Nodes(Parent.Nodes.Count - 1)
    End Function

    Private Function DataFile(ByVal Name As String) As String
        ' For example, DataFile("Model_2.dat") is Folder/Simulation_1/data/Model_2.dat.
        Return Path.Combine(Folder, "Simulation_1", "data", Name)
    End Function

    Private Function GetRun(ByVal Index As Integer) As Run
        ' Simulations and Runs are indexed from 1, so GetRun(2) is the second run of the first
        ' simulation.
        Return CType(CType(Main.Simulations(1), Simulation).Runs(Index), Run)
    End Function

    ' Module 1 is Model, 3 Geometry, 4 InterfaceWaterAir (Run.RegisterModules).
    Private Function GetModule(ByVal RunIndex As Integer, ByVal Index As Integer) As MohidModule
        ' For example, GetModule(2, 3) is the Geometry module of the second run.
        Return CType(GetRun(RunIndex).Modules(Index), MohidModule)
    End Function

    ' The host-program stand-in (stubs/hostprogram), recording each start in this test's folder.
    Private Function Recorder() As String
        ' The log path goes through an environment variable, so each start writes its line into
        ' this test's folder.
        Environment.SetEnvironmentVariable("HOSTPROGRAM_LOG", Path.Combine(Folder, "started.log"))
        ' The path is resolved from the test binaries' folder, five levels up.
        Return Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../stubs/hostprogram/hostprogram"))
    End Function

    Private Function Started(ByVal Count As Integer) As String()
        Dim Log As String = Path.Combine(Folder, "started.log"), Waited As Integer = 0
        ' Programs are started asynchronously, so the loop polls every 100 ms, giving up after
        ' about 10 seconds (101 waits).
        Do Until (File.Exists(Log) AndAlso File.ReadAllLines(Log).Length >= Count) OrElse Waited > 100
            Threading.Thread.Sleep(100)
            Waited += 1
        Loop
        Return File.ReadAllLines(Log)
    End Function

    ' As a double-click on the module's row of the run's list.
    Private Sub OpenModule(ByVal Name As String)
        For Each Item As ListViewItem In Window.ListView1.Items
            ' Only the named row ends up selected; every other row is cleared.
            Item.Selected = (Item.Text = Name)
        Next
        ' OnDoubleClick is protected, so it is invoked through reflection.
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Window.ListView1, New Object() {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub ProjectSimulationsAndRunsAreInsertedAndDeleted()
        Dim Root As TreeNode = NewProject()
        Assert.Equal("Demo", Root.Text)
        ' A new project creates these three folders under the project folder.
        For Each Name As String In {"Figures", "GeneralData", "Temp"}
            Assert.True(Directory.Exists(Path.Combine(Folder, Name)), Name)
        Next

        Dim SimNode As TreeNode = InsertSimulation(Root)
        Dim SimDir As String = Path.Combine(Folder, "Simulation_1")
        ' The first simulation gets the folder Simulation_1 with four subfolders.
        For Each Name As String In {"data", "exe", "res", "figures"}
            Assert.True(Directory.Exists(Path.Combine(SimDir, Name)), Name)
        Next

        Dim RunNode As TreeNode = InsertRun(SimNode, "30")
        ' The father's Geometry file is written before the child exists, so the test can check
        ' that the child gets a copy.
        File.WriteAllText(DataFile("Geometry_1.dat"), "MINIMUMDEPTH : 0.5" & vbLf)

        ' A run under a run starts where its father ends, with its DT and copies of its data files.
        Dim ChildNode As TreeNode = InsertRun(RunNode)
        Dim FatherEnd, ChildStart As Date, ChildDT As String = Nothing
        ' This reads END from the father's model file so it can be compared with the child's
        ' START.
        Call New EnterData(DataFile("Model_1.dat")).GetDataTime("END", FatherEnd)
        Dim ChildModel As New EnterData(DataFile("Model_2.dat"))
        ChildModel.GetDataTime("START", ChildStart)
        ChildModel.GetDataStr("DT", ChildDT)
        Assert.Equal(FatherEnd, ChildStart)
        Assert.Equal("30", ChildDT)
        ' The child's Geometry_2.dat has exactly the father's content.
        Assert.Equal("MINIMUMDEPTH : 0.5" & vbLf, File.ReadAllText(DataFile("Geometry_2.dat")))

        Window.TreeView1.SelectedNode = ChildNode
        Answers.Answer(Sub(F) CType(F, RemoveItems).ButtonOK.PerformClick())
        Window.mnuDelete.PerformClick()
        Assert.Equal(0, RunNode.Nodes.Count)
        Assert.Equal(1, CType(Main.Simulations(1), Simulation).Runs.Count)
        ' Deleting the child removes its own data file and keeps the father's.
        Assert.False(File.Exists(DataFile("Geometry_2.dat")))
        Assert.True(File.Exists(DataFile("Geometry_1.dat")))

        Window.TreeView1.SelectedNode = SimNode
        Answers.Answer(Sub(F) CType(F, RemoveItems).ButtonOK.PerformClick())
        Window.mnuDelete.PerformClick()
        Assert.Equal(0, Root.Nodes.Count)
        Assert.Equal(0, Main.Simulations.Count)
        ' With the default choices the whole simulation folder is removed.
        Assert.False(Directory.Exists(SimDir))
        ' No answer is left over, so every dialog the test expected did open.
        Assert.Equal(0, Answers.Pending)
    End Sub

    ' With its files ticked and its folder not, a deleted simulation takes every run's files; one
    ' inserted afterwards gets an ID that no other has.
    <Fact>
    Public Sub DeletedSimulationTakesEveryRunsFilesAndLeavesNoIDTwice()
        Dim Root As TreeNode = NewProject()
        Dim First As TreeNode = InsertSimulation(Root)
        InsertRun(First)
        InsertRun(First)
        ' A second simulation is added so that one remains after the first is deleted.
        InsertSimulation(Root)
        Window.TreeView1.SelectedNode = First
        Answers.Answer(Sub(F)
                           With CType(F, RemoveItems)
                               .chkDeleteFiles.Checked = True
                               .chkDeleteDir.Checked = False
                               .ButtonOK.PerformClick()
                           End With
                       End Sub)
        Window.mnuDelete.PerformClick()
        ' Both runs' model files are gone, although the folder was kept.
        Assert.False(File.Exists(DataFile("Model_1.dat")) Or File.Exists(DataFile("Model_2.dat")))

        Window.TreeView1.SelectedNode = Root
        Answers.Answer(Sub(F)
                           CType(F, Simulation).txtSimulationName.Text = "Third"
                           CType(F, Simulation).ButtonOK.PerformClick()
                       End Sub)
        Window.mnuInsertSimulation.PerformClick()
        ' Simulation 2 remains, so the new simulation must not get 2 (the count plus one), and it
        ' gets 3 instead.
        Assert.Equal({2, 3}, (From Sim As Simulation In Main.Simulations Order By Sim.SimID Select Sim.SimID).ToArray())
        Assert.Equal(0, Answers.Pending)
    End Sub

    ' A cancelled delete changes nothing; after a delete, the pane's text goes to no other item.
    <Fact>
    Public Sub DeletedItemsGiveTheirDescriptionToNoOther()
        Dim Root As TreeNode = NewProject()
        Dim SimNode As TreeNode = InsertSimulation(Root)
        Dim First As TreeNode = InsertRun(SimNode), Second As TreeNode = InsertRun(SimNode)
        Window.TreeView1.SelectedNode = First
        Window.RichTextBox1.Text = "first run text"
        ' Cancel closes the confirmation without deleting, so the first run and its text stay.
        Answers.Answer(Dialogs.Reply(DialogResult.Cancel))
        Window.mnuDelete.PerformClick()
        Window.TreeView1.SelectedNode = Second
        Window.RichTextBox1.Text = "second run text"
        Answers.Answer(Sub(F) CType(F, RemoveItems).ButtonOK.PerformClick())
        Window.mnuDelete.PerformClick()
        Window.TreeView1.SelectedNode = SimNode
        Assert.Equal(1, CType(Main.Simulations(1), Simulation).Runs.Count)
        ' The remaining run keeps its own text, not the deleted second run's text that was still
        ' in the pane.
        Assert.Equal("first run text", GetRun(1).Description)

        Window.RichTextBox1.Text = "simulation text"
        InsertSimulation(Root)
        ' 1 - SimNode.Index picks the other simulation node, whichever order the two have.
        Window.TreeView1.SelectedNode = Root.Nodes(1 - SimNode.Index)
        Window.RichTextBox1.Text = "other text"
        Answers.Answer(Sub(F) CType(F, RemoveItems).ButtonOK.PerformClick())
        Window.mnuDelete.PerformClick()
        Window.TreeView1.SelectedNode = Root
        Assert.Equal(1, Main.Simulations.Count)
        ' The surviving simulation keeps the text typed while it was selected.
        Assert.Equal("simulation text", CType(Main.Simulations(1), Simulation).Description)
        Assert.Equal(0, Answers.Pending)
    End Sub

    <Fact>
    Public Sub ProjectFileRoundTrips()
        Dim SimNode As TreeNode = InsertSimulation(NewProject(), "bathymetry.dat")
        ' The second run is inserted under the first, so it is its child.
        Dim ChildNode As TreeNode = InsertRun(InsertRun(SimNode))
        Dim Sim As Simulation = CType(Main.Simulations(1), Simulation)
        Sim.DlgTimeSeriesToCreate.ListView1.Items.Add("series.dat")
        Sim.DlgTidalChartsToCreate.ListView1.Items.Add("tides.dat")
        With Sim.DlgImagesToCreate.ListView1.Items.Add("map.ims")
            .SubItems.Add("map.dsd")
            .SubItems.Add("maps")
            .Checked = False
        End With
        ' Geometry is unticked in the second run, to check that InUse is saved and restored.
        GetModule(2, 3).InUse = False
        ' The description pane's text goes to the node selected while it is typed.
        Window.TreeView1.SelectedNode = ChildNode
        Window.RichTextBox1.Text = "first line" & vbLf & "second line"
        ' Selecting another node commits the pane's text to the child run.
        Window.TreeView1.SelectedNode = SimNode

        Window.mnuSave.PerformClick()
        ' Closing empties the tree, and mnuRecent1 then reopens the file that was just saved.
        Window.mnuClose.PerformClick()
        Assert.Equal(0, Window.TreeView1.Nodes.Count)
        Window.mnuRecent1.PerformClick()

        Assert.Equal("Demo", Window.TreeView1.Nodes(0).Text)
        ' Run_2 is still nested under Run_1.
        Assert.Equal("Run_2", Window.TreeView1.Nodes(0).Nodes(0).Nodes(0).Nodes(0).Text)
        Sim = CType(Main.Simulations(1), Simulation)
        Assert.Equal("bathymetry.dat", Sim.txtBathymetry.Text)
        Assert.Equal("series.dat", Sim.DlgTimeSeriesToCreate.ListView1.Items(0).Text)
        Assert.Equal("tides.dat", Sim.DlgTidalChartsToCreate.ListView1.Items(0).Text)
        Dim Image As ListViewItem = Sim.DlgImagesToCreate.ListView1.Items(0)
        Assert.Equal({"map.ims", "map.dsd", "maps"}, {Image.Text, Image.SubItems(1).Text, Image.SubItems(2).Text})
        Assert.False(Image.Checked)
        ' PrevID 1 names the first run as its father.
        Assert.Equal(1, GetRun(2).PrevID)
        Assert.Equal("first line" & vbLf & "second line", GetRun(2).Description)
        Assert.False(GetModule(2, 3).InUse)
        ' Unticking Geometry left the Model module in use.
        Assert.True(GetModule(2, 1).InUse)
        Assert.Equal(0, Answers.Pending)
    End Sub

    <Fact>
    Public Sub VersionOneProjectIsImported()
        Dim OldFile As String = Path.Combine(Folder, "Old.moh")
        ' A file in the old format lists runs with their father's ID and, for the first run, its
        ' model data file.
        File.WriteAllLines(OldFile, {"PROJECT_VERSION : 1", "PROJECT_NAME : Old",
            "<BeginSimulation>", "SIMULATION_NAME : Sim", "SIMULATION_ID : 1",
            "<BeginRun>", "RUN_ID : 1", "RUN_NAME : First", "FATHER_RUN_ID : 0", "DATA_MODEL : Sim\data\first.dat", "<EndRun>",
            "<BeginRun>", "RUN_ID : 2", "RUN_NAME : Second", "FATHER_RUN_ID : 1", "<EndRun>",
            "<EndSimulation>"})
        ' The recent-file entry opens whatever path its text holds.
        Window.mnuRecent1.Text = OldFile
        ' It then asks for a file to save the new format in; cancelled, the imported tree stays.
        Answers.Answer(Dialogs.Reply(DialogResult.OK), Dialogs.Reply(DialogResult.Cancel))
        Window.mnuRecent1.PerformClick()

        ' ProjectDir is the old file's folder with "/" appended.
        Assert.Equal(Folder & "/", Main.lProject.ProjectDir)
        Assert.Equal("Second", Window.TreeView1.Nodes(0).Nodes(0).Nodes(0).Nodes(0).Text)
        Assert.Equal(1, GetRun(2).PrevID)
        ' The model's data file path is taken as written in the old file.
        Assert.Equal("Sim\data\first.dat", GetModule(1, 1).DataFile)
        ' Geometry is in use in the second run even though the old file does not list modules.
        Assert.True(GetModule(2, 3).InUse)
        Assert.Equal(0, Answers.Pending)
    End Sub

    <Fact>
    Public Sub AnEmptyProjectFileOpens()
        Dim Empty As String = Path.Combine(Folder, "Empty.moh")
        File.WriteAllText(Empty, "")
        Window.mnuRecent1.Text = Empty
        Window.mnuRecent1.PerformClick()
        ' The empty file opens as the project file with one root node and no dialog.
        Assert.Equal(Empty, Main.lProject.ProjectFile)
        Assert.Equal(1, Window.TreeView1.Nodes.Count)
        Assert.Equal(0, Answers.Pending)
    End Sub

    <Fact>
    Public Sub ModuleDataIsCopiedToAnotherRun()
        Dim SimNode As TreeNode = InsertSimulation(NewProject())
        Dim First As TreeNode = InsertRun(SimNode)
        Dim Second As TreeNode = InsertRun(SimNode)
        File.WriteAllText(DataFile("Geometry_1.dat"), "MINIMUMDEPTH : 0.5" & vbLf)
        ' InterfaceWaterAir is unticked in the first run.
        GetModule(1, 4).InUse = False

        Window.TreeView1.SelectedNode = First
        ' The third row of the first run's list is copied.
        Window.ListView1.Items(2).Selected = True
        Window.mnuCopy.PerformClick()
        Window.TreeView1.SelectedNode = Second
        ' Yes answers the paste's question. The Geometry data is then copied, and the unticked
        ' InterfaceWaterAir is carried to the second run as well.
        Answers.Answer(Dialogs.Reply(DialogResult.Yes))
        Window.mnuPaste.PerformClick()

        Assert.Equal("MINIMUMDEPTH : 0.5" & vbLf, File.ReadAllText(DataFile("Geometry_2.dat")))
        Assert.False(GetModule(2, 4).InUse)
        Assert.Equal(0, Answers.Pending)
    End Sub

    <Fact>
    Public Sub ModuleDialogWritesAndReadsItsDataFile()
        Window.TreeView1.SelectedNode = InsertRun(InsertSimulation(NewProject()))
        Answers.Answer(Sub(F)
                           Dim Dialog As Geometry = CType(F, Geometry)
                           Dialog.txtMinimumDepth.Text = "0.5"
                           ' Add opens GeometryDomain modally, and the second queued handler
                           ' answers it before this click returns.
                           Dialog.ButtonAdd.PerformClick()
                           Dialog.ButtonOK.PerformClick()
                       End Sub,
                       Sub(F)
                           CType(F, GeometryDomain).txtLayers.Text = "3"
                           CType(F, GeometryDomain).ButtonOK.PerformClick()
                       End Sub)
        OpenModule("Geometry")
        Dim Lines() As String = File.ReadAllLines(DataFile("Geometry_1.dat"))
        ' The Geometry dialog's own field, the domain block and the domain's layer count all reach
        ' the data file.
        Assert.Contains("MINIMUMDEPTH : 0.5", Lines)
        Assert.Contains("<begindomain>", Lines)
        Assert.Contains("LAYERS : 3", Lines)

        Dim Domains As Integer, Depth As String = Nothing
        Answers.Answer(Sub(F)
                           Dim Dialog As Geometry = CType(F, Geometry)
                           Domains = Dialog.ListDomains.Items.Count
                           Depth = Dialog.txtMinimumDepth.Text
                           ' Cancel closes the dialog after reading it, so the file is not written
                           ' again.
                           Dialog.ButtonCancel.PerformClick()
                       End Sub)
        OpenModule("Geometry")
        ' Reopening reads the file back: one domain and the minimum depth entered above.
        Assert.Equal(1, Domains)
        Assert.Equal("0.5", Depth)

        ' With the text editor chosen in the options, the editor gets the data file instead.
        Dim Editor As String = Path.Combine(Folder, "editor.sh"), Opened As String = Path.Combine(Folder, "opened.txt")
        ' The script writes its first argument into opened.txt, which shows which file the editor
        ' received.
        File.WriteAllText(Editor, "#!/bin/sh" & vbLf & "echo ""$1"" > """ & Opened & """" & vbLf)
        Process.Start("chmod", "+x " & Editor).WaitForExit()
        Main.lOptions.TextEditor = Editor
        ProjectOptions.OpenMethod = ProjectOptions.OpenMethods.TextEditor
        Try
            OpenModule("Geometry")
            Dim Waited As Integer = 0
            Do Until File.Exists(Opened) OrElse Waited > 100
                Threading.Thread.Sleep(100)
                Waited += 1
            Loop
            ' The path is rewritten with "/" so it can be compared with DataFile on this platform.
            Assert.Equal(DataFile("Geometry_1.dat"), Path.GetFullPath(File.ReadAllText(Opened).Trim().Replace("\", "/")))
        Finally
            ' OpenMethod is shared, so it is restored even when an assertion fails.
            ProjectOptions.OpenMethod = ProjectOptions.OpenMethods.ShowDialog
        End Try
        Assert.Equal(0, Answers.Pending)
    End Sub

    ' Surface is ticked in a new run; an empty data file spares its "does not exist" message.
    <Fact>
    Public Sub SurfaceOpensAgainAfterOK()
        Window.TreeView1.SelectedNode = InsertSimulation(NewProject())
        Answers.Answer(Sub(F)
                           With CType(F, Run)
                               ' Surface is found by name in the module list and ticked before OK.
                               .chkListModules.SetItemChecked(.chkListModules.Items.IndexOf("Surface"), True)
                               .ButtonOK.PerformClick()
                           End With
                       End Sub)
        Window.mnuInsertRun.PerformClick()
        ' The new run is the first child of the selected simulation.
        Window.TreeView1.SelectedNode = Window.TreeView1.SelectedNode.Nodes(0)
        File.WriteAllText(DataFile("Surface_1.dat"), "")
        ' The first opening confirms with OK and writes the file. The second opening is cancelled,
        ' which shows that the dialog opens again after OK.
        Answers.Answer(Sub(F) CType(F, Surface).ButtonOK.PerformClick(),
                       Sub(F) CType(F, Surface).ButtonCancel.PerformClick())
        OpenModule("Surface")
        Assert.NotEmpty(File.ReadAllText(DataFile("Surface_1.dat")))
        OpenModule("Surface")
        Assert.Equal(0, Answers.Pending)
    End Sub

    ' With no ProjectOptions.dat, a module without a dialog opens in Notepad.
    <Fact>
    Public Sub ModuleWithoutDialogOpensInNotepadOnANewInstall()
        Window.TreeView1.SelectedNode = InsertRun(InsertSimulation(NewProject()))
        ' The installed options and PATH are kept so the finally block can restore both.
        Dim Installed As ProjectOptions = Main.lOptions, SearchPath As String = Environment.GetEnvironmentVariable("PATH")
        ' Folder has no ProjectOptions.dat, so these options act as a new install.
        Main.lOptions = New ProjectOptions(Folder)
        ' The recorder's folder goes first on PATH, so the program started by name is looked up
        ' there.
        Environment.SetEnvironmentVariable("PATH", Path.GetDirectoryName(Recorder()) & ":" & SearchPath)
        Try
            OpenModule("Turbulence")
            ' The expected command joins ProjectDir and the data file's relative path with
            ' backslashes.
            Assert.Equal({"notepad " & Main.lProject.ProjectDir & "Simulation_1\data\Turbulence_1.dat"}, Started(1))
        Finally
            Main.lOptions = Installed
            Environment.SetEnvironmentVariable("PATH", SearchPath)
        End Try
    End Sub

    <Fact>
    Public Sub LaunchWritesTreeNomfichsAndBatchFile()
        Dim SimNode As TreeNode = InsertSimulation(NewProject(), "bathymetry.dat")
        InsertRun(InsertRun(SimNode))
        Dim Sim As Simulation = CType(Main.Simulations(1), Simulation)
        Sim.DlgTidalChartsToCreate.ListView1.Items.Add("tides.dat")
        Dim Ims As String = Path.Combine(Folder, "map.ims"), Dsd As String = Path.Combine(Folder, "map.dsd")
        ' The DSD names the first run's results, and the post step is expected to point a copy of
        ' it at each run's own file.
        File.WriteAllLines(Dsd, {"FILE : Hydrodynamic_1.hdf5"})
        With Sim.DlgImagesToCreate.ListView1.Items.Add(Ims)
            .SubItems.Add(Dsd)
            .SubItems.Add(Folder)
            .Checked = True
        End With
        ' These program names appear quoted in the batch file.
        Main.lOptions.MohidWater = "water.exe"
        Main.lOptions.MohidTidalChartTool = "tides.exe"
        Main.lOptions.MohidPost = "post.exe"
        Answers.Answer(Sub(F)
                           Dim Dialog As ExecuteMohid = CType(F, ExecuteMohid)
                           ' Ticking a run ticks its simulation too.
                           Dialog.TreeView1.Nodes(0).Nodes(0).Checked = True
                           Dialog.TreeView1.Nodes(0).Nodes(0).Nodes(0).Checked = True
                           Dialog.chkRunMohid.Checked = True
                           Dialog.chkCreateTidal.Checked = True
                           Dialog.chkCreateImages.Checked = True
                           ' With CheckLaunch off the batch file is written but not run.
                           Dialog.CheckLaunch.Checked = False
                           Dialog.ButtonOK.PerformClick()
                       End Sub)
        Window.mnuLaunch.PerformClick()

        Dim Root As String = Main.lProject.ProjectDir, SimDir As String = Root & "Simulation_1\"
        ' Tree.dat holds two header lines and one "+" line with the simulation's exe folder.
        Assert.Equal({"Automatic Generated Tree File", "by MOHID GUI", "+" & SimDir & "exe"}, File.ReadAllLines(SimDir & "exe\Tree.dat"))
        ' The second run continues the first: the model starts from its father's final results.
        Dim Nomfich() As String = File.ReadAllLines(DataFile("Nomfich_2.dat"))
        Assert.Contains("IN_BATIM : bathymetry.dat", Nomfich)
        ' Each run writes its results to res\RunN, here res\Run2 for the second run.
        Assert.Contains("ROOT_SRT : " & SimDir & "res\Run2\", Nomfich)
        Assert.Contains("IN_MODEL : " & SimDir & "data\Model_2.dat", Nomfich)
        ' The second run reads its initial conditions from res\Hydrodynamic_1.fin, the first run's
        ' final results.
        Assert.Contains("IN_CNDI : " & SimDir & "res\Hydrodynamic_1.fin", Nomfich)
        Assert.True(Directory.Exists(SimDir & "res\Run2") And Directory.Exists(SimDir & "figures\Run2"))
        ' Each run: its Nomfich copied for the model, the model, the tidal charts of its results and
        ' its images from a copy of the DSD pointed at its results; then the mark that 005 waits for.
        Dim Expected As New List(Of String)
        For Run As Integer = 1 To 2
            ' Root.Substring(0, 2) is the drive part of the project path, such as "C:". NewDSD is
            ' numbered from 0, so run 1 uses NewDSD_0.
            Expected.AddRange({"copy """ & SimDir & "data\Nomfich_" & Run & ".dat"" """ & SimDir & "exe\Nomfich.dat""",
                               "cd """ & SimDir & "exe""", Root.Substring(0, 2), """water.exe""",
                               """tides.exe"" -a1=tides.dat -a2=" & SimDir & "res\Run" & Run & "\",
                               """post.exe"" """ & Root & "Temp\NewDSD_" & (Run - 1) & ".dsd"" """ & Ims & """ """ & SimDir & "figures\Run" & Run & """ map"})
        Next
        ' After all runs the batch appends to the end-mark file in the startup temp folder and
        ' pauses.
        Expected.AddRange({"Set file=""" & Application.StartupPath & "\temp\Mohid.bat.end""", "echo.>>%file%", "pause"})
        Assert.Equal(Expected.ToArray(), File.ReadAllLines(Root & "Mohid.bat"))
        ' The second run's DSD copy points at Hydrodynamic_2.hdf5 instead of Hydrodynamic_1.hdf5.
        Assert.Equal({"FILE : Hydrodynamic_2.hdf5"}, File.ReadAllLines(Root & "Temp\NewDSD_1.dsd"))

        ' With the output going to files, each run writes its own log.
        Answers.Answer(Sub(F)
                           Dim Dialog As ExecuteMohid = CType(F, ExecuteMohid)
                           Dialog.TreeView1.Nodes(0).Nodes(0).Checked = True
                           Dialog.TreeView1.Nodes(0).Nodes(0).Nodes(0).Checked = True
                           Dialog.chkRunMohid.Checked = True
                           Dialog.RadioFile.Checked = True
                           Dialog.CheckLaunch.Checked = False
                           Dialog.ButtonOK.PerformClick()
                       End Sub)
        Window.mnuLaunch.PerformClick()
        ' The first run logs to MessagesOutput.log and the second to MessagesOutput_1.log; the
        ' expected spacing before the file name differs between them.
        Assert.Equal({"""water.exe"" > MessagesOutput.log", """water.exe"" >MessagesOutput_1.log"},
                     File.ReadAllLines(Root & "Mohid.bat").Where(Function(Line) Line.StartsWith("""water.exe""")).ToArray())
        Assert.Equal(0, Answers.Pending)
    End Sub

    <Fact>
    Public Sub PostProcessorOpensModuleResultsAndTimeSeries()
        Window.TreeView1.SelectedNode = InsertRun(InsertSimulation(NewProject()))
        Dim Res As String = Path.Combine(Folder, "Simulation_1", "res")
        ' Empty files are enough for the post-processor list to show these results.
        File.WriteAllText(Path.Combine(Res, "Hydrodynamic_1.hdf5"), "")
        Directory.CreateDirectory(Path.Combine(Res, "Run1"))
        File.WriteAllText(Path.Combine(Res, "Run1", "gauge.srh"), "")
        Main.lOptions.MohidPost = Recorder()
        ' The time series editor is set to a path that does not exist.
        Main.lOptions.MohidTimeSeriesEditor = Path.Combine(Folder, "missing.exe")
        Window.mnuPostProc.PerformClick()
        ' The list shows the module name without its suffix and the time series by its file name.
        Assert.Equal({"Hydrodynamic", "gauge.srh"}, (From Item As ListViewItem In Window.ListView1.Items Select Item.Text).ToArray())

        OpenModule("Hydrodynamic")
        ' A time series goes to the time series editor, which says so when it is missing.
        Answers.Answer(Dialogs.Reply(DialogResult.OK))
        OpenModule("gauge.srh")
        ' The editor is now the recorder, so the second opening is logged.
        Main.lOptions.MohidTimeSeriesEditor = Main.lOptions.MohidPost
        OpenModule("gauge.srh")

        Dim Root As String = Main.lProject.ProjectDir
        ' Only two starts are logged, one for the module results and one for the time series; the
        ' failed editor start is not among them.
        Dim Lines() As String = Started(2)
        Assert.Equal(2, Lines.Length)
        Assert.Contains("hostprogram " & Root & "Simulation_1\res\Hydrodynamic_1.hdf5", Lines)
        Assert.Contains("hostprogram " & Root & "Simulation_1\res\Run1\gauge.srh", Lines)
        Assert.Equal(0, Answers.Pending)
    End Sub

End Class
