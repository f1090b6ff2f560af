' Builds a Windows batch file from a copy of the simulation tree, so that one checked root
' simulation and its checked runs can be executed and post-processed. ButtonOK_Click walks the
' checked top-level node through IterateThroughTree. That walk writes a Tree.dat or MPIConfig.dat
' through WriteTreeFile, writes a Nomfich file for each checked run through WriteNomFichs, and
' queues one RunExecution per run in RunsToExecute. The click handler then splits the queue into
' per-simulation groups and requires equal run counts. For each run index it writes time-series,
' copy, model, tidal, image, GIF and zip commands. RootDir, set by the constructor, prefixes
' almost every path, and the remaining handlers keep controls enabled to match the checkboxes and
' the selected node.
Option Explicit On 

Public Class ExecuteMohid
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Project root directory. Paths are built by plain concatenation, e.g. "C:\P\" &amp; "Sim1"
    ''' &amp; "\exe\Tree.dat", so it needs a trailing separator. Its first two characters are also
    ''' written as a drive-change line.
    ''' </summary>
    Dim RootDir As String
    ''' <summary>
    ''' Filled only by WriteNomFichs during the tree walk, and emptied before each walk.
    ''' </summary>
    Dim RunsToExecute As New Collection

    ''' <summary>
    ''' Designer-style constructor: TreeView1 stays empty and RootDir stays unset. The overload
    ''' below is the one that fills both.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub
    ''' <summary>
    ''' Shows the children of RootNode, not RootNode itself, as the top-level nodes of this dialog.
    ''' </summary>
    Public Sub New(ByVal RootNode As myTreeNode, ByVal lRootDir As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        Dim TempNode As myTreeNode
        Dim cNode As myTreeNode

        cNode = CType(RootNode.Clone, myTreeNode)
        TempNode = CType(cNode.FirstNode, myTreeNode)

        Do Until IsNothing(TempNode)
            ' A clone is added because a TreeNode already belonging to another TreeView cannot be
            ' added here. Checking nodes in this dialog therefore never changes the caller's tree.
            Me.TreeView1.Nodes.Add(TempNode.Clone)

            TempNode = CType(TempNode.NextNode, myTreeNode)
        Loop
        RootDir = lRootDir

    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Dim sim As Simulation

        Dim SelectedItems As Integer

        Dim TempNode As myTreeNode
        Dim TempNode2 As myTreeNode

        Dim TreeFile As Mohid_Base.OutData

        SelectedItems = 0

        ' Item(0) would throw when the tree has no top-level nodes, so it is read only when one
        ' exists.
        If Me.TreeView1.Nodes.Count > 0 Then TempNode = CType(Me.TreeView1.Nodes.Item(0), myTreeNode)

        ' Only top-level checks are counted. Checking a nested simulation still counts, because
        ' TreeView1_AfterCheck also checks every simulation ancestor, which includes the top-level
        ' one.
        Do Until IsNothing(TempNode)
            If TempNode.Checked Then SelectedItems = SelectedItems + 1

            TempNode = CType(TempNode.NextNode, myTreeNode)
        Loop

        If SelectedItems <> 1 Then
            MsgBox("You must select exactly one Root Simulation", MsgBoxStyle.Information, "Information")
            Exit Sub
        End If

        Dim MaxRunsinGroup As Integer
        Dim CurrentRunsinGroup As Integer

        Dim RunExec As RunExecution
        Dim RunsinGroup() As Integer
        Dim CurGroup As Integer
        Dim CurSimID As Integer

        Dim GroupNumber As Integer
        Dim RunID As Integer
        Dim SimID As Integer
        Dim RunName As String
        Dim Item As ListViewItem

        Dim NewDSDName As String

        Dim DSDName As String
        Dim OutputName As String
        Dim FriendlyName As String
        Dim StrippedName As String
        Dim ImageName As String
        Dim k As Integer
        Dim LogNum As Long
        Dim flag As Boolean

        Dim SolutionStr As String
        Dim EndBatchFile As Mohid_Base.OutData

        'Loops between groups
        TempNode = CType(Me.TreeView1.Nodes.Item(0), myTreeNode)

        ' Only the single checked top-level node produces output; every other top-level node is
        ' skipped.
        Do Until IsNothing(TempNode)
            If TempNode.Checked = True Then
                ' The solution file goes into the root simulation's exe folder: Tree.dat normally,
                ' MPIConfig.dat under MPI. With chkRunMohid unchecked, TreeFile is Nothing, so
                ' IterateThroughTree writes no tree lines and does not prune unchecked
                ' simulations.
                If Me.chkRunMohid.Checked Then
                    If Not Me.CheckMPI.Checked Then
                        SolutionStr = RootDir & TempNode.Text & "\exe\Tree.dat"
                    Else
                        SolutionStr = RootDir & TempNode.Text & "\exe\MPIConfig.dat"
                    End If
                    TreeFile = New Mohid_Base.OutData(SolutionStr)
                Else
                    TreeFile = Nothing
                End If

                ' Reset before each walk so that runs queued by an earlier click do not mix into
                ' this batch.
                RunsToExecute = New Collection
                IterateThroughTree(TempNode, 1, TreeFile)
                If Me.chkRunMohid.Checked Then TreeFile.Finish()

                'Opens batch file
                EndBatchFile = New Mohid_Base.OutData(RootDir & Me.txtBatchFile.Text)

                'Calculates the maximum number of concurrent runs
                ReDim RunsinGroup(Main.Simulations.Count - 1)

                'RunsinGroup gives the amount of runs in each model
                CurSimID = -1
                ' Trace: queued SimIDs 1,1,2,2 give CurGroup = 2 and RunsinGroup = {2,2,0,...}.
                CurGroup = 0
                For Each RunExec In Me.RunsToExecute
                    If RunExec.SimID <> CurSimID Then
                        CurGroup = CurGroup + 1
                        CurSimID = RunExec.SimID
                    End If
                    RunsinGroup(CurGroup - 1) = RunsinGroup(CurGroup - 1) + 1
                Next

                ' Example: counts {2,1} give a maximum of 2. The group holding 1 fails the check,
                ' so the batch file is closed and nothing further is written. The tree and Nomfich
                ' files have already been produced by then.
                MaxRunsinGroup = 0
                For CurrentRunsinGroup = 0 To Main.Simulations.Count - 1
                    MaxRunsinGroup = Math.Max(RunsinGroup(CurrentRunsinGroup), MaxRunsinGroup)
                Next
                For CurrentRunsinGroup = 0 To Main.Simulations.Count - 1
                    'If you have more than one run per simulation, then require that
                    'you have exactly one run per selected simulation. Otherwise the
                    'loops will get confused.
                    If RunsinGroup(CurrentRunsinGroup) <> 0 And RunsinGroup(CurrentRunsinGroup) <> MaxRunsinGroup Then
                        MsgBox("You must select the same amount of runs in each simulation", MsgBoxStyle.Critical, "Error")
                        EndBatchFile.Finish()
                        Exit Sub
                    End If
                Next

                'Loops between runs
                GroupNumber = 0
                ' The i-th run of group k sits at 1-based Collection position i +
                ' (k-1)*MaxRunsinGroup. With Max = 2 and two groups, index 1 takes items 1 and 3
                ' and index 2 takes items 2 and 4. Each step therefore pairs the i-th run of every
                ' simulation, which relies on each group being contiguous in the queue.
                For CurrentRunsinGroup = 1 To MaxRunsinGroup
                    ' One time-series creator command is written per listed item of each
                    ' simulation in this step, pointing at that simulation's
                    ' data\Model_<RunID>.dat.
                    If Me.chkCreateTimeSeries.Checked Then
                        For k = 1 To CurGroup
                            SimID = CType(Me.RunsToExecute.Item(CurrentRunsinGroup + (k - 1) * MaxRunsinGroup), RunExecution).SimID
                            RunID = CType(Me.RunsToExecute.Item(CurrentRunsinGroup + (k - 1) * MaxRunsinGroup), RunExecution).RunID

                            For Each sim In Main.Simulations
                                If sim.SimID = SimID Then
                                    For Each Item In sim.DlgTimeSeriesToCreate.ListView1.Items
                                        FriendlyName = Item.Text

                                        EndBatchFile.WriteDataLine("""" & Main.lOptions.MohidTimeSeriesCreator & """" & " -a1=" & Item.Text & " -a2=" & RootDir & sim.SimDir & "\data\Model_" & Format(RunID, "G") & ".dat")
                                    Next
                                End If

                            Next

                        Next
                    End If

                    ' This replaces the solution-file path with the MohidWater or MohidLand
                    ' executable. When groups differ in type, the last matching group in the step
                    ' decides.
                    For k = 1 To CurGroup
                        SimID = CType(Me.RunsToExecute.Item(CurrentRunsinGroup + (k - 1) * MaxRunsinGroup), RunExecution).SimID
                        For Each sim In Main.Simulations
                            If sim.SimID = SimID Then
                                If sim.SimulationType = Simulation.SimulationTypes.MohidWater Then
                                    SolutionStr = Main.lOptions.MohidWater
                                Else
                                    SolutionStr = Main.lOptions.MohidLand
                                End If
                            End If
                        Next

                    Next

                    ' Copy commands come first, so each simulation's exe\Nomfich.dat already holds
                    ' this run's file when the model starts.
                    If Me.chkRunMohid.Checked Then
                        For k = 1 To CurGroup
                            EndBatchFile.WriteDataLine(Me.RunsToExecute.Item(CurrentRunsinGroup + (k - 1) * MaxRunsinGroup).CopyCommand)
                        Next

                        ' A bare cd does not switch drives in cmd, so the next line (e.g. "D:")
                        ' makes the root's exe folder current.
                        EndBatchFile.WriteDataLine("cd """ & RootDir & TempNode.Text & "\exe" & """")
                        EndBatchFile.WriteDataLine(RootDir.Substring(0, 2))

                        If Me.RadioScreen.Checked Then
                            If Not Me.CheckMPI.Checked Then
                                EndBatchFile.WriteDataLine("""" & SolutionStr & """")
                            Else
                                ' MPIConfig.dat was written into the exe folder that was just made
                                ' current.
                                EndBatchFile.WriteDataLine("mpirun MPIConfig.dat")
                            End If
                        Else
                            ' Index 1 writes to MessagesOutput.log if that file is absent.
                            ' Otherwise the next free MessagesOutput_<n>.log is chosen, starting
                            ' above LogNum. The existence checks happen when the batch is
                            ' generated, so LogNum carries the last number used and later steps do
                            ' not reuse it. Example: _1 exists, so step 1 gets _2 and step 2
                            ' starts searching at 3.
                            If CurrentRunsinGroup = 1 And Not System.IO.File.Exists(RootDir & TempNode.Text & "\exe\MessagesOutput.log") Then
                                EndBatchFile.WriteDataLine("""" & SolutionStr & """" & " > " & "MessagesOutput.log")
                            Else
                                Dim FileNum As Long
                                Dim FileExists As Boolean

                                FileNum = LogNum
                                FileExists = True
                                Do While FileExists = True
                                    FileNum = FileNum + 1
                                    If Not System.IO.File.Exists(RootDir & TempNode.Text & "\exe\MessagesOutput_" & Format(FileNum, "G") & ".log") Then
                                        FileExists = False
                                    End If
                                Loop
                                LogNum = FileNum

                                EndBatchFile.WriteDataLine("""" & SolutionStr & """" & " >" & "MessagesOutput_" & Format(FileNum, "G") & ".log")
                            End If
                        End If
                    End If

                    ' One tidal chart command is written per listed item, pointing at the run's
                    ' res\Run<RunID>\ folder.
                    If Me.chkCreateTidal.Checked Then
                        For k = 1 To CurGroup
                            SimID = CType(Me.RunsToExecute.Item(CurrentRunsinGroup + (k - 1) * MaxRunsinGroup), RunExecution).SimID
                            RunID = CType(Me.RunsToExecute.Item(CurrentRunsinGroup + (k - 1) * MaxRunsinGroup), RunExecution).RunID

                            For Each sim In Main.Simulations
                                If sim.SimID = SimID Then
                                    For Each Item In sim.DlgTidalChartsToCreate.ListView1.Items
                                        FriendlyName = Item.Text

                                        EndBatchFile.WriteDataLine("""" & Main.lOptions.MohidTidalChartTool & """" & " -a1=" & Item.Text & " -a2=" & RootDir & sim.SimDir & "\res\Run" & Format(RunID, "G") & "\")
                                    Next
                                End If

                            Next

                        Next

                    End If

                    For k = 1 To CurGroup
                        SimID = CType(Me.RunsToExecute.Item(CurrentRunsinGroup + (k - 1) * MaxRunsinGroup), RunExecution).SimID
                        RunID = CType(Me.RunsToExecute.Item(CurrentRunsinGroup + (k - 1) * MaxRunsinGroup), RunExecution).RunID
                        RunName = CType(Me.RunsToExecute.Item(CurrentRunsinGroup + (k - 1) * MaxRunsinGroup), RunExecution).RunName

                        For Each sim In Main.Simulations
                            If sim.SimID = SimID Then
                                For Each Item In sim.DlgImagesToCreate.ListView1.Items
                                    If Item.Checked Then

                                        ' This figures\Run<RunID> folder is created by
                                        ' WriteNomFichs, and only when Nomfich files are written.
                                        OutputName = RootDir & sim.SimDir & "\" & "figures\Run" & Format(RunID, "G")
                                        'used to strip '.dt2' from the item text
                                        StrippedName = CStr(Item.Text.Remove(Item.Text.LastIndexOf("."), 4))
                                        ImageName = StrippedName.Substring(StrippedName.LastIndexOfAny("\/".ToCharArray()) + 1)

                                        If Me.chkCreateImages.Checked Then
                                            ' Finds the first free NewDSD_<n>.dsd at or above
                                            ' GroupNumber, then advances the counter so the next
                                            ' image gets a different file.
                                            flag = True
                                            Do While flag = True
                                                If Not System.IO.File.Exists(RootDir & "Temp" & "\NewDSD_" & Format(GroupNumber, "G") & ".dsd") Then
                                                    flag = False
                                                Else
                                                    GroupNumber = GroupNumber + 1
                                                End If
                                            Loop

                                            DSDName = Item.Text
                                            FriendlyName = Item.SubItems.Item(1).Text
                                            If Not System.IO.Directory.Exists(RootDir & "Temp") Then
                                                MsgBox("Path " & RootDir & "Temp" & " not found. Subdirectory " & "Temp" & " will be created in this project.")
                                                System.IO.Directory.CreateDirectory(RootDir & "Temp")
                                            End If
                                            NewDSDName = RootDir & "Temp" & "\NewDSD_" & Format(GroupNumber, "G") & ".dsd"
                                            GroupNumber = GroupNumber + 1
                                            ' Writes a per-run copy of the file named in the
                                            ' item's second column. MohidPost then receives that
                                            ' copy, the item text, the output folder and the image
                                            ' name.
                                            Me.CreateTempDSD(Item, NewDSDName, RunID)
                                            EndBatchFile.WriteDataLine("""" & Main.lOptions.MohidPost & """" & " " & """" & NewDSDName & """" & " " & """" & DSDName & """" & " " & """" & OutputName & """" & " " & ImageName)
                                        End If


                                        If Me.chkConvertGif.Checked Then
                                            ' Converts the image's BMP frames into the folder
                                            ' given in the item's third column.
                                            EndBatchFile.WriteDataLine("""" & Main.lOptions.GifCreatorExe & """" & " s=" & OutputName & "\" & ImageName & "\*.bmp" & " d=" & Item.SubItems.Item(2).Text)
                                        End If

                                        If Me.chkGifAnim.Checked Then
                                            Dim AnimName As String
                                            ' Example: run name "Run A 1" gives "RunA1.gif". The
                                            ' Animations folder is created now, at generation
                                            ' time, not when the batch runs.
                                            AnimName = Replace(RunName, " ", "") & ".gif"

                                            If Not System.IO.Directory.Exists(Item.SubItems.Item(2).Text & "\" & "Animations") Then
                                                System.IO.Directory.CreateDirectory(Item.SubItems.Item(2).Text & "\" & "Animations")
                                            End If
                                            EndBatchFile.WriteDataLine("""" & Main.lOptions.GifCreatorExe & """" & " s=" & OutputName & "\" & ImageName & "\*.bmp" & " d=" & Item.SubItems.Item(2).Text & "\" & "Animations" & " -namegen=" & AnimName & " -unite" & " -Delay" & Me.txtDelay.Text)
                                        End If


                                        If Me.chkZipBMPs.Checked Then
                                            ' The same cd plus drive-letter pair as above, so the
                                            ' zip tool runs inside the frame folder and "*.bmp"
                                            ' resolves there.
                                            EndBatchFile.WriteDataLine("cd """ & OutputName & "\" & ImageName & """")
                                            EndBatchFile.WriteDataLine(OutputName.Substring(0, 2))
                                            EndBatchFile.WriteDataLine("""" & Main.lOptions.ZipCreatorExe & """" & " " & ImageName & ".zip" & " " & "*.bmp")
                                            If Me.chkDeleteAfterZIP.Checked Then
                                                EndBatchFile.WriteDataLine("del " & """" & OutputName & "\" & ImageName & "\*.bmp" & """")
                                            End If
                                        End If
                                    End If


                                Next

                            End If
                        Next

                    Next

                Next

                ' The last lines append an empty line to <startup>\temp\<batch>.end. That leaves a
                ' marker once the batch reaches its end, and pause keeps the console open.
                EndBatchFile.WriteDataLine("Set file=""" & System.Windows.Forms.Application.StartupPath & "\" & "temp" & "\" & Me.txtBatchFile.Text & ".end" & """")
                EndBatchFile.WriteDataLine("echo.>>%file%")
                EndBatchFile.WriteDataLine("pause")

                EndBatchFile.Finish()

            End If
            TempNode = CType(TempNode.NextNode, myTreeNode)
        Loop

        If Me.CheckLaunch.Checked Then
            Dim TempProc As System.Diagnostics.Process

            TempProc = New System.Diagnostics.Process

            TempProc.StartInfo.FileName = RootDir & Me.txtBatchFile.Text

            TempProc.StartInfo.WindowStyle = ProcessWindowStyle.Normal

            ' The batch file is started directly by its path. PriorityClass can only be set after
            ' Start, once the process exists.
            TempProc.Start()

            If Me.RadioLow.Checked Then
                TempProc.PriorityClass = ProcessPriorityClass.BelowNormal
            End If


        End If


        ' Setting DialogResult closes the dialog. The earlier Exit Sub paths leave it open so the
        ' user can correct the selection.
        Me.DialogResult = DialogResult.OK


    End Sub

    ''' <summary>
    ''' Copies the DSD named in the item's second column to Temp\TempDSD.dsd, then rewrites it line
    ''' by line into NewDSDName. In every line whose ".hdf5" occurs after position 0, everything
    ''' after the last underscore is replaced by RunID &amp; ".hdf5". Example with RunID 3: "FILE :
    ''' x\Hydro_1.hdf5" becomes "FILE : x\Hydro_3.hdf5". Any text after ".hdf5" on such a line is
    ''' dropped.
    ''' </summary>
    Private Sub CreateTempDSD(ByVal Item As ListViewItem, ByVal NewDSDName As String, ByVal RunID As Integer)
        ' File.Copy without the overwrite flag throws when the target exists, so the previous copy
        ' is removed first.
        If System.IO.File.Exists(RootDir & "Temp" & "\" & "TempDSD.dsd") Then
            System.IO.File.Delete(RootDir & "Temp" & "\" & "TempDSD.dsd")
        End If

        System.IO.File.Copy(Item.SubItems.Item(1).Text, RootDir & "Temp" & "\" & "TempDSD.dsd")

        Dim tempreader As Mohid_Base.EnterData
        Dim tempwriter As Mohid_Base.OutData
        Dim SolutionStr As String
        Dim FoundHDFPos As Integer

        Dim Index As Integer
        Dim Count As Integer
        Dim i As Integer

        Dim CharLocation As Integer
        Dim CharCount As Integer

        tempreader = New Mohid_Base.EnterData(RootDir & "Temp" & "\" & "TempDSD.dsd")
        tempwriter = New Mohid_Base.OutData(NewDSDName)

        tempreader.GetReadingLimits(Index, Count, 1)
        For i = Index To Count
            tempreader.GetFullLine(i, SolutionStr)
            ' Lines returned as Nothing are left out of the new file.
            If Not IsNothing(SolutionStr) Then
                FoundHDFPos = SolutionStr.LastIndexOf(".hdf5")

                If FoundHDFPos > 0 Then
                    CharLocation = SolutionStr.LastIndexOf("_") + 1
                    CharCount = SolutionStr.Length - SolutionStr.LastIndexOf("_") - 1
                    SolutionStr = SolutionStr.Remove(CharLocation, CharCount) & Format(RunID, "G") & ".hdf5"
                End If
                tempwriter.WriteDataLine(SolutionStr)
            End If
        Next

        tempwriter.Finish()

    End Sub

    ''' <summary>
    ''' Depth-first walk from a top-level node, first called with TreeLevel 1. Checked run nodes
    ''' (TypeData) get a Nomfich file and a RunsToExecute entry in visit order, and that order
    ''' fixes the grouping in ButtonOK_Click. TreeLevel grows only when entering a child simulation
    ''' node (TypeSimulation).
    ''' </summary>
    Private Sub IterateThroughTree(ByVal CurNode As myTreeNode, ByVal TreeLevel As Integer, Optional ByVal TreeFile As Mohid_Base.OutData = Nothing)
        'Write Current Node to Tree information
        If Not IsNothing(TreeFile) Then
            ' With a tree file, an unchecked simulation ends the walk of its whole subtree, so
            ' none of its runs are queued. Without one, unchecked simulations are still walked.
            If CurNode.TreeType = myTreeNode.TypeSimulation Then
                If CurNode.Checked Then
                    ' Written before the children are visited, so a parent's line always precedes
                    ' its nested simulations' lines.
                    WriteTreeFile(CurNode.SimulationID, TreeFile, TreeLevel)
                Else
                    Exit Sub
                End If
            End If
        End If

        If CurNode.TreeType = myTreeNode.TypeData And CurNode.Checked = True Then
            'Does not make sense to create NOMFICHS if you do not want to run the this RUN
            WriteNomFichs(CurNode.SimulationID, CurNode.RunID)

        End If

        Dim CurChild As myTreeNode

        'Write current nodes children to tree file. Retrieve first child.
        CurChild = CType(CurNode.FirstNode, myTreeNode)

        'Iterate through child nodes
        Do Until IsNothing(CurChild)
            'If Nextnode is of Simulation Type then increase Tree Level before continuing
            If CurChild.TreeType = myTreeNode.TypeSimulation Then
                ' Example: the root simulation is at level 1, so a nested child simulation is
                ' written with "++".
                IterateThroughTree(CurChild, TreeLevel + 1, TreeFile)
            Else
                IterateThroughTree(CurChild, TreeLevel, TreeFile)
            End If

            'Retrieve next child
            CurChild = CType(CurChild.NextNode, myTreeNode)

        Loop

        If Not IsNothing(CurChild) Then
            'Retrieve next child
            CurChild = CType(CurChild.NextNode, myTreeNode)
            If Not IsNothing(CurChild) Then IterateThroughTree(CurChild, TreeLevel, TreeFile)
        Else
            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' Finds the simulation and run by ID, plus the previous run when PrevID is set. Only when both
    ''' CheckCreateNom and chkRunMohid are checked does it write data\Nomfich_&lt;RunID&gt;.dat and
    ''' create the res and figures Run folders. Every call queues a RunExecution, whichever boxes
    ''' are checked.
    ''' </summary>
    Private Sub WriteNomFichs(ByVal SimID As Integer, ByVal RunID As Integer)
        Dim CurRun As Run
        Dim CurSim As Simulation
        Dim RunExec As RunExecution

        'Runs from pervious simulation in the queue, of the same group
        Dim PrevRun As Run

        Dim Module1 As MohidModule

        'Holds file to be created in file to be created
        Dim NomFichs As Mohid_Base.OutData

        Dim PrevModule As MohidModule


        For Each CurSim In Main.Simulations
            If CurSim.SimID = SimID Then Exit For
        Next
        For Each CurRun In CurSim.Runs
            If CurRun.RunID = RunID Then Exit For
        Next

        ' PrevID 0 means no previous run. PrevRun then stays Nothing, and every Previous keyword
        ' line is omitted.
        If Not CurRun.PrevID = 0 Then
            For Each PrevRun In CurSim.Runs
                If PrevRun.RunID = CurRun.PrevID Then Exit For
            Next
        End If

        If Me.CheckCreateNom.Checked And Me.chkRunMohid.Checked Then

            NomFichs = New Mohid_Base.OutData(RootDir & CurSim.SimDir & "\data\Nomfich_" & Format(RunID, "G") & ".dat")

            NomFichs.WriteDataLine("IN_BATIM", CurSim.txtBathymetry.Text)

            ' Bathymetry is always written; tides are written only when their box is non-empty.
            If CurSim.txtTidal.Text <> "" Then
                NomFichs.WriteDataLine("IN_TIDES", CurSim.txtTidal.Text)
            End If
            NomFichs.WriteDataLine("ROOT", RootDir & CurSim.SimDir & "\res\")


            If Not System.IO.Directory.Exists(RootDir & CurSim.SimDir & "\res\" & "Run" & Format(CurRun.RunID, "G")) Then
                System.IO.Directory.CreateDirectory(RootDir & CurSim.SimDir & "\res\" & "Run" & Format(CurRun.RunID, "G"))
            End If
            If Not System.IO.Directory.Exists(RootDir & CurSim.SimDir & "\figures\" & "Run" & Format(CurRun.RunID, "G")) Then
                System.IO.Directory.CreateDirectory(RootDir & CurSim.SimDir & "\figures\" & "Run" & Format(CurRun.RunID, "G"))
            End If

            ' Per-run result folder. Example: RootDir "C:\P\", SimDir "Sim1", RunID 2 gives
            ' "C:\P\Sim1\res\Run2\".
            NomFichs.WriteDataLine("ROOT_SRT", RootDir & CurSim.SimDir & "\res\Run" & Format(CurRun.RunID, "G") & "\")

            ' Only modules in use contribute lines. Each Transient, Final or Previous line is
            ' written only when its keyword is set.
            For Each Module1 In CurRun.Modules
                If Module1.InUse Then
                    NomFichs.WriteDataLine(Module1.DataKeyWord, RootDir & Module1.DataFile)

                    If Not IsNothing(Module1.TransientKeyWord) Then

                        NomFichs.WriteDataLine(Module1.TransientKeyWord, RootDir & Module1.TransientFile)
                    End If

                    If Not IsNothing(Module1.FinalKeyWord) Then

                        NomFichs.WriteDataLine(Module1.FinalKeyWord, RootDir & Module1.FinalFile)
                    End If

                    If Not IsNothing(Module1.PreviousKeyword) Then


                        If Not IsNothing(PrevRun) Then
                            ' The first previous-run module with the same BaseName supplies its
                            ' FinalFile. This module therefore reads the file that the matching
                            ' module of the previous run writes as final.
                            For Each PrevModule In PrevRun.Modules
                                If PrevModule.BaseName.Equals(Module1.BaseName) Then
                                    NomFichs.WriteDataLine(Module1.PreviousKeyword, RootDir & PrevModule.FinalFile)
                                    Exit For
                                End If
                            Next
                        End If
                    End If
                End If
            Next

            NomFichs.Finish()
        End If

        ' The copy command moves this run's Nomfich into exe\Nomfich.dat. It reaches the batch
        ' only when chkRunMohid is checked.
        RunExec = New RunExecution(CurSim.SimID, RunID, "copy """ & RootDir & CurSim.SimDir & "\data\Nomfich_" & Format(RunID, "G") & ".dat"" """ & RootDir & CurSim.SimDir & "\exe\Nomfich.dat""", CurRun.txtRunName.Text)

        RunsToExecute.Add(RunExec)


    End Sub

    ''' <summary>
    ''' Only a simulation with PrevID 0 writes the header. Without MPI, the header is two text
    ''' lines, and each simulation adds one "+"-prefixed exe path per tree level, e.g. level 2 gives
    ''' "++C:\P\Sim2\exe". With MPI, the header is exe, map and hosts lines, and each simulation
    ''' adds "&lt;MPIComp&gt; 1".
    ''' </summary>
    Private Sub WriteTreeFile(ByVal SimID As Integer, ByVal TreeFile As Mohid_Base.OutData, ByVal TreeLevel As Integer)
        Dim CurSim As Simulation
        Dim k As Integer
        Dim TreeString As String

        For Each CurSim In Main.Simulations
            If CurSim.SimID = SimID Then Exit For
        Next

        If CurSim.PrevID = 0 Then
            If Me.CheckMPI.Checked = False Then

                TreeFile.WriteDataLine("Automatic Generated Tree File")
                TreeFile.WriteDataLine("by MOHID GUI")

            Else

                TreeFile.WriteDataLine("exe " & Trinet.Networking.ShareCollection.PathToUnc(Main.lOptions.MohidWater))
                TreeFile.WriteDataLine("map " & RootDir & CurSim.TNode.Text)
                TreeFile.WriteDataLine("hosts")

            End If
        End If
        If Me.CheckMPI.Checked = False Then

            For k = 1 To TreeLevel
                ' TreeString starts as Nothing, which concatenation treats as empty, so level 1
                ' yields a single "+".
                TreeString = TreeString & "+"
            Next
            TreeFile.WriteDataLine(TreeString & RootDir & CurSim.SimDir & "\exe")

        Else
            TreeFile.WriteDataLine(CurSim.MPIComp & " 1")
        End If


    End Sub

    ''' <summary>
    ''' Checking a node also checks every simulation-type ancestor. This keeps a checked run or
    ''' nested simulation from being pruned by IterateThroughTree. Unchecking is never propagated in
    ''' either direction.
    ''' </summary>
    Private Sub TreeView1_AfterCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterCheck
        Dim TempNode As myTreeNode
        Dim ParentNode As myTreeNode

        TempNode = CType(e.Node, myTreeNode)

        If TempNode.Checked Then

            ParentNode = CType(TempNode.Parent, myTreeNode)

            Do Until IsNothing(ParentNode)
                If ParentNode.TreeType = myTreeNode.TypeSimulation Then ParentNode.Checked = True
                ParentNode = CType(ParentNode.Parent, myTreeNode)
            Loop
        End If



    End Sub

    Private Sub ExecuteMohid_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TreeView1.ExpandAll()

        Dim MPIOption As MPIOptions
        MPIOption = New MPIOptions

        ' CheckMPI is enabled here only when MPIOptions reports MPI on the local machine;
        ' otherwise it keeps its designer state.
        If MPIOption.MPIOnLocalMachine Then Me.CheckMPI.Enabled = True

    End Sub

    Private Sub chkGifAnim_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGifAnim.CheckedChanged
        ' The delay box only feeds the -Delay argument of the animation command.
        Me.txtDelay.Enabled = Me.chkGifAnim.Checked
        Me.LabelDelay.Enabled = Me.chkGifAnim.Checked
    End Sub

    Private Sub chkRunMohid_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkRunMohid.CheckedChanged
        ' CheckCreateNom and the output radios are read only when the model is run.
        Me.CheckCreateNom.Enabled = Me.chkRunMohid.Checked
        Me.Label3.Enabled = Me.chkRunMohid.Checked
        Me.RadioFile.Enabled = Me.chkRunMohid.Checked
        Me.RadioScreen.Enabled = Me.chkRunMohid.Checked
    End Sub

    Private Sub chkGifAnim_CheckedChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGifAnim.CheckedChanged
        ' Handles the same event as chkGifAnim_CheckedChanged and sets the same two controls, so
        ' both handlers agree.
        Me.LabelDelay.Enabled = Me.chkGifAnim.Checked
        Me.txtDelay.Enabled = Me.chkGifAnim.Checked
    End Sub

    Private Sub chkZipBMPs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkZipBMPs.CheckedChanged
        ' Deleting BMPs is only written inside the zip branch, so the box is meaningful only with
        ' zipping.
        Me.chkDeleteAfterZIP.Enabled = Me.chkZipBMPs.Checked
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        Dim TempNode As myTreeNode

        TempNode = CType(e.Node, myTreeNode)
        Me.btnMPISetttings.Enabled = False

        ' The operational buttons look up a Simulation by the selected node's SimulationID, so
        ' they are enabled only for simulation nodes. The MPI settings button additionally
        ' requires CheckMPI.
        If TempNode.TreeType = myTreeNode.TypeSimulation Then
            Me.GroupBoxOperational.Enabled = True
            If Me.CheckMPI.Checked Then
                Me.btnMPISetttings.Enabled = True
            End If
        Else
            Me.GroupBoxOperational.Enabled = False
        End If

    End Sub

    Private Sub btnImages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImages.Click
        Dim sim As Simulation
        Dim SelNode As myTreeNode

        ' Each dialog belongs to the Simulation object, so the choices made here persist and are
        ' read later by ButtonOK_Click.
        SelNode = CType(Me.TreeView1.SelectedNode, myTreeNode)
        For Each sim In Main.Simulations
            If sim.SimID = SelNode.SimulationID Then Exit For
        Next

        sim.DlgImagesToCreate.ShowDialog()
    End Sub

    Private Sub btnTidalSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTidalSettings.Click
        Dim sim As Simulation
        Dim SelNode As myTreeNode

        SelNode = CType(Me.TreeView1.SelectedNode, myTreeNode)
        For Each sim In Main.Simulations
            If sim.SimID = SelNode.SimulationID Then Exit For
        Next

        sim.DlgTidalChartsToCreate.ShowDialog()

    End Sub

    Private Sub btnTimeSeries_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTimeSeries.Click
        Dim sim As Simulation
        Dim SelNode As myTreeNode

        SelNode = CType(Me.TreeView1.SelectedNode, myTreeNode)
        For Each sim In Main.Simulations
            If sim.SimID = SelNode.SimulationID Then Exit For
        Next

        sim.DlgTimeSeriesToCreate.ShowDialog()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim MPIOption As MPIOptions
        MPIOption = New MPIOptions

        MPIOption.ShowDialog()

    End Sub

    Private Sub CheckMPI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMPI.CheckedChanged
        Dim SelNode As myTreeNode
        Me.btnMPISetttings.Enabled = False
        SelNode = CType(Me.TreeView1.SelectedNode, myTreeNode)

        If Not IsNothing(SelNode) Then
            ' Applies the same rule as TreeView1_AfterSelect, so toggling MPI updates the button
            ' without reselecting a node.
            If Me.CheckMPI.Checked And SelNode.TreeType = myTreeNode.TypeSimulation Then
                Me.btnMPISetttings.Enabled = True
            End If
        End If

    End Sub

    Private Sub btnMPISetttings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMPISetttings.Click
        Dim sim As Simulation
        Dim SelNode As myTreeNode
        Dim MPIOption As MPIOptions

        SelNode = CType(Me.TreeView1.SelectedNode, myTreeNode)
        For Each sim In Main.Simulations
            If sim.SimID = SelNode.SimulationID Then Exit For
        Next

        MPIOption = New MPIOptions

        ' Prefilled with the current computer, which is saved only on OK. WriteTreeFile later
        ' writes it as "<MPIComp> 1".
        MPIOption.CurrentMpiComputer = sim.MPIComp

        If MPIOption.ShowDialog() = Windows.Forms.DialogResult.OK Then
            sim.MPIComp = MPIOption.CurrentMpiComputer
        End If
    End Sub

End Class
