Imports System.IO
Imports Mohid_Base
Imports Xunit

Public Class EnterDataTests

    Private Shared Function TempFile(ByVal ParamArray Lines() As String) As String
        Dim Name As String = Path.GetTempFileName()
        File.WriteAllLines(Name, Lines)
        Return Name
    End Function

    <Fact>
    Public Sub WrittenValuesReadBack()
        ' Numbers and dates are written the same in a culture with a decimal comma.
        Dim Culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' The thread switches to a culture with a decimal comma, and Finally restores the old one
        ' whatever the outcome, so later tests on this thread keep their culture.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("fr-FR")
        Try
            Dim Name As String = Path.GetTempFileName()
            Dim Writer As New OutData(Name)
            ' The key is written with a trailing space and read back without it, and the value
            ' holds spaces and a colon.
            Writer.WriteDataLine("FILENAME ", "C:\My data\a.dat")
            Writer.WriteDataLine("ACTIVE_FREE VERTICAL MOVEMENT", 42)
            Writer.WriteDataLine("DEFAULTVALUE", 0.25!)
            Writer.WriteDataLine("ON", True)
            Writer.WriteDataLine("OFF", False)
            Writer.WriteDataLine("START", New Date(2005, 3, 7, 13, 45, 30))
            Writer.WriteBlankLine()
            Writer.WriteDataLine("<BeginDescription>")
            ' Finish comes before the reader opens the same file.
            Writer.Finish()

            Dim Reader As New EnterData(Name)
            ' The file is closed once read, as 007 locks it right after.
            Using New FileStream(Name, FileMode.Open, FileAccess.ReadWrite, FileShare.None)
            End Using

            Dim Text As String = "unchanged", Number As Integer, Value As String
            Dim Flag As Integer, OnValue, OffValue As Boolean, Start As Date
            ' Search type 1 reads the whole file, and Flag comes back 1 for a key that was found.
            Reader.GetDataStr("FILENAME", Text, 1, Flag)
            Assert.Equal("C:\My data\a.dat", Text)
            Assert.Equal(1, Flag)
            Reader.GetDataStr("ACTIVE_FREE VERTICAL MOVEMENT", Number)
            ' A Single read back as text shows it was written with a decimal point even under the
            ' comma culture.
            Reader.GetDataStr("DEFAULTVALUE", Value)
            Reader.GetDataLog("ON", OnValue)
            ' OffValue starts True, so a False result proves the reader assigned it.
            OffValue = True
            Reader.GetDataLog("OFF", OffValue)
            Reader.GetDataTime("START", Start, 0, Flag)
            Assert.Equal(42, Number)
            Assert.Equal("0.25", Value)
            Assert.True(OnValue)
            Assert.False(OffValue)
            Assert.Equal(New Date(2005, 3, 7, 13, 45, 30), Start)

            ' A missing key leaves the value as it was.
            Reader.GetDataStr("MISSING", Text, 0, Flag)
            Assert.Equal("C:\My data\a.dat", Text)
            Assert.Equal(0, Flag)

            Dim Line As String
            Reader.GetFullLine(8, Line)
            Assert.Equal("<BeginDescription>", Line)
            File.Delete(Name)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = Culture
        End Try
    End Sub

    <Fact>
    Public Sub SearchTypesPickTheRange()
        Dim Name As String = TempFile("NAME : top", "<begin>", "NAME : inner", "<end>")
        Dim Reader As New EnterData(Name)
        Dim Text As String, Found As Boolean, Flag As Integer

        ' No block has been extracted yet, so the default search covers the whole file and finds
        ' the first NAME.
        Reader.GetDataStr("NAME", Text)
        Assert.Equal("top", Text)
        Reader.ExtractBlockFromBuffer("<begin>", "<end>", Found)
        ' After extraction the default search covers the extracted block, while type 1 still reads
        ' the whole file and type 2 the block.
        Reader.GetDataStr("NAME", Text)
        Assert.Equal("inner", Text)
        Reader.GetDataStr("NAME", Text, 1)
        Assert.Equal("top", Text)
        Reader.GetDataStr("NAME", Text, 2)
        Assert.Equal("inner", Text)

        ' With no block left, the default is the whole file and type 2 finds nothing.
        Reader.ExtractBlockFromBuffer("<begin>", "<end>", Found)
        ' The file holds a single begin/end pair, so the second extraction finds none.
        Assert.False(Found)
        Reader.GetDataStr("NAME", Text)
        Assert.Equal("top", Text)
        Reader.GetDataStr("NAME", Text, 2, Flag)
        Assert.Equal(0, Flag)
        File.Delete(Name)
    End Sub

    ''' <summary>
    ''' Reads a project file the way 007's ReadProjectFile does; a search that finds nothing
    ''' restarts at the top of its block, so the blocks may come in any order.
    ''' </summary>
    <Fact>
    Public Sub BlocksIterateAsTheProjectReaderUsesThem()
        ' Nesting runs project, then simulation, then description, images, time series and runs
        ' inside a simulation, with descriptions again inside runs; the second simulation holds
        ' only a run.
        Dim Name As String = TempFile("PROJECT_NAME : P", "<BeginDescription>", "project", "<EndDescription>",
            "<BeginSimulation>", "SIMULATION_NAME : S1", "<BeginDescription>", "sim one", "<EndDescription>",
            "<BeginImages>", "FILE_IMS : i.ims", "<EndImages>",
            "<BeginTimeSerie>", "FILE_TSS : a.tss", "<EndTimeSerie>", "<BeginTimeSerie>", "FILE_TSS : b.tss", "<EndTimeSerie>",
            "<BeginRun>", "RUN_ID : 1", "<BeginDescription>", "run 1", "line 2", "<EndDescription>", "<EndRun>",
            "<BeginRun>", "RUN_ID : 2", "<BeginDescription>", "<EndDescription>", "<EndRun>",
            "<EndSimulation>",
            "<BeginSimulation>", "SIMULATION_NAME : S2", "<BeginRun>", "RUN_ID : 3", "<EndRun>", "<EndSimulation>")
        Dim Reader As New EnterData(Name)
        Dim Found, FoundInner, FoundDescription As Boolean
        Dim Text As String, First, Last As Integer
        Dim Seen As New System.Text.StringBuilder

        Reader.ExtractBlockFromBuffer("<BeginDescription>", "<EndDescription>", Found)
        Reader.GetReadingLimits(First, Last, 2)
        Assert.Equal(2, First)
        Assert.Equal(4, Last)

        ' Each extraction from the buffer moves on to the next simulation, and Found turns False
        ' after the last one.
        Reader.ExtractBlockFromBuffer("<BeginSimulation>", "<EndSimulation>", Found)
        Do While Found
            Reader.GetDataStr("SIMULATION_NAME", Text, 2)
            Seen.Append(Text)
            ' A description inside a simulation is found one level down and measured with type 3;
            ' First + 1 is the first line after its begin marker.
            Reader.ExtractBlockFromBlock("<BeginDescription>", "<EndDescription>", FoundDescription)
            If FoundDescription Then
                Reader.GetReadingLimits(First, Last, 3)
                Reader.GetFullLine(First + 1, Text)
                Seen.Append("(" & Text & ")")
            End If
            ' Each call moves to the next time series block of the simulation, and the default
            ' search reads the block just found, giving a.tss and then b.tss.
            Reader.ExtractBlockFromBlock("<BeginTimeSerie>", "<EndTimeSerie>", FoundInner)
            Do While FoundInner
                Reader.GetDataStr("FILE_TSS", Text)
                Seen.Append(" " & Text)
                Reader.ExtractBlockFromBlock("<BeginTimeSerie>", "<EndTimeSerie>", FoundInner)
            Loop
            Reader.ExtractBlockFromBlock("<BeginImages>", "<EndImages>", FoundInner)
            If FoundInner Then
                Reader.GetDataStr("FILE_IMS", Text, 3)
                Seen.Append(" " & Text)
            End If
            ' The first simulation holds one images block, so a second search reports none.
            Reader.ExtractBlockFromBlock("<BeginImages>", "<EndImages>", FoundInner)
            Assert.False(FoundInner)
            Reader.ExtractBlockFromBlock("<BeginRun>", "<EndRun>", FoundInner)
            Do While FoundInner
                Reader.GetDataStr("RUN_ID", Text, 3)
                Seen.Append(" run" & Text)
                ' Run descriptions sit a third level down. Last - First - 1 counts the lines
                ' between the markers: 2 for run 1 and 0 for run 2, whose markers are adjacent.
                Reader.ExtractBlockFromBlockFromBlock("<BeginDescription>", "<EndDescription>", FoundDescription)
                If FoundDescription Then
                    Reader.GetReadingLimits(First, Last, 4)
                    Seen.Append("[" & (Last - First - 1) & "]")
                End If
                Reader.ExtractBlockFromBlock("<BeginRun>", "<EndRun>", FoundInner)
            Loop
            Seen.Append(";")
            ' S2 has no description, time series or images, so it adds only its run.
            Reader.ExtractBlockFromBuffer("<BeginSimulation>", "<EndSimulation>", Found)
        Loop

        Assert.Equal("S1(sim one) a.tss b.tss i.ims run1[2] run2[0];S2 run3;", Seen.ToString())
        File.Delete(Name)
    End Sub

End Class
