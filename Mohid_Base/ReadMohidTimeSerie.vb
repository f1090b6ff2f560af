''' <summary>
''' Reads a time series file: keyword lines LOC_I, LOC_J, LOC_K, INITIAL_DATE, TIME_UNITS and
''' COLUMNS (the column names), then one row of numbers per line between &lt;BeginTimeSerie&gt;
''' and &lt;EndTimeSerie&gt;. Columns 2 to 7 of a row are its year, month, day, hour, minute and
''' second. Arrays are 1-based. A file without INITIAL_DATE or the block, or with a row that is
''' short or not numeric, raises an exception.
''' </summary>
Public Class ReadMohidTimeSerie

    Public LocI, LocJ, LocK As Integer
    Public InitialDate, EndDate As Date
    Public TimeUnits As String
    Public PropName() As String
    Public ModelData(,) As Single
    ' Time elapsed since InitialDate at each row.
    Public TimeDays(), TimeHours(), TimeMinutes(), TimeSeconds() As Single
    Public Size As Integer

    Public Sub New(ByVal FileName As String)

        Dim TimeSerieFile As New EnterData(FileName)
        Dim Columns As String = ""
        Dim Names() As String
        Dim Found As Boolean, Flag As Integer
        Dim First, Last, Row, Column As Integer
        Dim Line As String, Items() As Single
        Dim RowDate As Date, Elapsed As TimeSpan

        With TimeSerieFile
            .GetDataStr("LOC_I", LocI, 1)
            .GetDataStr("LOC_J", LocJ, 1)
            .GetDataStr("LOC_K", LocK, 1)
            .GetDataStr("TIME_UNITS", TimeUnits, 1)
            .GetDataTime("INITIAL_DATE", InitialDate, 1, Flag)
            If Flag = 0 Then Throw New Exception("INITIAL_DATE missing in " & FileName)

            .GetDataStr("COLUMNS", Columns, 1)
            Names = Columns.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
            ReDim PropName(Names.Length)
            Names.CopyTo(PropName, 1)

            .ExtractBlockFromBuffer("<BeginTimeSerie>", "<EndTimeSerie>", Found)
            If Not Found Then Throw New Exception("<BeginTimeSerie> block missing in " & FileName)
            .GetReadingLimits(First, Last, 2)

            Size = Last - First - 1
            ReDim ModelData(Size, Names.Length)
            ReDim TimeDays(Size), TimeHours(Size), TimeMinutes(Size), TimeSeconds(Size)

            EndDate = InitialDate
            For Row = 1 To Size
                .GetFullLine(First + Row, Line)
                .ExtractVectorFromString(Line, Items)
                For Column = 1 To Names.Length
                    ModelData(Row, Column) = Items(Column)
                Next

                RowDate = New Date(CInt(Items(2)), CInt(Items(3)), CInt(Items(4)), CInt(Items(5)), CInt(Items(6)), 0).AddSeconds(Items(7))
                Elapsed = RowDate - InitialDate
                TimeDays(Row) = Elapsed.TotalDays
                TimeHours(Row) = Elapsed.TotalHours
                TimeMinutes(Row) = Elapsed.TotalMinutes
                TimeSeconds(Row) = Elapsed.TotalSeconds
                EndDate = RowDate
            Next
        End With

    End Sub

End Class
