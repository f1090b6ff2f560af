Imports System.IO
Imports Mohid_Base
Imports Xunit

Public Class ReadMohidTimeSerieTests

    Private Shared Function TempFile(ByVal ParamArray Lines() As String) As String
        Dim Name As String = Path.GetTempFileName()
        File.WriteAllLines(Name, Lines)
        Return Name
    End Function

    <Fact>
    Public Sub ReadsHeaderColumnsAndElapsedTime()
        ' The second row is 5400 seconds (1.5 hours) after the first and crosses midnight into the
        ' next month.
        Dim Name As String = TempFile("LOC_I : 12", "LOC_J : 30", "LOC_K : 1", "INITIAL_DATE : 2005 01 31 23 00 00",
            "TIME_UNITS : SECONDS", "COLUMNS : Seconds YY MM DD hh mm ss level",
            "<BeginTimeSerie>", "0 2005 1 31 23 0 0 1.5", "5400 2005 2 1 0 30 0 1.75", "<EndTimeSerie>")
        Dim Serie As New ReadMohidTimeSerie(Name)

        Assert.Equal(12, Serie.LocI)
        Assert.Equal(1, Serie.LocK)
        Assert.Equal("SECONDS", Serie.TimeUnits)
        ' Property names are indexed by column from 1, so eight columns give an upper bound of 8,
        ' with level last.
        Assert.Equal(8, UBound(Serie.PropName))
        Assert.Equal("level", Serie.PropName(8))
        Assert.Equal(2, Serie.Size)
        ' ModelData is indexed by row and then column, with rows counted from 1.
        Assert.Equal(2, UBound(Serie.ModelData, 1))
        Assert.Equal(1.75!, Serie.ModelData(2, 8))
        Assert.Equal(New Date(2005, 2, 1, 0, 30, 0), Serie.EndDate)
        ' Elapsed time is counted from the first row, so 5400 s becomes 1.5 h.
        Assert.Equal(1.5!, Serie.TimeHours(2))
        Assert.Equal(5400.0!, Serie.TimeSeconds(2))
        File.Delete(Name)
    End Sub

    ''' <summary>
    ''' A gauge file holds only rows, read through the whole-file limits as 002 does.
    ''' </summary>
    <Fact>
    Public Sub WholeFileLimitsReadRows()
        ' Two rows with no header or markers; the second row splits into seven numbers.
        Dim Name As String = TempFile("2005 1 31 23 0 0 1.5", "2005 2 1 0 0 0.5 -0.25")
        Dim Reader As New EnterData(Name)
        Dim First, Last As Integer, Line As String, Items() As Single

        Reader.GetReadingLimits(First, Last, 1)
        Assert.Equal(0, First)
        Assert.Equal(3, Last)
        Reader.GetFullLine(Last, Line)
        Assert.Null(Line)
        Reader.GetFullLine(First + 2, Line)
        Reader.ExtractVectorFromString(Line, Items)
        ' The split values are indexed from 1.
        Assert.Equal(7, UBound(Items))
        Assert.Equal(-0.25!, Items(7))
        File.Delete(Name)
    End Sub

    <Theory>
    <InlineData("COLUMNS : a b c d e f g h")>
    <InlineData("INITIAL_DATE : 2005 1 1 0 0 0")>
    <InlineData("INITIAL_DATE : 2005 1 1 0 0 0|<BeginTimeSerie>|0 2005 1 1 0 0 x 1|<EndTimeSerie>")>
    Public Sub BadFileRaises(ByVal Content As String)
        ' Each case is split on | into lines: columns with no data block, a date with no columns
        ' or rows, and a row with a non-numeric field.
        Dim Name As String = TempFile(Content.Split("|"c))
        Assert.ThrowsAny(Of Exception)(Function() New ReadMohidTimeSerie(Name))
        File.Delete(Name)
    End Sub

End Class
