Imports System.IO
Imports System.Reflection
Imports Mohid_TimeSeriesEditor
Imports Xunit

Public Class TimeSerieEditorTests
    Implements IDisposable

    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' The space in the file name means the command-line launch below only works if the path is
    ''' quoted.
    ''' </summary>
    Private ReadOnly Serie As String = Path.Combine(Folder, "station a.srh")
    Private ReadOnly Editor As TimeSerieEditor
    ' Captions of the message boxes closed by Closer. The test host's own arguments reach the
    ' editor's command line, and a message box would otherwise wait for a click.
    Private ReadOnly Messages As New List(Of String)
    ''' <summary>
    ''' A Windows Forms timer ticks through whatever message loop is running, including a message
    ''' box's modal loop, so its handler can close boxes that would otherwise block a test's call.
    ''' </summary>
    Private WithEvents Closer As New Timer With {.Interval = 50, .Enabled = True}

    Public Sub New()
        Directory.CreateDirectory(Folder)
        ' Five rows half an hour apart; level = k / 2, temperature = 10 + k, salinity = 30 + k / 4.
        Dim Lines As New List(Of String) From {"LOC_I : 12", "LOC_J : 30", "LOC_K : 1", "INITIAL_DATE : 2005 01 31 23 00 00",
            "TIME_UNITS : SECONDS", "COLUMNS : Seconds YY MM DD hh mm ss level temperature salinity", "<BeginTimeSerie>"}
        ' Rows k = 0 to 4 run from 23:00 past midnight into the next month. For example, k = 1
        ' writes 0.5 11 30.25, and the comma replacement keeps decimal points under a comma
        ' culture.
        For k As Integer = 0 To 4
            Lines.Add(New Date(2005, 1, 31, 23, 0, 0).AddMinutes(30 * k).ToString("0 yyyy M d H m s ") & String.Join(" ", k / 2, 10 + k, 30 + k / 4).Replace(",", "."))
        Next
        Lines.Add("<EndTimeSerie>")
        File.WriteAllLines(Serie, Lines)
        Editor = New TimeSerieEditor
        ' Captions caught while the editor was being built are dropped, so assertions see only
        ' boxes raised by the test's own calls.
        Messages.Clear()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The timer stops before the editor is disposed, so no tick runs during teardown.
        Closer.Dispose()
        Editor.Dispose()
        Directory.Delete(Folder, True)
    End Sub

    Private Sub Closer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Closer.Tick
        ' Only modal forms are closed. The list is copied first because closing a form changes
        ' OpenForms while it is being walked.
        For Each Box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
            Messages.Add(Box.Text)
            Box.Close()
        Next
    End Sub

    Private Sub Run(ByVal Name As String, ByVal ParamArray Args() As Object)
        ' Calls a private instance method of the editor by name; an exception thrown inside it
        ' reaches the test wrapped in a TargetInvocationException.
        GetType(TimeSerieEditor).GetMethod(Name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Editor, Args)
    End Sub

    ' A field the chart stand-in keeps to itself.
    Private Shared Function Internal(ByVal Owner As Object, ByVal Name As String) As Object
        Return Owner.GetType().GetField(Name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Owner)
    End Function

    <Fact>
    Public Sub OpenFileFillsHeaderAndPropertyList()
        Run("OpenFile", Serie)

        Assert.Equal({"12", "30", "1"}, {Editor.txtLocI.Text, Editor.txtLocJ.Text, Editor.txtLocK.Text})
        Assert.Equal(New Date(2005, 1, 31, 23, 0, 0), Editor.txtInitialDate.Value)
        Assert.Equal("SECONDS", Editor.txtTimeUnits.Text)
        Assert.Equal(Serie, Editor.txtCurrentFile.Text)
        ' Only the columns after the seven time columns are listed as properties, in file order.
        Assert.Equal({"level", "temperature", "salinity"}, Editor.ChkProperties.Items.Cast(Of String)())
        ' And does not short-circuit, so both group boxes must be enabled.
        Assert.True(Editor.GroupBox1.Enabled And Editor.GroupBox2.Enabled)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub FileThatIsNotATimeSerieIsRefused()
        File.WriteAllText(Serie, "hello" & vbLf)
        Run("OpenFile", Serie)

        Assert.Equal({"Error"}, Messages)
        Assert.Equal("", Editor.txtCurrentFile.Text)
        Assert.False(Editor.GroupBox1.Enabled Or Editor.GroupBox2.Enabled)
    End Sub

    ' Checking the first and third properties also checks the name-to-column mapping (ColNumber):
    ' list position p reads column 8 + p, whatever is checked between.
    <Fact>
    Public Sub ChartHoldsCheckedColumnsAgainstChosenTimeUnit()
        Run("OpenFile", Serie)
        Editor.ChkProperties.SetItemChecked(0, True)
        Editor.ChkProperties.SetItemChecked(2, True)
        Editor.ComboBoxX.Text = "Minutes"
        ' The handler is invoked with the button as sender, as a real click would pass it.
        Run("btnGraph_Click", Editor.btnGraph, EventArgs.Empty)

        ' Single fails unless the click opened exactly one graph form, and Using closes that form
        ' once the checks end.
        Using Graph As TimeSerieGraph = Application.OpenForms.OfType(Of TimeSerieGraph)().Single()
            Dim Chart As Object = Graph.ChartSpace1.Charts(0)
            Assert.True(Chart.HasLegend)
            Assert.Equal("Time [minutes]", Chart.Axes(1).Title.Caption)
            Assert.Equal("Y Values", Chart.Axes(0).Title.Caption)
            Dim Expected = {New With {.Caption = "level", .Y = {0, 0.5, 1, 1.5, 2}},
                            New With {.Caption = "salinity", .Y = {30, 30.25, 30.5, 30.75, 31}}}
            For j As Integer = 0 To 1
                Dim Series As Object = Chart.SeriesCollection(j)
                ' The stand-in keeps each dimension's literal values by chDimXValues (4) and chDimYValues (3).
                Dim Data = CType(Internal(Series, "Data"), Dictionary(Of Integer, Double()))
                Assert.Equal(Expected(j).Caption, Series.Caption)
                ' Half-hour steps give x values of 0, 30, 60, 90 and 120 minutes.
                Assert.Equal(New Double() {0, 30, 60, 90, 120}, Data(4))
                Assert.Equal(Expected(j).Y.Select(Function(y) CDbl(y)), Data(3))
            Next
            ' The unchecked temperature column adds no series.
            Assert.Equal(2, Internal(Chart.SeriesCollection, "List").Count)
        End Using
    End Sub

    ' Of two properties with one name, the later one checked plots its own column.
    <Fact>
    Public Sub PropertiesOfOneNamePlotTheirOwnColumns()
        ' Renaming salinity to level gives list items 0 and 2 the same name, while their columns
        ' stay 8 and 10.
        File.WriteAllLines(Serie, File.ReadAllLines(Serie).Select(Function(Line) Line.Replace("salinity", "level")))
        Run("OpenFile", Serie)
        Editor.ChkProperties.SetItemChecked(2, True)
        Run("btnGraph_Click", Editor.btnGraph, EventArgs.Empty)

        ' Mono's list ticks the earlier item of the same name too, so the last series is the one ticked.
        Dim Last As Integer = Editor.ChkProperties.CheckedItems.Count - 1
        Using Graph As TimeSerieGraph = Application.OpenForms.OfType(Of TimeSerieGraph)().Single()
            Dim Data = CType(Internal(Graph.ChartSpace1.Charts(0).SeriesCollection(Last), "Data"), Dictionary(Of Integer, Double()))
            ' Salinity's values show that item 2 read column 10 rather than the first column named
            ' level.
            Assert.Equal(New Double() {30, 30.25, 30.5, 30.75, 31}, Data(3))
        End Using
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        ' The test assembly itself is started as a program, with the series path quoted because it
        ' holds a space.
        Using Program As Process = Process.Start(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MohidTimeSeriesEditor.Tests.exe"), """" & Serie & """")
            Dim Ended As Boolean = Program.WaitForExit(60000)
            ' A program still running after a minute is killed so it does not outlive the test.
            If Not Ended Then Program.Kill()
            Assert.True(Ended)
            ' The driver exits with 3 if its message loop returns, so 0 means the exit menu item
            ' ended the process itself.
            Assert.Equal(0, Program.ExitCode)
        End Using
    End Sub

End Class
