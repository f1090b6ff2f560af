''' <summary>
''' Loads a gauge tide prediction file with seven columns per row (year, month, day, hour, minute,
''' seconds, level) and keeps the rows whose timestamps fall between InitialDate and EndDate, both
''' ends included. Rows first go into temporary arrays at their row index. The run from the first to
''' the last matching row is then copied into the public 1-based arrays, with elapsed hours and days
''' measured from the first kept sample.
''' </summary>
Public Class ReadGaugePrevTimeSerie

    Public TideData() As Single
    Public DateTime() As System.DateTime
    Public TimeHours() As Single
    Public TimeDays() As Single

    Public Sub New(ByVal FileName As String, ByVal InitialDate As System.DateTime, ByVal EndDate As System.DateTime)

        Dim ReadInputFiles As Mohid_Base.EnterData
        Dim NumberOfColumns, BufferLineNumberBegin, BufferLineNumberEnd, BufferLineActual As Integer
        Dim BufferLine, ErrorMessage As String
        Dim TemporaryTideData() As Single
        Dim BufferLineItems() As Single
        Dim TemporaryDateTime() As System.DateTime
        Dim FlagAux As Boolean = True
        Dim nCount, nFirst, nLast, iHour, iMinute, iSecond As Integer
        Dim Year, Month, Day, iMillisecond As Integer
        Dim TimeSeries As System.DateTime

        ReadInputFiles = New Mohid_Base.EnterData(FileName)

        With ReadInputFiles

            .GetReadingLimits(BufferLineNumberBegin, BufferLineNumberEnd, 1)

            .GetFullLine(BufferLineNumberBegin + 1, BufferLine)

            .ExtractVectorFromString(BufferLine, BufferLineItems)

            NumberOfColumns = UBound(BufferLineItems)

            ' A wrong column count shows a message and returns early, leaving every public array
            ' as Nothing.
            If NumberOfColumns <> 7 Then
                ErrorMessage = "O número de colunas do output do tideprev não é 7"
                MsgBox(ErrorMessage)
                Exit Sub
            End If

            ' Sized to the number of data rows between the reading limits and indexed by row
            ' number from 1, so slot 0 is unused.
            ReDim TemporaryTideData(BufferLineNumberEnd - BufferLineNumberBegin - 1)
            ReDim TemporaryDateTime(BufferLineNumberEnd - BufferLineNumberBegin - 1)

            nCount = 0

            For BufferLineActual = 1 To BufferLineNumberEnd - BufferLineNumberBegin - 1

                Call .GetFullLine(BufferLineActual + BufferLineNumberBegin, BufferLine)

                Call .ExtractVectorFromString(BufferLine, BufferLineItems)

                Year = Int(BufferLineItems(1))
                Month = Int(BufferLineItems(2))
                Day = Int(BufferLineItems(3))
                iHour = Int(BufferLineItems(4))
                iMinute = Int(BufferLineItems(5))
                iSecond = Int(BufferLineItems(6))
                ' Fractional seconds become milliseconds: 12.25 gives second 12 and millisecond
                ' 250.
                iMillisecond = Int((BufferLineItems(6) - Int(BufferLineItems(6))) * 1000)

                TimeSeries = New System.DateTime(Year, Month, Day, iHour, iMinute, iSecond, iMillisecond)

                If TimeSeries >= InitialDate And TimeSeries <= EndDate Then
                    If FlagAux Then
                        FlagAux = False
                        nFirst = BufferLineActual
                    End If
                    TemporaryDateTime(BufferLineActual) = TimeSeries
                    TemporaryTideData(BufferLineActual) = BufferLineItems(7)
                    nCount = nCount + 1
                    nLast = BufferLineActual
                End If

                ' Rows are taken to be in time order, so reading stops at the first row past
                ' EndDate.
                If TimeSeries > EndDate Then
                    ' nLast is the row just before the first one past EndDate.
                    nLast = BufferLineActual - 1
                    Exit For
                End If


            Next

            ' The count is recomputed from the first and last rows, which replaces the running
            ' total: rows 5 to 8 in the window give nCount 4.
            nCount = nLast - nFirst + 1
            ' Output arrays are 1-based with element 0 unused, matching how RenderGraph reads
            ' items 1 to UBound.
            ReDim TideData(nCount)
            ReDim DateTime(nCount)

            ReDim TimeHours(nCount)
            ReDim TimeDays(nCount)
            For BufferLineActual = 1 To nCount
                TideData(BufferLineActual) = TemporaryTideData(nFirst - 1 + BufferLineActual)
                DateTime(BufferLineActual) = TemporaryDateTime(nFirst - 1 + BufferLineActual)
                ' Hours since the first sample, taken from the full date and time difference. A
                ' sample at 06:30 on the same day as a 00:00 start gives 6.5.
                TimeHours(BufferLineActual) = CSng((DateTime(BufferLineActual) - DateTime(1)).TotalHours)
                ' A sample 36 hours after the first gives 1.5 days.
                TimeDays(BufferLineActual) = TimeHours(BufferLineActual) / 24
            Next

        End With


    End Sub

End Class
