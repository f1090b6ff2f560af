Public Class Main

    Public Sub New()
        MyBase.New()

        'Required by the Windows Form Designer
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ' After we open a file containing a list of tasks to schedule
    ' We must convert the incoming data into a dataview so we can
    ' use the table to bind the DataGrid
    Private dv As DataView
    ''' <summary>
    ''' Mirrors whether Timer1 is running; btnRefresh rebuilds the status label and buttons from it.
    ''' </summary>
    Private TimerAwaken As Boolean = False

#Region " Main Entry Point "
    <STAThread()> Public Shared Sub Main()
        Application.Run(New Main)
    End Sub
#End Region

#Region " Main Form Stuff "
    'Main Form Load Handler
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblStatus.Text = "MelvaFen is currently stopped" ' TimerAwaken == false
        btnStop.Enabled = False
        NotifyIcon1.Visible = True
        NotifyIcon1.Text = "MelvaFen"
        NotifyIcon1.ContextMenu = ContextMenu1 ' assign the tray context menu

        ' get a new dataview from the Empty task xml file
        dv = New DataView(HandleData.GetDataTable("New", 0))

        ' the dataview cannot accept any adds or deletes
        dv.AllowNew = False
        dv.AllowDelete = False

        ' We clear the table style collection and add the
        ' table style that describes the task columns.
        With DataGrid1
            ' The TableStyle uses the width of the grid
            HandleData.Datagrid_Width = .Width
            HandleData.Datagrid_RowHeaderWidth = .RowHeaderWidth
            .TableStyles.Clear()
            ' The two widths must be assigned before this call because the layout is sized from
            ' them.
            .TableStyles.Add(HandleData.GetDataGridLayout)

            .CaptionText = "Tasks"
            .DataSource = dv
        End With
    End Sub

    Private Sub btnPickFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPickFile.Click
        HandleData.GetFilePath()
        _Refresh(HandleData.GetDataTable("EditTask", 0))
    End Sub
#End Region


    Private Sub DataGrid1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGrid1.MouseDown
        Dim ht As System.Windows.Forms.DataGrid.HitTestInfo = DataGrid1.HitTest(e.X, e.Y)
        ' HitTest reports row -1 when the click is not on a row, so SelectedRow can be -1.
        HandleData.SelectedRow = ht.Row
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        HandleData.WriteXML()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Dim ConsentToClose As Integer = MessageBox.Show("Are you sure?", "Exit MelvaFen", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If ConsentToClose = System.Windows.Forms.DialogResult.Yes Then
            ' The form passed to Application.Run is disposed, which ends the program and also
            ' disposes components, removing the tray icon and stopping Timer1.
            Me.Dispose()
        End If
    End Sub

    Private Sub btnHide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHide.Click
        HandleData.WriteXML()
        ' Hiding keeps the form alive, so Timer1 keeps running and the tray icon can show it
        ' again.
        Me.Hide()
    End Sub

    Private Sub doubleClickTrayIcon(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotifyIcon1.DoubleClick
        Me.Show()
        Me.Activate()
    End Sub

    Private Sub mnuShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuShow.Click
        Me.Show()
        Me.Activate()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Me.Hide()
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Dim ExitConfirm As Integer = MessageBox.Show("Are you Sure?", "Exit MelvaFen", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If ExitConfirm = System.Windows.Forms.DialogResult.Yes Then
            Me.Dispose()
        End If
    End Sub

    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        'Initialize the Timer
        Timer1.Interval = 5000 ' set the interval to 5 seconds.
        ' The 5000 ms interval set just above overrides the 60000 ms set in the designer, so tasks
        ' are checked every 5 seconds while running.
        Timer1.Start()
        TimerAwaken = True
        lblStatus.Text = "MelvaFen is currently running"
        btnStart.Enabled = False
        btnStop.Enabled = True
        ' Runner is called once right away because Timer1 raises its first Tick only after a full
        ' interval, so tasks already due would otherwise wait 5 seconds.
        HandleData.Runner()
        ' Mono's grid does not redraw the statuses Runner changes by itself.
        DataGrid1.Refresh()
    End Sub

    Private Sub btnAddTask_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddTask.Click
        ' The list's position is -1 while the grid is empty, where Mono's CurrentRowIndex gives 0.
        Dim OldRow As Integer = BindingContext(dv).Position
        ' Mono's grid loses its place when the table it shows gains or loses rows, so it lets go
        ' of the view until _Refresh binds the changed table again.
        DataGrid1.DataSource = Nothing
        _Refresh(HandleData.GetDataTable("AddTask", OldRow))
        ' After adding, the selection moves to the row after the one that was current.
        DataGrid1.CurrentRowIndex = OldRow + 1
    End Sub


    Private Sub btnDeleteTask_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteTask.Click
        Dim OldRow As Integer = DataGrid1.CurrentRowIndex
        DataGrid1.DataSource = Nothing
        _Refresh(HandleData.GetDataTable("DeleteTask", OldRow))
        ' Binding a new view puts the grid back on row 0, so the row index saved before the
        ' refresh is restored.
        BindingContext(dv).Position = OldRow
    End Sub


    Private Sub _Refresh(ByVal Table As DataTable)
        ' A new DataView allows adds and deletes by default, so both are switched off again and
        ' rows change only through HandleData.GetDataTable.
        dv = New DataView(Table)
        dv.AllowNew = False
        dv.AllowDelete = False
        With DataGrid1
            .DataSource = dv
        End With
    End Sub


    Private Sub mnuAddTask_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAddTask.Click
        ' The list's position is -1 while the grid is empty, where Mono's CurrentRowIndex gives 0.
        Dim OldRow As Integer = BindingContext(dv).Position
        ' Mono's grid loses its place when the table it shows gains or loses rows, so it lets go
        ' of the view until _Refresh binds the changed table again.
        DataGrid1.DataSource = Nothing
        _Refresh(HandleData.GetDataTable("AddTask", OldRow))
        DataGrid1.CurrentCell = New DataGridCell((OldRow), 1)
    End Sub

    Private Sub mnuDeleteTask_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDeleteTask.Click
        Dim OldRow As Integer = DataGrid1.CurrentRowIndex
        DataGrid1.DataSource = Nothing
        _Refresh(HandleData.GetDataTable("DeleteTask", OldRow))
        BindingContext(dv).Position = OldRow
    End Sub

    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click
        'Stop the timer
        Timer1.Stop()
        TimerAwaken = False
        lblStatus.Text = "MelvaFen is currently stopped"
        btnStart.Enabled = True
        btnStop.Enabled = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' A Windows Forms timer ticks on the UI thread, so ticks never overlap, but a slow Runner
        ' freezes the form until it returns.
        HandleData.Runner()
        DataGrid1.Refresh()
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        If TimerAwaken = True Then
            lblStatus.Text = "MelvaFen is currently running"
            btnStart.Enabled = False
            btnStop.Enabled = True
        ElseIf TimerAwaken = False Then
            lblStatus.Text = "MelvaFen is currently stopped"
            btnStart.Enabled = True
            btnStop.Enabled = False
        End If
    End Sub

    Private Sub mnuPickFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPickFile.Click
        HandleData.GetFilePath()
        _Refresh(HandleData.GetDataTable("EditTask", 0))
    End Sub

End Class
