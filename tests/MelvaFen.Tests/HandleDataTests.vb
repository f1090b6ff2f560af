Imports System.IO
Imports Xunit

' HandleData keeps one task table for the program, so these tests run one after another.
Public Class HandleDataTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets a new random folder, which Dispose deletes with the file in it.
    ''' </summary>
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly Form As MelvaFen.Main

    Public Sub New()
        Directory.CreateDirectory(Folder)
        ' FileName is set before Main is built, because the first test expects the file to exist
        ' as soon as the form is shown.
        HandleData.FileName = Path.Combine(Folder, "tasks.xml")
        Form = New MelvaFen.Main
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
        Directory.Delete(Folder, True)
    End Sub

    Private Function Tasks() As DataTable
        ' The grid's DataSource is a DataView, and its Table is the live task table that the form
        ' edits.
        Return CType(Form.DataGrid1.DataSource, DataView).Table
    End Function

    <Fact>
    Public Sub TaskListIsCreatedSavedAndReadBack()
        ' The file is created even though it holds no tasks.
        Assert.True(File.Exists(HandleData.FileName))
        Assert.Equal(0, Tasks().Rows.Count)

        Form.btnAddTask.PerformClick()
        Tasks().Rows(0)("Description") = "nightly run"
        ' The description is typed into the row before the hide, so the read-back below expects to
        ' find it with the status "To Run".
        Form.btnHide.PerformClick()
        Assert.False(Form.Visible)

        Dim Table As DataTable = HandleData.GetDataTable("New", 0)
        Assert.Equal(1, Table.Rows.Count)
        Assert.Equal("nightly run", Table.Rows(0)("Description"))
        Assert.Equal("To Run", Table.Rows(0)("Status"))
    End Sub

    <Fact>
    Public Sub AddAndDeleteRenumberTheOrder()
        Form.btnAddTask.PerformClick()
        Form.btnAddTask.PerformClick()
        ' Three tasks are added: two with the button and one with the menu. The third one is then
        ' named so it can be followed after the delete.
        Form.mnuAddTask.PerformClick()
        Tasks().Rows(2)("Description") = "third"
        Form.DataGrid1.CurrentRowIndex = 1
        ' Deleting row 1 of three leaves Order 1 and 2, and "third" moves from row 2 to row 1.
        Form.btnDeleteTask.PerformClick()

        Dim Table As DataTable = Tasks()
        Assert.Equal(2, Table.Rows.Count)
        Assert.Equal(New Object() {1, 2}, New Object() {Table.Rows(0)("Order"), Table.Rows(1)("Order")})
        Assert.Equal("third", Table.Rows(1)("Description"))

        Form.btnDeleteTask.PerformClick()
        ' The button delete and the menu delete each remove one row, emptying the table.
        Form.mnuDeleteTask.PerformClick()
        Assert.Equal(0, Tasks().Rows.Count)
    End Sub

    <Fact>
    Public Sub PickedInstantIsReadByTheRunner()
        Form.btnAddTask.PerformClick()
        Dim Picked As Date = Date.Now.AddDays(-1)
        ' Column 3 is Instant. Making it current shows the date picker, and moving to column 1
        ' commits the picker's value to the row.
        Form.DataGrid1.CurrentCell = New DataGridCell(0, 3)
        Dim Column As DataGridDatePickerColumn = Form.DataGrid1.TableStyles(0).GridColumnStyles("Instant")
        Column.timePicker.Value = Picked
        Form.DataGrid1.CurrentCell = New DataGridCell(0, 1)

        ' The instant is stored as the text of the date.
        Assert.Equal(Picked.ToString(), Tasks().Rows(0)("Instant"))
        ' The instant lies a day in the past, so Runner marks the task "Passed Over" and does not
        ' start it.
        HandleData.Runner()
        Assert.Equal("Passed Over", Tasks().Rows(0)("Status"))
    End Sub

    <Fact>
    Public Sub RunnerStartsWaitsAndFinishesTasks()
        Dim Script As String = Path.Combine(Folder, "job.sh")
        File.WriteAllText(Script, "#!/bin/sh" & vbLf)
        ' An empty shell script is made executable so that the runner can start it on this
        ' platform.
        Process.Start("chmod", "+x " & Script).WaitForExit()
        Dim Table As DataTable = Tasks()
        Dim Rows()() As Object = {
            New Object() {Script, False, Date.Now.ToString(), "To Run"},
            New Object() {Script, True, Date.Now.ToString(), "To Run"},
            New Object() {Path.Combine(Folder, "missing.sh"), False, Date.Now.ToString(), "To Run"},
            New Object() {Script, False, Date.Now.AddHours(1).ToString(), "To Run"}}
        For i As Integer = 0 To Rows.Length - 1
            ' The columns are Order, program, Sequencial, Instant, Status and a last column set to
            ' "-".
            Table.Rows.Add(i + 1, Rows(i)(0), Rows(i)(1), Rows(i)(2), Rows(i)(3), "-")
        Next

        ' Row 0 is due and starts. Row 1 is sequencial, so it waits for row 0. Row 2's program
        ' does not exist. Row 3 is due an hour from now.
        Form.btnStart.PerformClick()
        Assert.Equal("Running", Table.Rows(0)("Status"))
        Assert.Equal("To Run", Table.Rows(1)("Status"))
        Assert.Equal("Could not start", Table.Rows(2)("Status"))
        Assert.Equal("To Run", Table.Rows(3)("Status"))

        Dim Temp As String = Path.Combine(Application.StartupPath, "temp")
        Directory.CreateDirectory(Temp)
        ' A file named after the script plus ".end" in the startup temp folder marks the script as
        ' done. Runner then finishes row 0 and starts the sequencial row 1.
        File.WriteAllText(Path.Combine(Temp, "job.sh.end"), "")
        Try
            HandleData.Runner()
            Assert.Equal("Finished", Table.Rows(0)("Status"))
            Assert.Equal("Running", Table.Rows(1)("Status"))
        Finally
            ' The mark is removed even if an assertion fails, so it cannot finish a job in a later
            ' test.
            File.Delete(Path.Combine(Temp, "job.sh.end"))
        End Try
        Form.btnStop.PerformClick()
        ' Stop disables Timer1, so Runner is not called again.
        Assert.False(Form.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub UnreadableTaskListIsReportedThenSavedAgain()
        ' An empty file cannot be read as a task table. The first GetDataTable reports it, btnSave
        ' then writes a valid file, and the second read shows no box, so exactly one box is
        ' counted.
        File.WriteAllText(HandleData.FileName, "")
        Dim Boxes As Integer = 0
        Using Closer As New Timer With {.Interval = 50}
            AddHandler Closer.Tick, Sub()
                                        For Each F As Form In Application.OpenForms
                                            ' Setting DialogResult on a modal form closes it. The
                                            ' None check skips a box that has been answered but is
                                            ' not closed yet, so it is not counted twice.
                                            If F.Modal AndAlso F.DialogResult = DialogResult.None Then
                                                Boxes += 1
                                                F.DialogResult = DialogResult.OK
                                                Exit For
                                            End If
                                        Next
                                    End Sub
            Closer.Start()
            HandleData.GetDataTable("New", 0)
            Form.btnSave.PerformClick()
            HandleData.GetDataTable("New", 0)
        End Using
        Assert.Equal(1, Boxes)
    End Sub

    ' As a click on the Sequencial box of a ticked task.
    <Fact>
    Public Sub SequencialBoxIsNeverLeftEmpty()
        Form.btnAddTask.PerformClick()
        Tasks().Rows(0)("Sequencial") = True
        Form.DataGrid1.CurrentCell = New DataGridCell(0, 2)
        Dim Box As Rectangle = Form.DataGrid1.GetCellBounds(0, 2)
        Dim Click As New MouseEventArgs(MouseButtons.Left, 1, Box.X + Box.Width \ 2, Box.Y + Box.Height \ 2, 0)
        ' OnMouseDown is protected, so it is called through reflection with a left click at the
        ' centre of the cell.
        GetType(DataGrid).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Form.DataGrid1, New Object() {Click})
        Form.DataGrid1.CurrentCell = New DataGridCell(0, 1)

        ' The click clears the ticked box to False rather than leaving it empty, and the save that
        ' follows still reads back one row.
        Assert.Equal(False, Tasks().Rows(0)("Sequencial"))
        Form.btnSave.PerformClick()
        Assert.Equal(1, HandleData.GetDataTable("New", 0).Rows.Count)
    End Sub

    ' The grid is asked to redraw once Runner has set each status, after Start and on each tick.
    <Fact>
    Public Sub StatusesAreRedrawnAsTheRunnerChangesThem()
        Dim Table As DataTable = Tasks()
        Table.Rows.Add(1, Path.Combine(Folder, "missing.sh"), False, Date.Now.ToString(), "To Run", "-")
        Dim Drawn As String = Nothing
        ' The handler records the status at the moment of each redraw, which shows that the redraw
        ' came after Runner set it.
        AddHandler Form.DataGrid1.Invalidated, Sub() Drawn = Table.Rows(0)("Status")
        Form.btnStart.PerformClick()
        Assert.Equal("Could not start", Drawn)

        ' The status is reset and Drawn cleared, so only the tick's own run of Runner and its
        ' redraw can set them again.
        Table.Rows(0)("Status") = "To Run"
        Drawn = Nothing
        ' OnTick is protected, so it is invoked through reflection to run one tick without waiting
        ' for the interval.
        GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Form.Timer1, New Object() {EventArgs.Empty})
        Assert.Equal("Could not start", Drawn)
        Form.btnStop.PerformClick()
    End Sub

    <Fact>
    Public Sub TrayMenuHidesAndShows()
        ' MenuItem2 hides the window and mnuShow shows it again.
        Form.MenuItem2.PerformClick()
        Assert.False(Form.Visible)
        Form.mnuShow.PerformClick()
        Assert.True(Form.Visible)
    End Sub
End Class
