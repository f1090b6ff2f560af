Imports System.IO
Imports Xunit

Public Class TidalChartTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own empty folder under the
    ''' temp path, and Dispose deletes it with all its contents.
    ''' </summary>
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' Every generated row is an hour offset from this instant, and the chart names checked below
    ''' carry its day as yyyyMMdd.
    ''' </summary>
    Private ReadOnly Start As New Date(2005, 3, 7)

    Public Sub New()
        Directory.CreateDirectory(Folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(Folder, True)
    End Sub

    ' Gauge rows "yyyy MM dd HH mm ss level", one an hour from FromHour to ToHour after Start.
    Private Function WriteGauge(ByVal Name As String, ByVal FromHour As Integer, ByVal ToHour As Integer) As String
        Dim Rows As New List(Of String)
        ' Hours may be negative or run past the window. For example, h = -3 gives a row three
        ' hours before Start with level 2 + sin(-1.5) ≈ 1.003, and every level stays between 1 and
        ' 3.
        For h As Integer = FromHour To ToHour
            Rows.Add(Start.AddHours(h).ToString("yyyy MM dd HH mm ss ") & (2 + Math.Sin(h / 2)).ToString("0.000", Globalization.CultureInfo.InvariantCulture))
        Next
        File.WriteAllLines(Path.Combine(Folder, Name), Rows)
        Return Path.Combine(Folder, Name)
    End Function

    <Fact>
    Public Sub JobWritesAChartPerStationWithPathsFromTheCommandLine()
        ' Ends in a separator because the model file path is built below by plain concatenation,
        ' and the folder is passed to the program in the same form.
        Dim ModelFolder As String = Path.Combine(Folder, "model") & "/"
        Directory.CreateDirectory(ModelFolder)
        ' The header names fourteen columns and each row has fourteen fields: a leading 0, six
        ' date fields, six zeros, then the level in the last column.
        Dim Model As New List(Of String) From {"INITIAL_DATE : 2005 03 07 00 00 00", "COLUMNS : s y m d h n x a b c d e f level", "<BeginTimeSerie>"}
        ' Twenty-five hourly rows cover one day inclusive, with a cosine level so the model curve
        ' differs from the gauge's sine.
        For h As Integer = 0 To 24
            Model.Add(Start.AddHours(h).ToString("0 yyyy M d H m s 0 0 0 0 0 0 ") & (2 + Math.Cos(h / 2)).ToString("0.000", Globalization.CultureInfo.InvariantCulture))
        Next
        Model.Add("<EndTimeSerie>")
        File.WriteAllLines(ModelFolder & "m.srh", Model)
        ' This gauge starts three hours before and ends three hours after the model rows, so the
        ' program has to clip it to the model window.
        WriteGauge("g.txt", -3, 27)
        ' A gauge that ends inside the model window, with fewer rows than the model.
        WriteGauge("short.txt", 0, 12)
        ' MODEL_PATH is wrong on purpose: the -a2= value must replace it.
        Dim Settings As String = Path.Combine(Folder, "tide.dat")
        ' Stations One and Two share model and gauge and differ only in image prefix, yet each
        ' must still yield its own chart.
        File.WriteAllLines(Settings, {"MODEL_PATH : /nowhere/", "GAUGE_PATH : " & Folder & "/", "IMAGE_PATH : " & Folder & "/",
            "<BeginFile>", "NAME : One", "MODEL : m.srh", "GAUGE : g.txt", "IMAGE : one_", "<EndFile>",
            "<BeginFile>", "NAME : Two", "MODEL : m.srh", "GAUGE : g.txt", "IMAGE : two_", "<EndFile>",
            "<BeginFile>", "NAME : Three", "MODEL : m.srh", "GAUGE : short.txt", "IMAGE : three_", "<EndFile>"})

        Dim Info As New ProcessStartInfo(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MohidTidalGaugeCharts.exe"), "-a1=" & Settings & " -a2=" & ModelFolder)
        Info.UseShellExecute = False
        Info.RedirectStandardError = True
        Using Program As Process = Process.Start(Info)
            ' Standard error is drained before waiting, so a full pipe cannot stall the child
            ' while the test waits for it to exit.
            Dim Errors As String = Program.StandardError.ReadToEnd()
            Program.WaitForExit()
            Assert.True(Program.ExitCode = 0, Errors)
        End Using

        For Each Name As String In {"one_20050307.gif", "two_20050307.gif", "three_20050307.gif"}
            ' The series are the only coloured pixels: text, grid and frame are grey.
            Dim Coloured As Integer = 0
            Using Picture As New Bitmap(Path.Combine(Folder, Name))
                Assert.Equal(New Size(600, 300), Picture.Size)
                For x As Integer = 0 To Picture.Width - 1
                    For y As Integer = 0 To Picture.Height - 1
                        Dim c As Color = Picture.GetPixel(x, y)
                        ' A pixel counts as coloured when any two of its channels differ.
                        If c.R <> c.G Or c.G <> c.B Then Coloured += 1
                    Next
                Next
            End Using
            Assert.True(Coloured > 1000, Name & ": " & Coloured & " coloured pixels")
        Next
    End Sub

    <Fact>
    Public Sub GaugeSeriesIsClippedToTheModelWindow()
        Dim Gauge As New Mohid_TidalGaugeCharts.ReadGaugePrevTimeSerie(WriteGauge("g.txt", -2, 6), Start, Start.AddHours(3))

        ' Rows from hour 0 to hour 3 survive the clipping, and the arrays are filled from index 1,
        ' so four rows give an upper bound of 4.
        Assert.Equal(4, UBound(Gauge.TideData))
        Assert.Equal(Start, Gauge.DateTime(1))
        Assert.Equal(Start.AddHours(3), Gauge.DateTime(4))
        Assert.Equal(CSng(2 + Math.Sin(0)), Gauge.TideData(1), 3)
        Assert.Equal(CSng(2 + Math.Sin(1.5)), Gauge.TideData(4), 3)
        ' Index 0 holds 0 and is not a data row; the rest are hours since the window start.
        Assert.Equal(New Single() {0, 0, 1, 2, 3}, Gauge.TimeHours)

        ' A window across a month's end, on a file that ends before the window does.
        Gauge = New Mohid_TidalGaugeCharts.ReadGaugePrevTimeSerie(WriteGauge("g.txt", 596, 602), Start.AddHours(598), Start.AddHours(603))
        ' Rows 598 to 602 fall inside the window, which runs to 603, so the fifth and last row
        ' read is the file's last row.
        Assert.Equal(Start.AddHours(602), Gauge.DateTime(5))
        Assert.Equal(New Single() {0, 0, 1, 2, 3, 4}, Gauge.TimeHours)
    End Sub
End Class
