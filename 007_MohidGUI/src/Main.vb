' Implements the main window of a project manager whose tree holds one project, simulations that
' may nest inside each other, and runs that may chain from a father run. Each tree node carries a
' SimulationID and RunID, and most handlers use them to find the matching Simulation in the shared
' Simulations collection and then the Run in its Runs. Project files are read block by block
' through EnterData and written through OutData with matching Begin/End tags, and the file stays
' locked through FS while a project is open. CurrentState and CurrentTreeNode decide what
' SetMenuStates enables and what UpdateListView lists, while ProjectFileUpToDate tracks unsaved
' edits that are checked on close and exit.
Option Explicit On 

Imports Mohid_Base

Public Class Main

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' ReadCommandLine is called from Main_Load, once the recent-file menu items have been
        ' restored, because OpenProject fills TreeView1 and those menu items.
        'Add any initialization after the InitializeComponent() call

    End Sub

#Region " Private Class Variables "

    Private Help As Help

    ''' <summary>
    ''' Starts as None, so only New, Open and the recent-file list are usable until a project is
    ''' created or opened. SetMenuStates, UpdateListView and ListView1_DoubleClick all branch on it.
    ''' </summary>
    Private CurrentState As State = State.None
    ''' <summary>
    ''' Set False by every edit handler and True after a save, or when the user declines to save.
    ''' mnuExit, mnuClose and Main_Closing prompt only while it is False.
    ''' </summary>
    Private ProjectFileUpToDate As Boolean = True

    ''' <summary>
    ''' Set only in TreeView1_AfterSelect and Nothing until the first selection. Its SimulationID
    ''' and RunID are the keys every handler uses to find the selected simulation and run, and a
    ''' RunID of zero marks a node that is not a run.
    ''' </summary>
    Private CurrentTreeNode As myTreeNode

    'Copy Paste Files
    Private FilesToCopy() As String
    ''' <summary>
    ''' Parallel arrays of equal length filled by mnuCopy_Click. FilesToCopy holds the list's column
    ''' 1 paths, which are relative to ProjectDir. FilesToCopyBaseName holds the column 0 module
    ''' names that mnuPaste_Click uses to build destination file names.
    ''' </summary>
    Private FilesToCopyBaseName() As String
    ''' <summary>
    ''' Only mnuCopy_Click sets it, and nothing shown clears it again. SetMenuStates enables Paste
    ''' on run nodes while it is True.
    ''' </summary>
    Private HasFilesToPaste As Boolean = False
    ''' <summary>
    ''' Snapshot of each module's InUse flag in the copied run, stored in the order Modules
    ''' enumerates. mnuPaste_Click writes the flags back by position, so the source and target runs
    ''' need the same module count and order.
    ''' </summary>
    Private TempInUse() As Boolean

    'Lock Project File
    Private FS As System.IO.FileStream

#End Region

#Region "Support for Single Document Interface (SDI)"
    '<SDI App Specific>  Declarations used for bringing main window to front 
    ' LPWStr passes Nothing as a null pointer; Mono's marshalling of a Declare's plain String throws on Nothing.
    Public Declare Unicode Function FindWindow Lib "user32" Alias "FindWindowW" (<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByVal lpClassName As String, ByVal lpWindowName As String) As Int32
    ''' <summary>
    ''' Used only when a post-processor window is already open. It posts a message to that window's
    ''' handle so the window reads the file path written just before the call.
    ''' </summary>
    Public Declare Unicode Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hwnd As Int32, ByVal wMsg As Int32, ByVal wParam As Int32, ByVal lParam As Int32) As Int32
    Public Declare Unicode Function ShowWindow Lib "user32" Alias "ShowWindow" (ByVal hwnd As Int32, ByVal nCmdShow As Int16) As Boolean
#End Region

#Region " Public Class Variables "

    'Used only for command line load - for now*********************
    Public Shared lProject As New Project
    ''' <summary>
    ''' Built from the executable's folder. It supplies the paths of the external tools (text
    ''' editor, post-processor, time-series editor and others) that the launch handlers check with
    ''' File.Exists before starting them.
    ''' </summary>
    Public Shared lOptions As New ProjectOptions(Application.StartupPath)
    ''' <summary>
    ''' A one-based VB Collection kept in insertion order. Lookups scan it by SimID, and removal
    ''' works by position. A nested simulation is always added after its parent, which is the order
    ''' ReadProjectFile needs when it reads the file back.
    ''' </summary>
    Public Shared Simulations As New Collection

#End Region

#Region " Program Entry Point "

    ''' <summary>
    ''' WinForms needs a single-threaded apartment for its common dialogs and clipboard, so the
    ''' attribute is required on the entry point.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()

        Application.Run(New Main)

    End Sub

    ''' <summary>
    ''' Treats the entire command line as one project path. It derives ProjectDir the same way the
    ''' Open and recent-file handlers do, then loads the project.
    ''' </summary>
    Private Sub ReadCommandLine()

        Dim CommandLine As String = Command()

        ' In VB a string compared with Nothing is treated as an empty string, so this skips an
        ' empty command line as well as a missing one.
        If CommandLine <> Nothing Then
            ' When the command line contains any quote, the first and last characters are dropped,
            ' which assumes the whole path is wrapped in quotes. For example, "C:\P\a.moh" with
            ' quotes becomes C:\P\a.moh.
            If InStr(CommandLine, """") <> 0 Then
                CommandLine = CommandLine.Remove(0, 1)
                CommandLine = CommandLine.Remove(Len(CommandLine) - 1, 1)
            End If
            lProject.ProjectFile = CommandLine
            ' ProjectDir keeps the trailing separator (a backslash, or a slash on this platform),
            ' because relative paths are appended to it directly everywhere. For example,
            ' "C:\P\a.moh" gives "C:\P\". A path without a separator gives an empty ProjectDir.
            lProject.ProjectDir = CommandLine.Substring(0, CommandLine.LastIndexOfAny("\/".ToCharArray()) + 1)
            OpenProject()
        End If

    End Sub

#End Region

#Region " Menus and ToolBar Add / Modify / Remove"

    ''' <summary>
    ''' Runs the save prompt itself and then marks the project as up to date. Close() below raises
    ''' Main_Closing, which would otherwise ask the same question a second time.
    ''' </summary>
    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click

        If Not ProjectFileUpToDate Then
            If MsgBox("Save Project File?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Exit Project") = MsgBoxResult.Yes Then
                SaveProjectFile()
            End If
            ProjectFileUpToDate = True
        End If

        ' Releases the exclusive lock on the project file that OpenProject or SaveProjectFile
        ' took, before the form closes.
        If IsNothing(FS) Then
        Else
            FS.Close()
        End If
        Close()

    End Sub

    ''' <summary>
    ''' After the project dialog returns OK, ProjectDir must end with a separator, because the
    ''' subfolder names are appended to it directly. Missing folders are created and existing ones
    ''' are left alone. Unlike OpenProject, no lock is taken here, and FS is set only at the first
    ''' save.
    ''' </summary>
    Private Sub mnuNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNew.Click

        If lProject.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            If Not System.IO.Directory.Exists(lProject.ProjectDir & "Figures") Then
                System.IO.Directory.CreateDirectory(lProject.ProjectDir & "Figures")
            End If
            If Not System.IO.Directory.Exists(lProject.ProjectDir & "GeneralData") Then
                System.IO.Directory.CreateDirectory(lProject.ProjectDir & "GeneralData")
            End If
            If Not System.IO.Directory.Exists(lProject.ProjectDir & "Temp") Then
                System.IO.Directory.CreateDirectory(lProject.ProjectDir & "Temp")
            End If

            ' Pushes the file onto the top of the four-entry recent list only if it is not already
            ' listed. The fourth entry drops off. For example, with A,B,C,D and new file E, the
            ' list becomes E,A,B,C.
            If lProject.ProjectFile <> mnuRecent1.Text And lProject.ProjectFile <> mnuRecent2.Text And lProject.ProjectFile <> mnuRecent3.Text And lProject.ProjectFile <> mnuRecent4.Text Then
                mnuRecent4.Text = mnuRecent3.Text
                mnuRecent3.Text = mnuRecent2.Text
                mnuRecent2.Text = mnuRecent1.Text
                mnuRecent1.Text = lProject.ProjectFile
            End If

            lProject.TNode.Text = lProject.ProjectName
            TreeView1.Nodes.Add(lProject.TNode)
            TreeView1.Select()

            ' A new project has no saved file yet, so it is marked as changed. Any close or exit
            ' then offers to save.
            ProjectFileUpToDate = False
            CurrentState = State.PreProcessor
            SetMenuStates()

            ' Switches the list view to preprocessor mode with the project node selected, the same
            ' view that Open and the recent-file handlers use.
            mnuPreProc_Click(sender, e)

        End If

    End Sub

    ''' <summary>
    ''' Creates a simulation as a child of the selected project or simulation node, together with
    ''' its folders on disk. The new simulation's PrevID is the selected node's SimulationID, and
    ''' ReadProjectFile uses that value to rebuild the nesting.
    ''' </summary>
    Private Sub mnuInsertSimulation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInsertSimulation.Click

        Dim NewSimulation As New Simulation
        Dim AuxString As String, TreeSimDir As String
        Dim PosChar As Integer
        Dim AuxSim As Simulation

        'Add Simulation Values
        NewSimulation.PrevID = CurrentTreeNode.SimulationID
        ' The new ID is at least one past the current number of simulations, and above every ID
        ' in use. With IDs 1, 2 and 4, the new one gets 5.
        NewSimulation.SimID = Simulations.Count + 1
        For Each AuxSim In Simulations
            If AuxSim.SimID >= NewSimulation.SimID Then NewSimulation.SimID = AuxSim.SimID + 1
        Next
        ' The default name uses the count, not the new SimID, so the two can differ after
        ' deletions. With IDs 1, 2 and 4, the name is Simulation_4 and the ID is 5.
        NewSimulation.txtSimulationName.Text = "Simulation_" & Format(Simulations.Count + 1, "G")

        If NewSimulation.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            'Get Disk SimDir from Tree:
            'Use twice the char "\" so . in disk changes to .. in tree.

            TreeSimDir = TreeView1.SelectedNode.FullPath
            ' FullPath joins node texts with the tree's separator, and simulation node texts equal
            ' their names. Dropping everything up to the first separator removes the project node
            ' and leaves the parent simulation chain. For example, "Proj\SimA" gives SimDir
            ' "SimA\Simulation_2". On the project node there is no separator, so SimDir is just
            ' the name.
            PosChar = TreeSimDir.IndexOf("\")
            If PosChar = -1 Then
                NewSimulation.SimDir = NewSimulation.txtSimulationName.Text
            Else
                NewSimulation.SimDir = TreeSimDir.Substring(PosChar + 1) & "\" & NewSimulation.txtSimulationName.Text
            End If

            AuxString = lProject.ProjectDir & NewSimulation.SimDir

            ' An existing folder is refused so that another simulation's data is not mixed in or
            ' overwritten. The dialog form is disposed and nothing is added.
            If System.IO.Directory.Exists(AuxString) Then
                MsgBox("Directory: " & AuxString & " exists already", MsgBoxStyle.OKOnly, "Error creating Simulation")
                NewSimulation.Dispose()
                Exit Sub
            Else
                ' Creates the simulation folder and its four subfolders. The res folder is where
                ' UpdateListView later looks for RunN result folders. The simulation joins the
                ' collection only after its folders exist.
                System.IO.Directory.CreateDirectory(AuxString)
                System.IO.Directory.CreateDirectory(AuxString & "\data")
                System.IO.Directory.CreateDirectory(AuxString & "\exe")
                System.IO.Directory.CreateDirectory(AuxString & "\res")
                System.IO.Directory.CreateDirectory(AuxString & "\figures")
                Simulations.Add(NewSimulation)
            End If
        Else
            NewSimulation.Dispose()
            Exit Sub
        End If

        NewSimulation.TNode.SimulationID = NewSimulation.SimID
        NewSimulation.TNode.Text = NewSimulation.txtSimulationName.Text

        ' New simulations go at the top of the parent's children. ReadProjectFile also inserts
        ' nested simulations at index 0 when it rebuilds the tree.
        TreeView1.SelectedNode.Nodes.Insert(0, NewSimulation.TNode)
        TreeView1.SelectedNode.Expand()

        ProjectFileUpToDate = False

    End Sub

    ''' <summary>
    ''' Adds a run to the simulation of the selected node. If that node is itself a run, the new run
    ''' chains from it: it takes the father's dates, time step and module flags, and it copies the
    ''' father's data files.
    ''' </summary>
    Private Sub mnuInsertRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInsertRun.Click

        'Get Current Simulation 
        Dim CurrentSim As Simulation
        Dim AuxRun As Run
        Dim RunFather As Run
        Dim Index As Integer
        ' Relies on the loop variable keeping the matching simulation after Exit For. The same
        ' lookup pattern appears in most handlers below.
        For Each CurrentSim In Simulations
            If CurrentSim.SimID = CurrentTreeNode.SimulationID Then Exit For
        Next

        'Get new RunID
        Dim NewRunID As Integer = 0
        Dim ChangedID As Boolean = False
        ' Finds the smallest positive RunID not used in this simulation, so freed IDs are reused.
        ' With runs 1, 2 and 4, the new run gets 3. Simulation IDs work differently and always go
        ' above the highest one.
        Do Until ChangedID = True
            NewRunID = NewRunID + 1
            ChangedID = True
            For Each AuxRun In CurrentSim.Runs
                If AuxRun.RunID = NewRunID Then
                    ChangedID = False
                    Exit For
                End If
            Next
        Loop

        Dim NewRun As New Run(NewRunID, CurrentSim.SimDir, True, CurrentSim.SimulationType)
        Dim AuxModule As MohidModule

        ' A RunID above zero means the selected node is a run, which becomes the father. On a
        ' simulation node, RunFather stays Nothing and the run starts with the Run constructor's
        ' defaults.
        If CurrentTreeNode.RunID > 0 Then

            For Each RunFather In CurrentSim.Runs
                If RunFather.RunID = CurrentTreeNode.RunID Then Exit For
            Next

            ' Loads the father's data file first so that its EndDate, time step and module flags
            ' hold current values before they are copied.
            RunFather.ReadDataFile()

            'Add Run Values if exists a Run existing
            NewRun.StartDate.Value = RunFather.EndDate.Value
            NewRun.EndDate.Value = NewRun.StartDate.Value.AddDays(1)

            NewRun.PrevID = CurrentTreeNode.RunID
            NewRun.txtDT.Text = RunFather.txtDT.Text
            NewRun.chkVariableDT.Checked = RunFather.chkVariableDT.Checked

            ' Copies module activation by index, which assumes both runs build the same module
            ' list in the same order. Run is constructed with the same simulation type for both,
            ' which keeps them aligned.
            For Index = 1 To RunFather.Modules.Count
                CType(NewRun.Modules(Index), MohidModule).InUse = CType(RunFather.Modules(Index), MohidModule).InUse
            Next

        End If

        'Set RunName with Default text
        Select Case ProjectOptions.NameFromDefinition
            ' The naming option only sets the default text in the dialog. The two date formats
            ' give a day, short month and year text, while StartDateMohid gives digits in year,
            ' month, day order with no separators.
            Case ProjectOptions.RunNameTypes.EnterName
                NewRun.txtRunName.Text = "Run_" & Format(NewRun.RunID, "G")
            Case ProjectOptions.RunNameTypes.StartDate
                NewRun.txtRunName.Text = Format(NewRun.StartDate.Value, "dd-MMM-yyyy")
            Case ProjectOptions.RunNameTypes.StartAndEndDate
                NewRun.txtRunName.Text = Format(NewRun.StartDate.Value, "dd-MMM-yyyy") & " to " & Format(NewRun.EndDate.Value, "dd-MMM-yyyy")
            Case ProjectOptions.RunNameTypes.StartDateMohid
                NewRun.txtRunName.Text = Format(NewRun.StartDate.Value, "yyyyMMdd")
            Case Else
                NewRun.txtRunName.Text = "Run_" & Format(NewRun.RunID, "G")
        End Select

        If NewRun.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The run joins the collection before its files are copied. Destination paths come
            ' from the new run's own module DataFile values, so each run keeps separate data
            ' files.
            CurrentSim.Runs.Add(NewRun)

            ' Copy the father files 

            If Not IsNothing(RunFather) Then

                ' Only in-use father modules whose data file exists are copied, and any file
                ' already at the destination is overwritten. Modules are matched by index, as in
                ' the InUse copy above.
                For Index = 1 To RunFather.Modules.Count
                    'Modules in use
                    If CType(RunFather.Modules(Index), MohidModule).InUse Then
                        'file exists?
                        If System.IO.File.Exists(lProject.ProjectDir & CType(RunFather.Modules(Index), MohidModule).DataFile) Then

                            'Dont copy Model Data file
                            If Not CType(RunFather.Modules(Index), MohidModule).BaseName.Equals("Model") Then
                                System.IO.File.Copy(lProject.ProjectDir & CType(RunFather.Modules(Index), MohidModule).DataFile, lProject.ProjectDir & CType(NewRun.Modules(Index), MohidModule).DataFile, True)
                            End If
                        End If
                    End If
                Next
            End If
        Else
            NewRun.Dispose()
            Exit Sub
        End If

        ' The node carries both IDs because selection, deletion and the list view look up the run
        ' through them. Runs are appended to the end of the parent's children.
        NewRun.TNode.Text = NewRun.txtRunName.Text
        NewRun.TNode.SimulationID = CurrentSim.SimID
        NewRun.TNode.RunID = NewRun.RunID

        TreeView1.SelectedNode.Nodes.Add(NewRun.TNode)
        TreeView1.SelectedNode.Expand()

        ProjectFileUpToDate = False

    End Sub

    ''' <summary>
    ''' Deleting a simulation removes it with everything nested under it, with optional file and
    ''' folder deletion. Deleting a run removes it with the runs chained from it. The folder option
    ''' is disabled for runs because a run has no folder of its own here.
    ''' </summary>
    Private Sub mnuDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDelete.Click

        Dim AuxRun As Run
        Dim AuxSimulation As Simulation
        Dim AuxModule As MohidModule

        Dim DeleteDlg As New RemoveItems()


        Select Case CurrentTreeNode.TreeType

            Case myTreeNode.TypeSimulation

                If DeleteDlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' RemoveBrother is False so that only the selected node's subtree goes and its
                    ' sibling simulations stay.
                    RemoveChildSimulations(CurrentTreeNode, False, DeleteDlg.chkDeleteFiles.Checked, DeleteDlg.chkDeleteDir.Checked)
                End If

            Case myTreeNode.TypeData


                DeleteDlg.chkDeleteDir.Enabled = False

                If DeleteDlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    RemoveChildRuns(CurrentTreeNode, False, DeleteDlg.chkDeleteFiles.Checked)
                End If

        End Select

        ProjectFileUpToDate = False


    End Sub

    ''' <summary>
    ''' Recursive removal that works bottom-up. The first child is handled with RemoveBrother True,
    ''' and through NextNode that reaches every child in turn, so the whole subtree goes before the
    ''' node itself. The top call passes False so the node's own siblings survive. Run children are
    ''' handed to RemoveChildRuns.
    ''' </summary>
    Private Sub RemoveChildSimulations(ByVal Currnode As myTreeNode, ByVal RemoveBrother As Boolean, Optional ByVal DeleteFiles As Boolean = False, Optional ByVal DeleteDirs As Boolean = False)

        Dim TNode As myTreeNode
        Dim AuxSimulation As Simulation
        Dim AuxModule As MohidModule
        Dim AuxRun As Run


        'Remove the children Simulations and respective brothers 
        TNode = Currnode.FirstNode

        If Not IsNothing(TNode) Then
            If TNode.TreeType = myTreeNode.TypeSimulation Then
                RemoveChildSimulations(TNode, True, DeleteFiles)
            ElseIf TNode.TreeType = myTreeNode.TypeData Then
                RemoveChildRuns(TNode, True, DeleteFiles)
            End If
        End If

        'Remove the brother Simulations but not its children

        If RemoveBrother Then
            ' The next sibling is read while Currnode is still in the tree. Removing Currnode
            ' first would leave NextNode with nothing to return.
            TNode = Currnode.NextNode
            If Not IsNothing(TNode) Then
                If TNode.TreeType = myTreeNode.TypeSimulation Then
                    RemoveChildSimulations(TNode, True, DeleteFiles)
                ElseIf TNode.TreeType = myTreeNode.TypeData Then
                    RemoveChildRuns(TNode, True, DeleteFiles)
                End If
            End If
        End If

        'Remove the current node 
        Dim Count As Integer = 0

        ' Count tracks the one-based position because Collection.Remove is called by index. Exit
        ' For right after the removal avoids continuing an enumeration over a collection that just
        ' changed.
        For Each AuxSimulation In Simulations

            Count += 1

            If AuxSimulation.SimID = Currnode.SimulationID Then

                ' coleção são 1 a n

                If DeleteDirs Then
                    ' Recursive delete of the simulation folder. Any failure, such as a folder
                    ' that is already gone, is ignored so the in-memory removal still goes ahead.
                    Try
                        System.IO.Directory.Delete(lProject.ProjectDir & AuxSimulation.SimDir, True)
                    Catch Ex As Exception
                        ' folder doesnt exist
                    End Try
                End If

                Simulations.Remove(Count)

                Exit For
            End If
        Next

        '  Removes from treeview simulation node
        If Currnode.TreeType = myTreeNode.TypeSimulation Then Currnode.Remove()

    End Sub

    ''' <summary>
    ''' Same bottom-up scheme as RemoveChildSimulations, applied to runs: first the chained child
    ''' runs with their siblings, then this run's collection entry, and finally its tree node.
    ''' </summary>
    Private Sub RemoveChildRuns(ByVal CurrNode As myTreeNode, ByVal RemoveBrothers As Boolean, Optional ByVal DeleteFiles As Boolean = False)

        Dim AuxSimulation As Simulation
        Dim ChildNode As myTreeNode
        Dim BrotherNode As myTreeNode
        Dim AuxModule As MohidModule

        'get the actual simulation
        For Each AuxSimulation In Simulations
            If AuxSimulation.SimID = CurrNode.SimulationID Then Exit For
        Next


        ' remove children and brothers
        'Remove the children Simulations and respective brothers 
        ChildNode = CurrNode.FirstNode

        If Not IsNothing(ChildNode) Then
            RemoveChildRuns(ChildNode, True, DeleteFiles)
        End If



        'Remove the brother Simulations but not its children

        If RemoveBrothers Then

            BrotherNode = CurrNode.NextNode

            If Not IsNothing(BrotherNode) Then
                RemoveChildRuns(BrotherNode, True, DeleteFiles)
            End If

        End If

        ' remove the current node

        Dim Count As Integer = 0

        Dim AuxRun As Run
        For Each AuxRun In AuxSimulation.Runs

            Count += 1

            If AuxRun.RunID = CurrNode.RunID Then

                ' For each module, tries the data, transient and final files and their
                ' "5"-suffixed result copies. All five deletes share one Try, so an exception
                ' stops the remaining deletes for that module only, and the next module still
                ' runs.
                If DeleteFiles Then
                    For Each AuxModule In AuxRun.Modules
                        Try
                            System.IO.File.Delete(lProject.ProjectDir & AuxModule.DataFile)
                            System.IO.File.Delete(lProject.ProjectDir & AuxModule.TransientFile)
                            System.IO.File.Delete(lProject.ProjectDir & AuxModule.FinalFile)
                            System.IO.File.Delete(lProject.ProjectDir & AuxModule.TransientFile & "5")
                            System.IO.File.Delete(lProject.ProjectDir & AuxModule.FinalFile & "5")
                        Catch Ex As Exception
                        End Try

                    Next
                End If

                AuxSimulation.Runs.Remove(Count)

                Exit For

            End If

        Next

        ' Only run nodes are removed from the tree here. Simulation nodes are removed by
        ' RemoveChildSimulations.
        If CurrNode.TreeType = myTreeNode.TypeData Then CurrNode.Remove()

    End Sub

    ''' <summary>
    ''' BeforeSelect has already saved the text box into the previous item's description, so
    ''' clearing RichTextBox1 here loses nothing. The text box is then loaded with the newly
    ''' selected item's description.
    ''' </summary>
    Private Sub TreeView1_AfterSelect_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect

        Dim AuxRun As Run, CurrentSim As Simulation

        CurrentTreeNode = e.Node
        RichTextBox1.Clear()
        ListView1.Items.Clear()
        Status1.Text = ""

        Select Case CurrentTreeNode.TreeType
            Case myTreeNode.TypeProject
                RichTextBox1.Text = lProject.Description
                Status1.Text = lProject.ProjectName

            Case myTreeNode.TypeSimulation
                For Each CurrentSim In Simulations
                    If CurrentSim.SimID = CurrentTreeNode.SimulationID Then Exit For
                Next
                RichTextBox1.Text = CurrentSim.Description
                Status1.Text = CurrentSim.SimDir
            Case myTreeNode.TypeData
                For Each CurrentSim In Simulations
                    If CurrentSim.SimID = CurrentTreeNode.SimulationID Then Exit For
                Next
                For Each AuxRun In CurrentSim.Runs
                    If AuxRun.RunID = CurrentTreeNode.RunID Then Exit For
                Next

                UpdateListView(CurrentSim, AuxRun)
                RichTextBox1.Text = AuxRun.Description
                Status1.Text = CurrentSim.SimDir & " -> " & AuxRun.txtRunName.Text
        End Select

        SetMenuStates()
    End Sub

    ''' <summary>
    ''' Maps the clicked button to its menu handler by index, so toolbar and menu always take the
    ''' same path.
    ''' </summary>
    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick

        Dim clickedButton As Integer

        clickedButton = ToolBar1.Buttons.IndexOf(e.Button)

        If clickedButton = ToolBar1.Buttons.IndexOf(ToolBarButtonNew) Then
            mnuNew_Click(sender, e)
        ElseIf clickedButton = ToolBar1.Buttons.IndexOf(ToolBarButtonOpen) Then
            mnuOpen_Click(sender, e)
        ElseIf clickedButton = ToolBar1.Buttons.IndexOf(ToolBarButtonClose) Then
            mnuClose_Click(sender, e)
        ElseIf clickedButton = ToolBar1.Buttons.IndexOf(ToolBarButtonSave) Then
            mnuSave_Click(sender, e)
        ElseIf clickedButton = ToolBar1.Buttons.IndexOf(ToolBarButtonInsertSimulation) Then
            mnuInsertSimulation_Click(sender, e)
        ElseIf clickedButton = ToolBar1.Buttons.IndexOf(ToolBarButtonInsertRun) Then
            mnuInsertRun_Click(sender, e)
        ElseIf clickedButton = ToolBar1.Buttons.IndexOf(ToolBarButtonCopy) Then
            mnuCopy_Click(sender, e)
        ElseIf clickedButton = ToolBar1.Buttons.IndexOf(ToolBarButtonPaste) Then
            mnuPaste_Click(sender, e)
        ElseIf clickedButton = ToolBar1.Buttons.IndexOf(ToolBarButtonDelete) Then
            mnuDelete_Click(sender, e)
        ElseIf clickedButton = ToolBar1.Buttons.IndexOf(ToolBarPre) Then
            mnuPreProc_Click(sender, e)
        ElseIf clickedButton = ToolBar1.Buttons.IndexOf(ToolBarPost) Then
            mnuPostProc_Click(sender, e)
        End If

    End Sub

    ''' <summary>
    ''' In preprocessor mode, opens the selected module's dialog or the text editor on its data
    ''' file. In postprocessor mode, opens a module's result file in the post-processor, or opens a
    ''' res-folder file in the time-series editor.
    ''' </summary>
    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick

        Dim AuxModule As MohidModule
        Dim AuxRun As Run
        Dim CurrentSim As Simulation
        Dim ProcessEditor As New System.Diagnostics.Process
        Dim FullPath As String

        Dim MohidPostAlreadyRunning As Boolean
        Dim MohidPostWindowHandle As Integer
        Dim AuxOutData As OutData
        Dim WMessage As Integer, WParameter As Integer

        'Get Current Simulation and Run
        For Each CurrentSim In Simulations
            If CurrentSim.SimID = CurrentTreeNode.SimulationID Then Exit For
        Next
        For Each AuxRun In CurrentSim.Runs
            If AuxRun.RunID = CurrentTreeNode.RunID Then Exit For
        Next

        Select Case CurrentState
            Case State.PreProcessor
                For Each AuxModule In AuxRun.Modules
                    ' Only the first selected item is used. Module rows are matched on BaseName,
                    ' which is the text of column 0.
                    If ListView1.SelectedItems(0).Text.Equals(AuxModule.BaseName) Then

                        ' Modules without a dialog form always open in the text editor, whatever
                        ' the option says. The path is quoted so that spaces in ProjectDir survive
                        ' as one argument.
                        If ProjectOptions.OpenMethod = ProjectOptions.OpenMethods.ShowDialog Then
                            If Not IsNothing(AuxModule.DlgForm) Then
                                If AuxModule.DlgForm.ShowDialog() = DialogResult.OK Then
                                    'Model file is a special case
                                    If AuxModule.BaseName = "Model" Then
                                        TreeView1.SelectedNode.Text = AuxRun.txtRunName.Text
                                    End If
                                    ProjectFileUpToDate = False
                                End If
                            Else
                                ProcessEditor.StartInfo.FileName = lOptions.TextEditor
                                ProcessEditor.StartInfo.Arguments = """" & lProject.ProjectDir & AuxModule.DataFile & """"
                                ProcessEditor.StartInfo.WindowStyle = ProcessWindowStyle.Normal
                                ProcessEditor.Start()
                            End If
                        Else        'Open with Text File Editor
                            ProcessEditor.StartInfo.FileName = lOptions.TextEditor
                            ProcessEditor.StartInfo.Arguments = """" & lProject.ProjectDir & AuxModule.DataFile & """"
                            ProcessEditor.StartInfo.WindowStyle = ProcessWindowStyle.Normal
                            ProcessEditor.Start()
                        End If
                        Exit For
                    End If
                Next
                ' Refreshes the list so that the modified time in column 2 reflects any save made
                ' in the dialog.
                UpdateListView(CurrentSim, AuxRun)

            Case State.PostProcessor

                FullPath = "MOHID Post Processor"

                ' The window is searched by title only. A result of zero means no such window is
                ' open, and then a new process is started instead.
                MohidPostWindowHandle = FindWindow(Nothing, FullPath)
                WMessage = &H111
                WParameter = 49700

                ' Despite its name, this flag becomes True when the selected row matches a module.
                ' Rows that match no module come from the res folder and go to the time-series
                ' editor below.
                MohidPostAlreadyRunning = False

                For Each AuxModule In AuxRun.Modules

                    If ListView1.SelectedItems(0).Text.Equals(AuxModule.BaseName) Then
                        MohidPostAlreadyRunning = True

                        ' The result file is the transient file name plus "5", the same path
                        ' UpdateListView uses when it decides which modules to list.
                        FullPath = lProject.ProjectDir & AuxModule.TransientFile & "5"

                        If System.IO.File.Exists(FullPath) Then
                            If MohidPostWindowHandle = 0 Then

                                If System.IO.File.Exists(lOptions.MohidPost) Then
                                    ProcessEditor.StartInfo.FileName = lOptions.MohidPost
                                    ProcessEditor.StartInfo.Arguments = """" & FullPath & """"
                                    ProcessEditor.StartInfo.WindowStyle = ProcessWindowStyle.Normal
                                    ProcessEditor.Start()
                                Else
                                    MsgBox("File " & lOptions.MohidPost & " does not exists", MsgBoxStyle.Critical, "Warning")
                                End If

                            Else
                                'Open the MohidTemp file in MOhidPostProcess dir
                                AuxOutData = New OutData(lOptions.MohidPost.Substring(0, lOptions.MohidPost.LastIndexOf("\")) & "\MohidTemp.dat")
                                ' Hands the path to the already open window by writing it into a
                                ' temp data file in the folder of the configured executable, cut
                                ' at its last backslash. For C:\Tools\post.exe, the file is
                                ' C:\Tools\MohidTemp.dat. Finish runs before SendMessage so the
                                ' line is written before the window is prompted.
                                AuxOutData.WriteDataLine(FullPath)
                                AuxOutData.Finish()
                                SendMessage(MohidPostWindowHandle, WMessage, WParameter, 0)
                            End If
                        Else
                            MsgBox("File does not exists" & Chr(13) & FullPath, MsgBoxStyle.Information, "Information")
                        End If
                    End If

                Next

                ' Column 1 of res-folder rows holds a path relative to ProjectDir, as
                ' UpdateListView stores it.
                If Not MohidPostAlreadyRunning Then
                    ' check if timeserieeditor exists
                    If System.IO.File.Exists(lOptions.MohidTimeSeriesEditor) Then
                        ProcessEditor.StartInfo.FileName = lOptions.MohidTimeSeriesEditor
                        ProcessEditor.StartInfo.Arguments = """" & lProject.ProjectDir & ListView1.SelectedItems(0).SubItems(1).Text & """"
                        ProcessEditor.StartInfo.WindowStyle = ProcessWindowStyle.Normal
                        ProcessEditor.Start()
                    Else
                        MsgBox("File " & lOptions.MohidTimeSeriesEditor & " does not exists", MsgBoxStyle.Critical, "Warning")
                    End If
                End If
        End Select

    End Sub


#End Region

#Region " Project File operations "

    Private Sub mnuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSave.Click
        SaveProjectFile()
    End Sub

    ''' <summary>
    ''' ProjectDir keeps the trailing separator, exactly as in ReadCommandLine. After loading, the
    ''' view switches to preprocessor mode.
    ''' </summary>
    Private Sub mnuOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOpen.Click

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            If OpenFileDialog1.FileName = "" Then
                Exit Sub
            Else
                lProject.ProjectFile = OpenFileDialog1.FileName
                lProject.ProjectDir = OpenFileDialog1.FileName.Substring(0, OpenFileDialog1.FileName.LastIndexOfAny("\/".ToCharArray()) + 1)
                OpenProject()
                mnuPreProc_Click(sender, e)
            End If
        Else
            'Result Cancel
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Loads lProject.ProjectFile: it checks the file exists, probes for an exclusive lock, makes a
    ''' .bak copy, reads the file, locks it through FS, updates the recent list, and rebuilds the
    ''' tree in the old or the new format.
    ''' </summary>
    Private Sub OpenProject()

        Dim LockError As Boolean, Ex As System.Exception
        Dim TempString As String

        'Project File Exists?

        If System.IO.File.Exists(lProject.ProjectFile) Then
        Else
            MsgBox("Project File does not exists", MsgBoxStyle.OKOnly Or MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If

        'Test if project opened
        LockError = False

        ' The probe opens with FileShare.None and closes at once. It fails if any process holds
        ' the file open, including this window's own FS when the same project is already open, and
        ' the open is then abandoned after showing the message.
        Try
            Dim AFS As New System.IO.FileStream(lProject.ProjectFile, IO.FileMode.OpenOrCreate, IO.FileAccess.ReadWrite, IO.FileShare.None)
            AFS.Close()
        Catch Ex
            LockError = True
            MsgBox(Ex.Message)
        End Try

        If LockError = True Then Exit Sub

        'Create Bak file
        System.IO.File.Copy(lProject.ProjectFile, lProject.ProjectFile.Replace(".moh", ".bak"), True)

        'Create new DatafileAux 
        Dim Datafile As New EnterData(lProject.ProjectFile)

        'Lock Project File
        Dim NewFS As New System.IO.FileStream(lProject.ProjectFile, IO.FileMode.OpenOrCreate, IO.FileAccess.ReadWrite, IO.FileShare.None)
        ' EnterData is created before this lock, so the file is read while it is still shareable.
        ' From here on the file cannot be opened elsewhere, which is why SaveProjectFile closes FS
        ' before deleting and rewriting it.
        FS = NewFS

        ' Same recent-list update as in mnuNew_Click: push only when the file is not already
        ' listed.
        If lProject.ProjectFile <> mnuRecent1.Text And lProject.ProjectFile <> mnuRecent2.Text And lProject.ProjectFile <> mnuRecent3.Text And lProject.ProjectFile <> mnuRecent4.Text Then
            mnuRecent4.Text = mnuRecent3.Text
            mnuRecent3.Text = mnuRecent2.Text
            mnuRecent2.Text = mnuRecent1.Text
            mnuRecent1.Text = lProject.ProjectFile
        End If

        TreeView1.Nodes.Clear()

        ' Reads the version key at scope 1, meaning the whole file.
        Datafile.GetDataStr("PROJECT_VERSION", TempString, 1)

        ' Version "1" is the old flat format. It is imported and then has to be saved under a new
        ' name. FS is closed first so that SaveProjectFile can take a fresh lock on the new file.
        ' Cancelling leaves the tree loaded but skips the state change below.
        If TempString = "1" Then
            ImportOldProject(Datafile)
            MsgBox("You have to save the project file in a new file format", MsgBoxStyle.OKOnly Or MsgBoxStyle.Information, "Information")
            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                If SaveFileDialog1.FileName = "" Then
                    Exit Sub
                Else
                    If Not IsNothing(FS) Then FS.Close()
                    lProject.ProjectFile = SaveFileDialog1.FileName
                    SaveProjectFile()
                End If
            Else
                'Result Cancel
                Exit Sub
            End If
        Else
            ' Any other value, including a missing key, is read as the current format. It is not
            ' flagged as changed, because memory now matches the file.
            ReadProjectFile(Datafile)
            ProjectFileUpToDate = True
        End If

        CurrentState = State.PreProcessor
        SetMenuStates()

        Exit Sub

    End Sub

    ''' <summary>
    ''' Reads the old format. There is no nesting of simulations, each simulation's folder is its
    ''' name, and every module is marked in use, because that format stores no ACTIVE keys.
    ''' </summary>
    Private Sub ImportOldProject(ByVal DataF As EnterData)

        Dim NewSimulation As Simulation
        Dim NewModule As MohidModule, NewRun, FatherRun As Run
        Dim NewRunID As Integer, FatherRunID As Integer
        Dim FoundSimulation As Boolean, FoundRun As Boolean, ExtractError As Boolean

        DataF.GetDataStr("PROJECT_NAME", lProject.ProjectName)
        DataF.GetDataStr("BATCH_FILE", lProject.BatchFile)

        lProject.TNode.Text = lProject.ProjectName
        TreeView1.Nodes.Add(lProject.TNode)

        'Search Simulations in file
        'First Brute Force

        FoundSimulation = True
        ' The loop relies on each ExtractBlockFromBuffer call moving on to the next simulation
        ' block and clearing FoundSimulation once none remain. The inner run loop works the same
        ' way with ExtractBlockFromBlock.
        Do
            DataF.ExtractBlockFromBuffer("<BeginSimulation>", "<EndSimulation>", FoundSimulation)

            If FoundSimulation Then

                NewSimulation = New Simulation

                DataF.GetDataStr("SIMULATION_NAME", NewSimulation.txtSimulationName.Text, 2)
                ' The last GetDataStr argument follows the nesting of the current extraction: 1 is
                ' the whole file, 2 is the current simulation block, and 3 is the current run
                ' block inside it.
                DataF.GetDataStr("SIMULATION_ID", NewSimulation.SimID, 2)
                DataF.GetDataStr("BATHYMETRY", NewSimulation.txtBathymetry.Text, 2)
                DataF.GetDataStr("TIDAL_FILE", NewSimulation.txtTidal.Text, 2)
                'Simulation dir is simulation name (old project file format is flat)
                NewSimulation.SimDir = NewSimulation.txtSimulationName.Text
                Simulations.Add(NewSimulation)

                NewSimulation.TNode.Text = NewSimulation.txtSimulationName.Text
                NewSimulation.TNode.SimulationID = NewSimulation.SimID
                lProject.TNode.Nodes.Add(NewSimulation.TNode)

                FoundRun = True
                Do
                    DataF.ExtractBlockFromBlock("<BeginRun>", "<EndRun>", FoundRun)

                    If FoundRun Then

                        'Run ID
                        DataF.GetDataStr("RUN_ID", NewRunID, 3)
                        'Create new Run in Collection
                        NewRun = New Run(NewRunID, NewSimulation.SimDir, False, NewSimulation.SimulationType)
                        'Get Run Values
                        DataF.GetDataStr("RUN_NAME", NewRun.txtRunName.Text, 3)
                        DataF.GetDataStr("FATHER_RUN_ID", FatherRunID, 3)
                        NewRun.PrevID = FatherRunID

                        For Each NewModule In NewRun.Modules
                            NewModule.InUse = True
                            DataF.GetDataStr("DATA_" & NewModule.BaseName.ToUpper(), NewModule.DataFile, 3)
                            DataF.GetDataStr("FINAL_" & NewModule.BaseName.ToUpper(), NewModule.FinalFile, 3)
                            DataF.GetDataStr("TRANS_" & NewModule.BaseName.ToUpper(), NewModule.TransientFile, 3)
                        Next

                        NewSimulation.Runs.Add(NewRun)

                        NewRun.TNode.Text = NewRun.txtRunName.Text
                        NewRun.TNode.RunID = NewRun.RunID
                        NewRun.TNode.SimulationID = NewSimulation.SimID

                        ' A father ID of zero places the run under its simulation. Any other value
                        ' looks the father up among runs already read, so the file must list a
                        ' father before its children.
                        If FatherRunID = 0 Then
                            'Put as child of the Simulation
                            NewSimulation.TNode.Nodes.Add(NewRun.TNode)
                        Else
                            'Put as child of the run with Run.RunID=FatherRunID

                            Dim CurrentRun As Run
                            For Each CurrentRun In NewSimulation.Runs
                                If CurrentRun.RunID = FatherRunID Then
                                    FatherRun = CurrentRun
                                    Exit For
                                End If
                            Next

                            FatherRun.TNode.Nodes.Add(NewRun.TNode)
                        End If
                    End If
                Loop Until Not FoundRun
            End If
        Loop Until Not FoundSimulation

        Exit Sub

    End Sub

    ''' <summary>
    ''' Rewrites the whole project file from memory, then locks it again. GetDescription runs first
    ''' so that text still being edited in RichTextBox1 is saved too.
    ''' </summary>
    Private Sub SaveProjectFile()

        Dim AuxRun As Run
        Dim AuxSim As Simulation
        Dim AuxModule As MohidModule
        Dim OutFile As OutData

        GetDescription()

        If System.IO.File.Exists(lProject.ProjectFile) Then
            ' FS holds the file with FileShare.None, so it must be closed before the delete and
            ' the rewrite can succeed.
            If IsNothing(FS) Then
            Else
                FS.Close()
            End If
            System.IO.File.Delete(lProject.ProjectFile)
        End If

        OutFile = New OutData(lProject.ProjectFile)

        ' Writes version "2", so OpenProject reads this file with ReadProjectFile and not the
        ' old-format importer.
        OutFile.WriteDataLine("PROJECT_VERSION", "2")
        OutFile.WriteDataLine("PROJECT_NAME", lProject.ProjectName)
        WriteDescription(OutFile, lProject.Description)

        ' Simulations are written in collection order, where a parent always comes before the
        ' simulations nested in it. ReadProjectFile depends on that order to find a FATHER_ID that
        ' has already been read.
        For Each AuxSim In Simulations
            OutFile.WriteDataLine("<BeginSimulation>")
            OutFile.WriteDataLine("SIMULATION_NAME", AuxSim.txtSimulationName.Text)
            OutFile.WriteDataLine("SIMULATION_ID", AuxSim.SimID)
            OutFile.WriteDataLine("SIMULATION_DIR", AuxSim.SimDir)
            OutFile.WriteDataLine("FATHER_ID", AuxSim.PrevID)
            OutFile.WriteDataLine("BATHYMETRY", AuxSim.txtBathymetry.Text)
            ' The type is stored as its integer value. TIDAL_FILE is written only for the water
            ' type, and ReadProjectFile reads it back under the same condition.
            OutFile.WriteDataLine("SIMULATION_TYPE", CInt(AuxSim.SimulationType))
            If AuxSim.SimulationType = Simulation.SimulationTypes.MohidWater Then
                OutFile.WriteDataLine("TIDAL_FILE", AuxSim.txtTidal.Text)
            End If

            WriteDescription(OutFile, AuxSim.Description)

            'Write the Timeseries to create post processing
            Dim CurrentItem As ListViewItem
            ' The post-processing lists are saved from each simulation's dialogs: one block per
            ' time series, per image with its file, destination folder and checked flag, and per
            ' tidal chart.
            For Each CurrentItem In AuxSim.DlgTimeSeriesToCreate.ListView1.Items
                OutFile.WriteDataLine("<BeginTimeSerie>")
                OutFile.WriteDataLine("FILE_TSS", CurrentItem.Text)
                OutFile.WriteDataLine("<EndTimeSerie>")
            Next

            'Write the Images to create post processing
            For Each CurrentItem In AuxSim.DlgImagesToCreate.ListView1.Items
                OutFile.WriteDataLine("<BeginImages>")
                OutFile.WriteDataLine("FILE_IMS", CurrentItem.Text)
                OutFile.WriteDataLine("FILE_DSD", CurrentItem.SubItems(1).Text)
                OutFile.WriteDataLine("DEST_DIR", CurrentItem.SubItems(2).Text)
                OutFile.WriteDataLine("CHECKED", CurrentItem.Checked)
                OutFile.WriteDataLine("<EndImages>")
            Next

            'Write the Tidal Charts to create post processing

            For Each CurrentItem In AuxSim.DlgTidalChartsToCreate.ListView1.Items
                OutFile.WriteDataLine("<BeginTidalChart>")
                OutFile.WriteDataLine("FILE_CHART", CurrentItem.Text)
                OutFile.WriteDataLine("<EndTidalChart>")
            Next

            ' Runs are written in insertion order. A chained run can only be created after its
            ' father exists, so fathers come first, as the reader expects.
            For Each AuxRun In AuxSim.Runs
                With OutFile
                    .WriteDataLine("<BeginRun>")
                    .WriteDataLine("RUN_NAME", AuxRun.txtRunName.Text)
                    .WriteDataLine("RUN_ID", AuxRun.RunID)
                    .WriteDataLine("FATHER_RUN_ID", AuxRun.PrevID)
                    WriteDescription(OutFile, AuxRun.Description)
                    For Each AuxModule In AuxRun.Modules
                        ' ACTIVE keys exist only in version 2 files, which is why ImportOldProject
                        ' sets every module to in use.
                        .WriteDataLine("ACTIVE_" & AuxModule.BaseName.ToUpper(), AuxModule.InUse)
                        .WriteDataLine("DATA_" & AuxModule.BaseName.ToUpper(), AuxModule.DataFile)
                        .WriteDataLine("FINAL_" & AuxModule.BaseName.ToUpper(), AuxModule.FinalFile)
                        .WriteDataLine("TRANS_" & AuxModule.BaseName.ToUpper(), AuxModule.TransientFile)
                    Next
                    .WriteDataLine("<EndRun>")
                End With
            Next

            OutFile.WriteDataLine("<EndSimulation>")

        Next

        ' OutData finishes before the new FileStream opens the file, so the lock is taken on the
        ' completed file, and the project counts as saved from this point.
        OutFile.Finish()
        ProjectFileUpToDate = True

        'Lock Project File
        Dim AFS As New System.IO.FileStream(lProject.ProjectFile, IO.FileMode.OpenOrCreate, IO.FileAccess.ReadWrite, IO.FileShare.None)
        FS = AFS


    End Sub

    ''' <summary>
    ''' Writes a description as one line per LF-separated part between tags, and ReadDescription
    ''' rejoins the lines with Chr(10). For example, "a" LF "b" becomes two lines, and an empty
    ''' description becomes a single empty line.
    ''' </summary>
    Private Sub WriteDescription(ByVal DataFile As OutData, ByVal Description As String)

        Dim Lines() As String = Description.Split(Microsoft.VisualBasic.vbLf)
        DataFile.WriteDataLine("<BeginDescription>")
        For Each Line As String In Lines
            DataFile.WriteDataLine(Line)
        Next
        DataFile.WriteDataLine("<EndDescription>")

    End Sub

    ''' <summary>
    ''' Reads the version 2 format into the Simulations collection and the tree. Each simulation is
    ''' placed under the project or under its parent simulation, and each run under its simulation
    ''' or its father run. The simulation's post-processing lists are filled in the same pass.
    ''' </summary>
    Private Sub ReadProjectFile(ByVal DataF As EnterData)

        Dim NewSimulation As Simulation
        Dim NewModule As MohidModule, NewRun, FatherRun As Run
        Dim NewRunID As Integer, FatherRunID As Integer
        Dim FoundSimulation As Boolean, FoundRun As Boolean
        Dim sID As Integer, sDir, sBathymetry, sFather As String
        Dim FoundModel, FoundTimeSeries, FoundImages, FoundTidalCharts As Boolean
        Dim dDescription, dFileIms, dFileDSD, dDestDir As String
        Dim CHECKED As Boolean, FoundFlag As Integer
        Dim CurrentItem As ListViewItem, TimeSerieItem As ListViewItem, ImagesItem As ListViewItem, TidalChartItem As ListViewItem

        DataF.GetDataStr("PROJECT_NAME", lProject.ProjectName)
        DataF.GetDataStr("BATCH_FILE", lProject.BatchFile)
        ' Reads the project description at scope 1, the whole buffer.
        ReadDescription(DataF, lProject.Description, 1)

        lProject.TNode.Text = lProject.ProjectName
        TreeView1.Nodes.Add(lProject.TNode)

        'Search Simulations in file
        'First Brute Force

        FoundSimulation = True
        Do
            DataF.ExtractBlockFromBuffer("<BeginSimulation>", "<EndSimulation>", FoundSimulation)

            If FoundSimulation Then

                NewSimulation = New Simulation

                DataF.GetDataStr("SIMULATION_NAME", NewSimulation.txtSimulationName.Text, 2)
                DataF.GetDataStr("SIMULATION_ID", NewSimulation.SimID, 2)
                DataF.GetDataStr("BATHYMETRY", NewSimulation.txtBathymetry.Text, 2)
                DataF.GetDataStr("SIMULATION_DIR", NewSimulation.SimDir, 2)
                DataF.GetDataStr("FATHER_ID", NewSimulation.PrevID, 2)

                'Simulation Type comes after version 1
                'Use FoundFlag to test if found
                DataF.GetDataStr("SIMULATION_TYPE", NewSimulation.SimulationType, 2, FoundFlag)
                ' FoundFlag is zero when the key is absent, as in files written before simulation
                ' types existed. Those files default to the water type, which also makes the tidal
                ' file below get read.
                If FoundFlag = 0 Then NewSimulation.SimulationType = Simulation.SimulationTypes.MohidWater

                If NewSimulation.SimulationType = Simulation.SimulationTypes.MohidWater Then
                    DataF.GetDataStr("TIDAL_FILE", NewSimulation.txtTidal.Text, 2)
                End If

                ReadDescription(DataF, NewSimulation.Description, 2)

                Simulations.Add(NewSimulation)
                Status1.Text = NewSimulation.txtSimulationName.Text

                NewSimulation.TNode.Text = NewSimulation.txtSimulationName.Text
                NewSimulation.TNode.SimulationID = NewSimulation.SimID

                ' A PrevID of zero means a top-level simulation. Otherwise the parent is searched
                ' among simulations already added, so the parent must appear earlier in the file.
                ' Nested simulations go at index 0, as in mnuInsertSimulation_Click.
                If NewSimulation.PrevID = 0 Then
                    'Put as child of the Project
                    lProject.TNode.Nodes.Add(NewSimulation.TNode)
                Else
                    'Put as child of the Simulation that have Sim.ID = Sim.Prev
                    Dim CurrentSim As Simulation
                    For Each CurrentSim In Simulations
                        If CurrentSim.SimID = NewSimulation.PrevID Then Exit For
                    Next

                    CurrentSim.TNode.Nodes.Insert(0, NewSimulation.TNode)
                End If


                'Add Timeseries to Create Post Processing
                FoundTimeSeries = True
                ' Each of the three list loops walks its own kind of block inside the current
                ' simulation, until ExtractBlockFromBlock reports no more blocks.
                Do
                    DataF.ExtractBlockFromBlock("<BeginTimeSerie>", "<EndTimeSerie>", FoundTimeSeries)
                    If FoundTimeSeries Then

                        TimeSerieItem = New ListViewItem

                        DataF.GetDataStr("FILE_TSS", TimeSerieItem.Text)

                        NewSimulation.DlgTimeSeriesToCreate.ListView1.Items.Add(TimeSerieItem)

                    End If
                Loop Until Not FoundTimeSeries

                'Add Images to Create Post Processing
                FoundImages = True
                Do
                    DataF.ExtractBlockFromBlock("<BeginImages>", "<EndImages>", FoundImages)

                    If FoundImages Then
                        DataF.GetDataStr("FILE_IMS", dFileIms, 3)
                        DataF.GetDataStr("FILE_DSD", dFileDSD, 3)
                        DataF.GetDataStr("DEST_DIR", dDestDir, 3)
                        ' Image blocks are read with scope 3 because they sit one level inside the
                        ' simulation block. CHECKED goes through GetDataLog because it is a
                        ' Boolean.
                        DataF.GetDataLog("CHECKED", CHECKED, 3, FoundFlag)
                        'default to true for old projects
                        If FoundFlag = 0 Then CHECKED = True

                        ImagesItem = New ListViewItem

                        ImagesItem.Text = dFileIms
                        ImagesItem.SubItems.Add(dFileDSD)
                        ImagesItem.SubItems.Add(dDestDir)
                        ImagesItem.Checked = CHECKED

                        NewSimulation.DlgImagesToCreate.ListView1.Items.Add(ImagesItem)

                    End If
                Loop Until Not FoundImages

                'Add Tidal Chart to Create Post Processing

                FoundTidalCharts = True
                Do
                    DataF.ExtractBlockFromBlock("<BeginTidalChart>", "<EndTidalChart>", FoundTidalCharts)
                    If FoundTidalCharts Then

                        TidalChartItem = New ListViewItem

                        DataF.GetDataStr("FILE_CHART", TidalChartItem.Text)

                        NewSimulation.DlgTidalChartsToCreate.ListView1.Items.Add(TidalChartItem)

                    End If
                Loop Until Not FoundTidalCharts


                FoundRun = True
                Do

                    DataF.ExtractBlockFromBlock("<BeginRun>", "<EndRun>", FoundRun)

                    If FoundRun Then

                        'Run ID
                        DataF.GetDataStr("RUN_ID", NewRunID, 3)

                        'Create new Run in Collection
                        NewRun = New Run(NewRunID, NewSimulation.SimDir, False, NewSimulation.SimulationType)

                        'Get Run Values
                        DataF.GetDataStr("RUN_NAME", NewRun.txtRunName.Text, 3)
                        DataF.GetDataStr("FATHER_RUN_ID", NewRun.PrevID, 3)

                        ReadDescription(DataF, NewRun.Description, 3)

                        ' The status bar shows each simulation and run as it is read, as progress
                        ' during a long load.
                        Status1.Text = NewSimulation.txtSimulationName.Text & "\" & NewRun.txtRunName.Text

                        For Each NewModule In NewRun.Modules
                            DataF.GetDataLog("ACTIVE_" & NewModule.BaseName.ToUpper(), NewModule.InUse, 3)
                            DataF.GetDataStr("DATA_" & NewModule.BaseName.ToUpper(), NewModule.DataFile, 3)
                            DataF.GetDataStr("FINAL_" & NewModule.BaseName.ToUpper(), NewModule.FinalFile, 3)
                            DataF.GetDataStr("TRANS_" & NewModule.BaseName.ToUpper(), NewModule.TransientFile, 3)
                        Next

                        NewSimulation.Runs.Add(NewRun)

                        NewRun.TNode.Text = NewRun.txtRunName.Text
                        NewRun.TNode.RunID = NewRun.RunID
                        NewRun.TNode.SimulationID = NewSimulation.SimID

                        ' Run placement mirrors ImportOldProject: zero goes under the simulation,
                        ' and anything else goes under an earlier run with that ID.
                        If NewRun.PrevID = 0 Then
                            'Put as child of the Simulation 
                            NewSimulation.TNode.Nodes.Add(NewRun.TNode)
                        Else
                            'Put as child of the run with Run.RunID=FatherRunID right!
                            Dim CurrentRun As Run
                            For Each CurrentRun In NewSimulation.Runs
                                If CurrentRun.RunID = NewRun.PrevID Then Exit For
                            Next

                            CurrentRun.TNode.Nodes.Add(NewRun.TNode)
                        End If

                    End If
                Loop Until Not FoundRun

            End If
        Loop Until Not FoundSimulation

    End Sub

    Private Sub ReadDescription(ByVal DataFile As EnterData, ByRef Description As String, ByVal ExtractType As Integer)

        Dim LineI As String
        Dim BufferLimitAima As Integer, BufferLimitAbela As Integer
        Dim LineIndex As Integer, FoundBlock As Boolean

        ' When the block is missing, the result is "". When the block exists but has no lines
        ' between its tags, the loop never runs and Description stays Nothing.
        Description = Nothing
        Select Case ExtractType
            Case 1
                DataFile.ExtractBlockFromBuffer("<BeginDescription>", "<EndDescription>", FoundBlock)
                If FoundBlock Then
                    DataFile.GetReadingLimits(BufferLimitAima, BufferLimitAbela, 2)
                    For LineIndex = BufferLimitAima + 1 To BufferLimitAbela - 1
                        DataFile.GetFullLine(LineIndex, LineI)
                        If IsNothing(Description) Then
                            Description = LineI
                        Else
                            Description = Description & Chr(10) & LineI
                        End If
                    Next
                Else
                    Description = ""
                End If
            Case 2
                DataFile.ExtractBlockFromBlock("<BeginDescription>", "<EndDescription>", FoundBlock)
                If FoundBlock Then
                    DataFile.GetReadingLimits(BufferLimitAima, BufferLimitAbela, 3)
                    For LineIndex = BufferLimitAima + 1 To BufferLimitAbela - 1
                        DataFile.GetFullLine(LineIndex, LineI)
                        If IsNothing(Description) Then
                            Description = LineI
                        Else
                            Description = Description & Chr(10) & LineI
                        End If
                    Next
                Else
                    Description = ""
                End If
            Case 3
                DataFile.ExtractBlockFromBlockFromBlock("<BeginDescription>", "<EndDescription>", FoundBlock)
                If FoundBlock Then
                    DataFile.GetReadingLimits(BufferLimitAima, BufferLimitAbela, 4)
                    For LineIndex = BufferLimitAima + 1 To BufferLimitAbela - 1
                        DataFile.GetFullLine(LineIndex, LineI)
                        If IsNothing(Description) Then
                            Description = LineI
                        Else
                            Description = Description & Chr(10) & LineI
                        End If
                    Next
                Else
                    Description = ""
                End If
        End Select

    End Sub


#End Region

#Region " Menu state "

    ''' <summary>
    ''' Restores window layout and recent files from the registry with fallback defaults, opens a
    ''' project given on the command line, then shows the splash dialog modally.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' GetSetting returns the given default string when a key has never been saved.
        ' Main_Closing writes these same keys back on exit.
        Me.Top = GetSetting("Mohid GUI", "Startup", "Top", "0")
        Me.Left = GetSetting("Mohid GUI", "Startup", "Left", "0")
        Me.Width = GetSetting("Mohid GUI", "Startup", "Width", "500")
        Me.Height = GetSetting("Mohid GUI", "Startup", "Height", "400")
        TreeView1.Width = GetSetting("Mohid GUI", "Startup", "TreeWidth", "200")
        ListView1.Height = GetSetting("Mohid GUI", "Startup", "ListHeight", "200")

        mnuRecent1.Text = GetSetting("Mohid GUI", "Recent", "File1", "")
        mnuRecent2.Text = GetSetting("Mohid GUI", "Recent", "File2", "")
        mnuRecent3.Text = GetSetting("Mohid GUI", "Recent", "File3", "")
        mnuRecent4.Text = GetSetting("Mohid GUI", "Recent", "File4", "")

        ReadCommandLine()

        Dim AboutDlg As New Splash()
        AboutDlg.ShowDialog()

    End Sub

    ''' <summary>
    ''' Yes saves, which reopens FS, and then FS is closed. No discards the edits. Cancel leaves the
    ''' project open. FS is closed again below to cover the case where there were no unsaved
    ''' changes.
    ''' </summary>
    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click

        If Not ProjectFileUpToDate Then
            Select Case MsgBox("Save Project File?", MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question, "Exit Project")
                Case MsgBoxResult.Yes
                    SaveProjectFile()
                    FS.Close()
                Case MsgBoxResult.No
                    ProjectFileUpToDate = True
                    If Not IsNothing(FS) Then FS.Close()
                Case MsgBoxResult.Cancel
                    Exit Sub
            End Select
        End If

        If Not IsNothing(FS) Then FS.Close()

        Dim CurrentSim As Simulation
        ' Each pass removes the first simulation with its whole subtree, so the count drops on
        ' every pass until the collection is empty. The tree is then cleared of the remaining
        ' project node.
        While Simulations.Count >= 1
            CurrentSim = Simulations(1)
            RemoveChildSimulations(CurrentSim.TNode, False, False)
        End While

        TreeView1.Nodes.Clear()

        CurrentState = State.None
        SetMenuStates()
    End Sub

    ''' <summary>
    ''' Shows the properties dialog of the selected item. The project's browse button is disabled
    ''' and simulation names are read-only, because the existing directory paths were built from
    ''' them. The project is flagged as changed whatever the dialog returns.
    ''' </summary>
    Private Sub mnuProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuProperties.Click

        Dim AuxSimulation As Simulation, AuxRun As Run

        If Not IsNothing(CurrentTreeNode) Then

            Select Case CurrentTreeNode.TreeType
                Case myTreeNode.TypeProject
                    lProject.ButtonBrowse.Enabled = False
                    lProject.ShowDialog(Me)
                Case myTreeNode.TypeSimulation

                    For Each AuxSimulation In Simulations
                        If AuxSimulation.SimID = CurrentTreeNode.SimulationID Then Exit For
                    Next

                    ' dont allow simulation name change
                    AuxSimulation.txtSimulationName.ReadOnly = True
                    AuxSimulation.ShowDialog(Me)

                Case myTreeNode.TypeData

                    For Each AuxSimulation In Simulations
                        If AuxSimulation.SimID = CurrentTreeNode.SimulationID Then Exit For
                    Next
                    For Each AuxRun In AuxSimulation.Runs
                        If AuxRun.RunID = CurrentTreeNode.RunID Then Exit For
                    Next

                    ' The tree text and the list are refreshed from the run after its dialog
                    ' closes, since the name or the module flags may have changed.
                    AuxRun.ShowDialog(Me)
                    AuxRun.TNode.Text = AuxRun.txtRunName.Text
                    UpdateListView(AuxSimulation, AuxRun)
            End Select

            ProjectFileUpToDate = False
        End If

    End Sub

    ''' <summary>
    ''' Column 1 shows module data files in this mode. The list is rebuilt only when a run node is
    ''' selected.
    ''' </summary>
    Private Sub mnuPreProc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPreProc.Click

        Dim AuxSimulation As Simulation
        Dim AuxRun As Run

        CurrentState = State.PreProcessor

        ListView1.Columns.Item(1).Text = "Data File"

        SetMenuStates()

        If IsNothing(CurrentTreeNode) Then Exit Sub

        If CurrentTreeNode.TreeType = myTreeNode.TypeData Then
            For Each AuxSimulation In Simulations
                If AuxSimulation.SimID = CurrentTreeNode.SimulationID Then Exit For
            Next
            For Each AuxRun In AuxSimulation.Runs
                If AuxRun.RunID = CurrentTreeNode.RunID Then Exit For
            Next

            UpdateListView(AuxSimulation, AuxRun)

        End If

    End Sub

    ''' <summary>
    ''' Column 1 shows result files in this mode. UpdateListView then lists only modules with an
    ''' existing result file, plus the files in the run's res folder.
    ''' </summary>
    Private Sub mnuPostProc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPostProc.Click

        Dim AuxSimulation As Simulation
        Dim AuxRun As Run

        CurrentState = State.PostProcessor

        ListView1.Columns.Item(1).Text = "Result File"

        SetMenuStates()

        If IsNothing(CurrentTreeNode) Then Exit Sub

        If CurrentTreeNode.TreeType = myTreeNode.TypeData Then
            For Each AuxSimulation In Simulations
                If AuxSimulation.SimID = CurrentTreeNode.SimulationID Then Exit For
            Next
            For Each AuxRun In AuxSimulation.Runs
                If AuxRun.RunID = CurrentTreeNode.RunID Then Exit For
            Next

            UpdateListView(AuxSimulation, AuxRun)
        End If

    End Sub

    Private Sub mnuOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOptions.Click
        lOptions.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' The launch dialog receives the root tree node and the project folder, so it can walk every
    ''' simulation and run.
    ''' </summary>
    Private Sub mnuLaunch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLaunch.Click
        Dim ExecuteDlg As New ExecuteMohid(lProject.TNode, lProject.ProjectDir)
        ExecuteDlg.ShowDialog(Me)
        ExecuteDlg.Dispose()
    End Sub

    ''' <summary>
    ''' The first recent entry is already at the top, so opening it does not reorder the list.
    ''' OpenProject's own push does not fire either, because the file is already listed.
    ''' </summary>
    Private Sub mnuRecent1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRecent1.Click
        lProject.ProjectFile = mnuRecent1.Text
        lProject.ProjectDir = mnuRecent1.Text.Substring(0, mnuRecent1.Text.LastIndexOfAny("\/".ToCharArray()) + 1)
        OpenProject()
        mnuPreProc_Click(sender, e)
    End Sub

    Private Sub mnuRecent2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRecent2.Click
        Dim Temp As String
        lProject.ProjectFile = mnuRecent2.Text
        lProject.ProjectDir = mnuRecent2.Text.Substring(0, mnuRecent2.Text.LastIndexOfAny("\/".ToCharArray()) + 1)
        OpenProject()
        mnuPreProc_Click(sender, e)

        'Exchange number 2 with number 1
        Temp = mnuRecent2.Text
        mnuRecent2.Text = mnuRecent1.Text
        mnuRecent1.Text = Temp
    End Sub

    Private Sub mnuRecent3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRecent3.Click
        Dim Temp As String
        lProject.ProjectFile = mnuRecent3.Text
        lProject.ProjectDir = mnuRecent3.Text.Substring(0, mnuRecent3.Text.LastIndexOfAny("\/".ToCharArray()) + 1)
        OpenProject()
        mnuPreProc_Click(sender, e)

        'Exchange number 3 with number 1
        Temp = mnuRecent3.Text
        mnuRecent3.Text = mnuRecent1.Text
        mnuRecent1.Text = Temp

    End Sub

    Private Sub mnuRecent4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRecent4.Click
        Dim Temp As String
        lProject.ProjectFile = mnuRecent4.Text
        lProject.ProjectDir = mnuRecent4.Text.Substring(0, mnuRecent4.Text.LastIndexOfAny("\/".ToCharArray()) + 1)
        OpenProject()
        mnuPreProc_Click(sender, e)

        'Exchange number 4 with number 1
        Temp = mnuRecent4.Text
        mnuRecent4.Text = mnuRecent1.Text
        mnuRecent1.Text = Temp

    End Sub

    ''' <summary>
    ''' Records the selected rows of the current run and that run's module flags for a later paste
    ''' into another run. ListView1_SelectedIndexChanged enables Copy only when at least one row is
    ''' selected.
    ''' </summary>
    Private Sub mnuCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCopy.Click

        Dim AuxSimulation As Simulation, AuxRun As Run, AuxModule As MohidModule
        Dim Index As Integer

        For Each AuxSimulation In Simulations
            If AuxSimulation.SimID = CurrentTreeNode.SimulationID Then Exit For
        Next
        For Each AuxRun In AuxSimulation.Runs
            If AuxRun.RunID = CurrentTreeNode.RunID Then Exit For
        Next

        ReDim FilesToCopy(ListView1.SelectedItems.Count - 1)
        ReDim FilesToCopyBaseName(ListView1.SelectedItems.Count - 1)
        HasFilesToPaste = True
        For Index = 0 To ListView1.SelectedItems.Count - 1
            FilesToCopy(Index) = ListView1.SelectedItems(Index).SubItems(1).Text
            FilesToCopyBaseName(Index) = ListView1.SelectedItems(Index).Text
        Next

        'Save the state of the modules
        ReDim TempInUse(AuxRun.Modules.Count - 1)
        ' The flags are stored by position in Modules order, and mnuPaste_Click restores them by
        ' the same position.
        Index = 0

        For Each AuxModule In AuxRun.Modules
            TempInUse(Index) = AuxModule.InUse
            Index = Index + 1
        Next


    End Sub

    ''' <summary>
    ''' Restores the copied module flags on the target run, then copies each remembered file into
    ''' the target simulation's data folder, asking before each copy. A source file that no longer
    ''' exists is only reported.
    ''' </summary>
    Private Sub mnuPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPaste.Click

        Dim DestFile, SourceFile As String, AuxModule As MohidModule
        Dim Index, Index1 As Integer
        Dim AuxSimulation As Simulation, AuxRun As Run
        Dim F(6) As String

        'Get Simulation and Run
        For Each AuxSimulation In Simulations
            If AuxSimulation.SimID = CurrentTreeNode.SimulationID Then Exit For
        Next
        For Each AuxRun In AuxSimulation.Runs
            If AuxRun.RunID = CurrentTreeNode.RunID Then Exit For
        Next

        'Fix Modules to be like when Copied
        Index = 0

        For Each AuxModule In AuxRun.Modules
            AuxModule.InUse = TempInUse(Index)
            Index = Index + 1
        Next

        For Index = 0 To FilesToCopy.Length - 1

            SourceFile = lProject.ProjectDir & FilesToCopy(Index)

            ' F holds the seven parts of the destination path and is reused for the confirmation
            ' messages. With ProjectDir C:\P\, SimDir S1, module Hydro and run 3, the destination
            ' is C:\P\S1\data\Hydro_3.dat.
            F(0) = lProject.ProjectDir
            F(1) = AuxRun.SimDir
            F(2) = "\data\"
            F(3) = FilesToCopyBaseName(Index)
            F(4) = "_"
            F(5) = Format(AuxRun.RunID, "G")
            F(6) = ".dat"

            DestFile = F(0) & F(1) & F(2) & F(3) & F(4) & F(5) & F(6)

            If System.IO.File.Exists(SourceFile) Then
                If System.IO.File.Exists(DestFile) Then
                    'Replace
                    F(0) = "Replace "
                    F(1) = DestFile
                    F(2) = Chr(13)
                    F(3) = "with"
                    F(4) = Chr(13)
                    F(5) = SourceFile
                    F(6) = "?"
                    If MsgBox(F(0) & F(1) & F(2) & F(3) & F(4) & F(5) & F(6), MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Copy Data File") = MsgBoxResult.Yes Then
                        System.IO.File.Copy(SourceFile, DestFile, True)
                    End If
                Else
                    'Copy and rename
                    F(0) = "Copy "
                    F(1) = SourceFile
                    F(2) = Chr(13)
                    F(3) = "to"
                    F(4) = Chr(13)
                    F(5) = DestFile
                    F(6) = "?"

                    If MsgBox(F(0) & F(1) & F(2) & F(3) & F(4) & F(5) & F(6), MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Copy Data File") = MsgBoxResult.Yes Then
                        System.IO.File.Copy(SourceFile, DestFile, True)
                    End If
                End If
            Else
                MsgBox("Can't copy " & SourceFile & Chr(13) & "It doesn't exists", MsgBoxStyle.Information, "Information")
            End If
        Next

    End Sub

    Private Sub mnuBathymViewer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBathymViewer.Click

        ' External tools start only when the configured path exists. Otherwise the user is sent to
        ' the options. The Post, time-series editor, scheduler and conversion items below follow
        ' the same pattern.
        If System.IO.File.Exists(lOptions.MohidGIS) Then
            Dim BathymViewer As New System.Diagnostics.Process
            System.Diagnostics.Process.Start(lOptions.MohidGIS)
        Else
            MsgBox("Can't locate Mohid GIS" & Chr(13) & "Check the Project Options", MsgBoxStyle.OKOnly Or MsgBoxStyle.Exclamation, "Error")
        End If

    End Sub

    Private Sub mnuHDF5Viewer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHDF5Viewer.Click

        If System.IO.File.Exists(lOptions.MohidPost) Then
            Dim Viewer As New System.Diagnostics.Process
            System.Diagnostics.Process.Start(lOptions.MohidPost)
        Else
            MsgBox("Can't locate Mohid Post" & Chr(13) & "Check the Project Options", MsgBoxStyle.OKOnly Or MsgBoxStyle.Exclamation, "Error")
        End If

    End Sub

    Private Sub mnuTimeSerieEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTimeSerieEdit.Click

        If System.IO.File.Exists(lOptions.MohidTimeSeriesEditor) Then
            Dim TSSEditor As New System.Diagnostics.Process
            System.Diagnostics.Process.Start(lOptions.MohidTimeSeriesEditor)
        Else
            MsgBox("Can't locate Mohid Time Series Editor" & Chr(13) & "Check the Project Options", MsgBoxStyle.OKOnly Or MsgBoxStyle.Exclamation, "Error")
        End If

    End Sub

    ''' <summary>
    ''' Runs for every close, including the one from mnuExit. mnuExit already sets the up-to-date
    ''' flag, so it is not asked twice. The window layout and the recent list are saved under the
    ''' same keys that Main_Load reads.
    ''' </summary>
    Private Sub Main_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        If Not ProjectFileUpToDate Then
            If MsgBox("Save Project File?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Exit Project") = MsgBoxResult.Yes Then
                SaveProjectFile()
            End If
        End If

        'Save Application state
        SaveSetting("Mohid GUI", "Startup", "Top", Me.Top)
        SaveSetting("Mohid GUI", "Startup", "Left", Me.Left)
        SaveSetting("Mohid GUI", "Startup", "Width", Me.Width)
        SaveSetting("Mohid GUI", "Startup", "Height", Me.Height)
        SaveSetting("Mohid GUI", "Startup", "TreeWidth", TreeView1.Width)
        SaveSetting("Mohid GUI", "Startup", "ListHeight", ListView1.Height)

        SaveSetting("Mohid GUI", "Recent", "File1", mnuRecent1.Text)
        SaveSetting("Mohid GUI", "Recent", "File2", mnuRecent2.Text)
        SaveSetting("Mohid GUI", "Recent", "File3", mnuRecent3.Text)
        SaveSetting("Mohid GUI", "Recent", "File4", mnuRecent4.Text)

    End Sub

    ''' <summary>
    ''' Copy is enabled only for run nodes in preprocessor mode with at least one row selected.
    ''' Every other case leaves it disabled.
    ''' </summary>
    Private Sub ListView1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged

        mnuCopy.Enabled = False
        ToolBarButtonCopy.Enabled = False

        If CurrentTreeNode.TreeType = myTreeNode.TypeData And CurrentState = State.PreProcessor Then
            If ListView1.SelectedItems.Count > 0 Then
                mnuCopy.Enabled = True
                ToolBarButtonCopy.Enabled = True
            End If
        End If

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        StatusDate.Text = Format(Now(), "Short Date")
        StatusTime.Text = Format(Now(), "Short Time")
    End Sub

    Private Sub mnuInsertRunC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuInsertRunC.Click
        mnuInsertRun_Click(sender, e)
    End Sub

    Private Sub mnuInsertSimulationC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuInsertSimulationC.Click
        mnuInsertSimulation_Click(sender, e)
    End Sub

    Private Sub mnuExpandTree_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExpandTree.Click
        TreeView1.SelectedNode.ExpandAll()
    End Sub

    Private Sub UpdateListView(ByVal AuxSim As Simulation, ByVal AuxRun As Run)

        Dim AuxModule As MohidModule
        Dim FileName, FileNameAux As String, MohidFiles() As String

        ListView1.Items.Clear()
        Dim I As Integer

        I = 0
        For Each AuxModule In AuxRun.Modules
            If AuxModule.InUse Then

                Select Case CurrentState
                    Case State.PreProcessor
                        ListView1.Items.Add(AuxModule.BaseName)
                        ListView1.Items(I).ImageIndex = AuxModule.ImageIndex
                        ListView1.Items(I).SubItems.Add(AuxModule.DataFile)
                        If System.IO.File.Exists(lProject.ProjectDir & AuxModule.DataFile) Then
                            ListView1.Items(I).SubItems.Add(System.IO.File.GetLastWriteTime(lProject.ProjectDir & AuxModule.DataFile))
                        Else
                            ListView1.Items(I).SubItems.Add("File does not exist")
                        End If
                        I = I + 1
                    Case State.PostProcessor
                        If System.IO.File.Exists(lProject.ProjectDir & AuxModule.TransientFile & "5") Then
                            ListView1.Items.Add(AuxModule.BaseName)
                            ListView1.Items(I).ImageIndex = 19
                            ListView1.Items(I).SubItems.Add(AuxModule.TransientFile & "5")
                            ListView1.Items(I).SubItems.Add(System.IO.File.GetLastWriteTime(lProject.ProjectDir & AuxModule.TransientFile & "5"))
                            I = I + 1
                        End If
                End Select
            End If
        Next

        ' update figures

        If CurrentState = State.PostProcessor Then

            ' Result figures are read from the run's folder under res. With ProjectDir C:\P\,
            ' SimDir S1 and RunID 2, that folder is C:\P\S1\res\Run2. Column 1 holds the path
            ' without ProjectDir, which ListView1_DoubleClick adds back.
            Dim dir As String = lProject.ProjectDir & AuxSim.SimDir & "\res\Run" & Format(AuxRun.RunID, "G")

            If IO.Directory.Exists(dir) Then

                MohidFiles = IO.Directory.GetFiles(dir, "*.s*")

                For Each FileName In MohidFiles
                    ListView1.Items.Add(GetNameFromPathAndName(FileName))
                    ListView1.Items(I).ImageIndex = 14
                    ListView1.Items(I).SubItems.Add(AuxSim.SimDir & "\res\Run" & Format(AuxRun.RunID, "G") & "\" & GetNameFromPathAndName(FileName))
                    ListView1.Items(I).SubItems.Add(System.IO.File.GetLastWriteTime(FileName))
                    I = I + 1
                Next
            End If

        End If

    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click

        Dim AboutDlg As New About()
        AboutDlg.ShowDialog()

    End Sub

    ''' <summary>
    ''' Stores the text box into the item that is still selected, before AfterSelect replaces
    ''' CurrentTreeNode and clears the box.
    ''' </summary>
    Private Sub TreeView1_BeforeSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles TreeView1.BeforeSelect
        GetDescription()
    End Sub

    ''' <summary>
    ''' Copies RichTextBox1 into the description of whatever CurrentTreeNode refers to. The project
    ''' is flagged as changed only when the text differs. With no node selected, or when its item
    ''' was deleted, nothing is stored.
    ''' </summary>
    Private Sub GetDescription()

        Dim CurrSimulation As Simulation
        Dim CurrRun As Run
        If Not IsNothing(CurrentTreeNode) Then

            Select Case CurrentTreeNode.TreeType
                Case myTreeNode.TypeProject
                    If lProject.Description <> RichTextBox1.Text Then

                        ProjectFileUpToDate = False
                    End If
                    lProject.Description = RichTextBox1.Text
                Case myTreeNode.TypeSimulation
                    For Each CurrSimulation In Simulations
                        If CurrSimulation.SimID = CurrentTreeNode.SimulationID Then Exit For
                    Next
                    If Not IsNothing(CurrSimulation) AndAlso CurrSimulation.SimID = CurrentTreeNode.SimulationID Then
                        If CurrSimulation.Description <> RichTextBox1.Text Then

                            ProjectFileUpToDate = False
                        End If
                        CurrSimulation.Description = RichTextBox1.Text
                    End If
                Case myTreeNode.TypeData
                    For Each CurrSimulation In Simulations
                        If CurrSimulation.SimID = CurrentTreeNode.SimulationID Then Exit For
                    Next
                    If IsNothing(CurrSimulation) Then Exit Sub
                    For Each CurrRun In CurrSimulation.Runs
                        If CurrRun.RunID = CurrentTreeNode.RunID Then Exit For
                    Next
                    If Not IsNothing(CurrRun) AndAlso CurrRun.RunID = CurrentTreeNode.RunID Then
                        If CurrRun.Description <> RichTextBox1.Text Then
                            ProjectFileUpToDate = False
                        End If
                        CurrRun.Description = RichTextBox1.Text
                    End If
            End Select

        End If

    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Enables menus and toolbar buttons for CurrentState. None allows only starting or opening a
    ''' project. PreProcessor depends on the selected node type and on HasFilesToPaste.
    ''' PostProcessor turns off every structural edit and launching.
    ''' </summary>
    Private Sub SetMenuStates()

        Select Case CurrentState

            Case State.None
                Me.Text = "Mohid GUI"
                Status1.Text = "No project open"
                'Project
                mnuNew.Enabled = True
                mnuOpen.Enabled = True
                mnuRecentProjects.Enabled = True
                mnuClose.Enabled = False
                mnuSave.Enabled = False

                'Toolbar - project
                ToolBarButtonNew.Enabled = True
                ToolBarButtonOpen.Enabled = True
                ToolBarButtonClose.Enabled = False
                ToolBarButtonSave.Enabled = False

                'Add Children
                mnuInsertSimulation.Enabled = False
                mnuInsertSimulationC.Enabled = False
                mnuInsertRun.Enabled = False
                mnuInsertRunC.Enabled = False

                mnuDelete.Enabled = False

                'Add Children Toolbar
                ToolBarButtonInsertSimulation.Enabled = False
                ToolBarButtonInsertRun.Enabled = False

                'Copy Paste
                mnuCopy.Enabled = False
                mnuPaste.Enabled = False
                mnuProperties.Enabled = True
                'Copy Paste toolbar

                ToolBarButtonCopy.Enabled = False
                ToolBarButtonPaste.Enabled = False
                ToolBarButtonDelete.Enabled = False

                'PreProc PostProc

                mnuPreProc.Enabled = False
                mnuPostProc.Enabled = False

                mnuPreProc.Checked = False
                mnuPostProc.Checked = False

                ToolBarPre.Enabled = False
                ToolBarPost.Enabled = False
                ToolBarPre.Pushed = False
                ToolBarPost.Pushed = False

                'Launch
                mnuLaunch.Enabled = False

            Case State.PreProcessor

                Me.Text = "Mohid GUI - Preprocessor"
                'Project
                mnuNew.Enabled = False
                mnuOpen.Enabled = False

                mnuRecentProjects.Enabled = False
                mnuClose.Enabled = True
                mnuSave.Enabled = True

                'ToolBar
                ToolBarButtonNew.Enabled = False
                ToolBarButtonOpen.Enabled = False

                ToolBarButtonClose.Enabled = True
                ToolBarButtonSave.Enabled = True

                ' Without a selected node, all insert, delete, copy, paste and properties items
                ' stay disabled, even though a project is open.
                If Not IsNothing(CurrentTreeNode) Then

                    Select Case CurrentTreeNode.TreeType
                        Case myTreeNode.TypeProject
                            mnuInsertSimulation.Enabled = True
                            mnuInsertSimulationC.Enabled = True
                            mnuInsertRun.Enabled = False
                            mnuInsertRunC.Enabled = False

                            mnuDelete.Enabled = False
                            'Copy Paste
                            mnuCopy.Enabled = False
                            mnuPaste.Enabled = False
                            mnuProperties.Enabled = True

                            'Add Children Toolbar
                            ToolBarButtonInsertSimulation.Enabled = True
                            ToolBarButtonInsertRun.Enabled = False
                            'Copy Paste toolbar
                            ToolBarButtonCopy.Enabled = False
                            ToolBarButtonPaste.Enabled = False
                            ToolBarButtonDelete.Enabled = False

                        Case myTreeNode.TypeSimulation
                            mnuInsertSimulation.Enabled = True
                            mnuInsertSimulationC.Enabled = True

                            mnuInsertRun.Enabled = True
                            mnuInsertRunC.Enabled = True

                            mnuDelete.Enabled = True
                            'Copy Paste
                            mnuCopy.Enabled = False
                            mnuPaste.Enabled = False
                            mnuProperties.Enabled = True

                            'Add Children Toolbar
                            ToolBarButtonInsertSimulation.Enabled = True
                            ToolBarButtonInsertRun.Enabled = True
                            'Copy Paste toolbar
                            ToolBarButtonCopy.Enabled = False
                            ToolBarButtonPaste.Enabled = False
                            ToolBarButtonDelete.Enabled = True

                        Case myTreeNode.TypeData
                            mnuInsertSimulation.Enabled = False
                            mnuInsertSimulationC.Enabled = False

                            mnuInsertRun.Enabled = True
                            mnuInsertRunC.Enabled = True

                            mnuDelete.Enabled = True
                            'Copy Paste
                            mnuCopy.Enabled = False
                            ' Paste is offered on any run node once something has been copied, and
                            ' the copied data stays available across selections.
                            If HasFilesToPaste Then
                                mnuPaste.Enabled = True
                                'Copy Paste toolbar
                                ToolBarButtonPaste.Enabled = True

                            Else
                                mnuPaste.Enabled = False
                                'Copy Paste toolbar
                                ToolBarButtonPaste.Enabled = False

                            End If

                            mnuProperties.Enabled = True

                            'Add Children Toolbar
                            ToolBarButtonInsertSimulation.Enabled = False
                            ToolBarButtonInsertRun.Enabled = True
                            'Copy Paste toolbar
                            ToolBarButtonCopy.Enabled = False
                            ToolBarButtonDelete.Enabled = True



                    End Select
                Else

                    mnuInsertSimulation.Enabled = False
                    mnuInsertSimulationC.Enabled = False

                    mnuInsertRun.Enabled = False
                    mnuInsertRunC.Enabled = False

                    mnuDelete.Enabled = False
                    'Copy Paste
                    mnuCopy.Enabled = False
                    mnuPaste.Enabled = False
                    mnuProperties.Enabled = False

                    'Add Children Toolbar
                    ToolBarButtonInsertSimulation.Enabled = False
                    ToolBarButtonInsertRun.Enabled = False
                    'Copy Paste toolbar
                    ToolBarButtonCopy.Enabled = False
                    ToolBarButtonPaste.Enabled = False
                    ToolBarButtonDelete.Enabled = False

                End If

                'PreProc PostProc

                mnuPreProc.Enabled = True
                mnuPostProc.Enabled = True

                mnuPreProc.Checked = True
                mnuPostProc.Checked = False

                ToolBarPre.Enabled = True
                ToolBarPost.Enabled = True
                ToolBarPre.Pushed = True
                ToolBarPost.Pushed = False

                'Launch
                mnuLaunch.Enabled = True

                RichTextBox1.Show()

            Case State.PostProcessor

                Me.Text = "Mohid GUI - Postprocessor"
                'Project
                mnuNew.Enabled = False
                mnuOpen.Enabled = False
                mnuRecentProjects.Enabled = False
                mnuClose.Enabled = True
                mnuSave.Enabled = True

                'ToolBar
                ToolBarButtonNew.Enabled = False
                ToolBarButtonOpen.Enabled = False
                ToolBarButtonClose.Enabled = True
                ToolBarButtonSave.Enabled = True


                mnuInsertSimulation.Enabled = False
                mnuInsertSimulationC.Enabled = False

                mnuInsertRun.Enabled = False
                mnuInsertRunC.Enabled = False

                mnuDelete.Enabled = False
                'Copy Paste
                mnuCopy.Enabled = False
                mnuPaste.Enabled = False
                mnuProperties.Enabled = True

                'Add Children Toolbar
                ToolBarButtonInsertSimulation.Enabled = False
                ToolBarButtonInsertRun.Enabled = False
                'Copy Paste toolbar
                ToolBarButtonCopy.Enabled = False
                ToolBarButtonPaste.Enabled = False
                ToolBarButtonDelete.Enabled = False

                'PreProc PostProc

                mnuPreProc.Enabled = True
                mnuPostProc.Enabled = True

                mnuPreProc.Checked = False
                mnuPostProc.Checked = True

                ToolBarPre.Enabled = True
                ToolBarPost.Enabled = True
                ToolBarPre.Pushed = False
                ToolBarPost.Pushed = True

                'Launch
                mnuLaunch.Enabled = False

        End Select

    End Sub

    Private Sub mnuScheduler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuScheduler.Click
        If System.IO.File.Exists(lOptions.MelvaFen) Then
            Dim NewViewer As New System.Diagnostics.Process
            System.Diagnostics.Process.Start(lOptions.MelvaFen)
        Else
            MsgBox("Can't locate MelvaFen" & Chr(13) & "Check the Project Options", MsgBoxStyle.OKOnly Or MsgBoxStyle.Exclamation, "Error")
        End If

    End Sub

    ''' <summary>
    ''' Routes the context menu item through the main Properties menu item, so both share one
    ''' handler.
    ''' </summary>
    Private Sub ContextMenuItemProperties_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenuItemProperties.Click
        mnuProperties.PerformClick()
    End Sub

    Private Sub MenuConvertToHDF5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuConvertToHDF5.Click
        If System.IO.File.Exists(lOptions.CyleVikGUI) Then
            Dim NewViewer As New System.Diagnostics.Process
            System.Diagnostics.Process.Start(lOptions.CyleVikGUI)
        Else
            MsgBox("Can't locate Mohid ConvertToHDF5GUI" & Chr(13) & "Check the Project Options", MsgBoxStyle.OKOnly Or MsgBoxStyle.Exclamation, "Error")
        End If
    End Sub

    ''' <summary>
    ''' Both help items open the same help file and topic set on HelpProvider, one in search mode
    ''' and one at the table of contents.
    ''' </summary>
    Private Sub MenuHelpFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuHelpFind.Click
        System.Windows.Forms.Help.ShowHelp(Me, HelpProvider.HelpNamespace, HelpNavigator.Find, "Mohid Graphical User Interface.htm#MohidGUI")
    End Sub

    Private Sub MenuHelpContents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuHelpContents.Click
        System.Windows.Forms.Help.ShowHelp(Me, HelpProvider.HelpNamespace, HelpNavigator.TableOfContents, "Mohid Graphical User Interface.htm#MohidGUI")
    End Sub

#End Region

    ''' <summary>
    ''' None is the default value, the one CurrentState starts with and returns to in
    ''' mnuClose_Click.
    ''' </summary>
    Public Enum State
        None
        PreProcessor
        PostProcessor
    End Enum


End Class
