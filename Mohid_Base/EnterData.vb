''' <summary>
''' Reads a keyword data file into memory and closes it. A keyword line is "KEYWORD : value"; the
''' value is everything after the first ":", trimmed. Blocks are the lines between a begin tag line
''' and an end tag line. Lines are numbered from 1.
''' </summary>
Public Class EnterData

    Private Lines() As String
    Private LineCount As Integer

    ' Levels as GetReadingLimits numbers them: 1 the whole file, 2 the block found by
    ' ExtractBlockFromBuffer, 3 by ExtractBlockFromBlock, 4 by ExtractBlockFromBlockFromBlock.
    ' BlockBegin and BlockEnd hold the tag lines; the whole file runs from line 0 to LineCount + 1.
    Private BlockBegin(4) As Integer
    Private BlockEnd(4) As Integer
    Private BlockFound(4) As Boolean
    ' The line where the next search of each level starts.
    Private SearchFrom(4) As Integer

    Public Sub New(ByVal FileName As String)

        Dim FileLines() As String = System.IO.File.ReadAllLines(FileName)

        LineCount = FileLines.Length
        ReDim Lines(LineCount)
        FileLines.CopyTo(Lines, 1)

        BlockBegin(1) = 0
        BlockEnd(1) = LineCount + 1
        BlockFound(1) = True
        SearchFrom(2) = 1

    End Sub

#Region " Keywords "

    ''' <summary>
    ''' SearchType 0 or 1 searches the whole file, 2, 3 and 4 the block of that level. Without it,
    ''' the innermost block found is searched, else the whole file. A missing keyword leaves Value
    ''' unchanged and sets Flag to 0; a found one sets Flag to 1.
    ''' </summary>
    Public Sub GetDataStr(ByVal Keyword As String, ByRef Value As String, Optional ByVal SearchType As Integer = -1, Optional ByRef Flag As Integer = 0)

        Dim Text As String = FindValue(Keyword, SearchType)

        If Text Is Nothing Then
            Flag = 0
        Else
            Value = Text
            Flag = 1
        End If

    End Sub

    ''' <summary>
    ''' Reads "1"/"0" (as OutData writes a Boolean) or "True"/"False".
    ''' </summary>
    Public Sub GetDataLog(ByVal Keyword As String, ByRef Value As Boolean, Optional ByVal SearchType As Integer = -1, Optional ByRef Flag As Integer = 0)

        Dim Text As String = FindValue(Keyword, SearchType)

        If Text Is Nothing Then
            Flag = 0
        Else
            Value = CBool(Text)
            Flag = 1
        End If

    End Sub

    ''' <summary>
    ''' Reads "year month day hour minute second" (as OutData writes a Date); the seconds may have
    ''' a fraction.
    ''' </summary>
    Public Sub GetDataTime(ByVal Keyword As String, ByRef Value As Date, Optional ByVal SearchType As Integer = -1, Optional ByRef Flag As Integer = 0)

        Dim Text As String = FindValue(Keyword, SearchType)
        Dim Items() As Single

        If Text Is Nothing Then
            Flag = 0
        Else
            ExtractVectorFromString(Text, Items)
            Value = New Date(CInt(Items(1)), CInt(Items(2)), CInt(Items(3)), CInt(Items(4)), CInt(Items(5)), 0).AddSeconds(Items(6))
            Flag = 1
        End If

    End Sub

    ' Returns the value of the first line of the searched range whose key is Keyword, or Nothing.
    Private Function FindValue(ByVal Keyword As String, ByVal SearchType As Integer) As String

        Dim Level, i, Separator As Integer

        If SearchType < 0 Then
            Level = 4
            Do While Not BlockFound(Level)
                Level = Level - 1
            Loop
        Else
            Level = Math.Max(SearchType, 1)
        End If

        If Not BlockFound(Level) Then Return Nothing

        Keyword = Trim(Keyword)
        For i = BlockBegin(Level) + 1 To BlockEnd(Level) - 1
            Separator = InStr(Lines(i), ":")
            If Separator > 0 AndAlso Trim(Left(Lines(i), Separator - 1)) = Keyword Then
                Return Trim(Mid(Lines(i), Separator + 1))
            End If
        Next

        Return Nothing

    End Function

#End Region

#Region " Blocks "

    ''' <summary>
    ''' Each call finds the next block of the file between the tags; Found is False when none is
    ''' left, and the next search starts again from the top.
    ''' </summary>
    Public Sub ExtractBlockFromBuffer(ByVal BeginTag As String, ByVal EndTag As String, ByRef Found As Boolean)
        ExtractBlock(2, BeginTag, EndTag, Found)
    End Sub

    ''' <summary>
    ''' As ExtractBlockFromBuffer, inside the block it found.
    ''' </summary>
    Public Sub ExtractBlockFromBlock(ByVal BeginTag As String, ByVal EndTag As String, ByRef Found As Boolean)
        ExtractBlock(3, BeginTag, EndTag, Found)
    End Sub

    ''' <summary>
    ''' As ExtractBlockFromBuffer, inside the block ExtractBlockFromBlock found.
    ''' </summary>
    Public Sub ExtractBlockFromBlockFromBlock(ByVal BeginTag As String, ByVal EndTag As String, ByRef Found As Boolean)
        ExtractBlock(4, BeginTag, EndTag, Found)
    End Sub

    Private Sub ExtractBlock(ByVal Level As Integer, ByVal BeginTag As String, ByVal EndTag As String, ByRef Found As Boolean)

        Dim i, First, Last As Integer

        Found = False
        If BlockFound(Level - 1) Then
            For i = SearchFrom(Level) To BlockEnd(Level - 1) - 1
                If First = 0 Then
                    If Trim(Lines(i)) = BeginTag Then First = i
                ElseIf Trim(Lines(i)) = EndTag Then
                    Last = i
                    Found = True
                    Exit For
                End If
            Next
        End If

        BlockFound(Level) = Found
        If Found Then
            BlockBegin(Level) = First
            BlockEnd(Level) = Last
            SearchFrom(Level) = Last + 1
        Else
            SearchFrom(Level) = BlockBegin(Level - 1) + 1
        End If

        ' A new block, or none, restarts the searches inside it.
        For i = Level + 1 To 4
            BlockFound(i) = False
            SearchFrom(i) = First + 1
        Next

    End Sub

    ''' <summary>
    ''' The tag lines of the block of that level (see BlockBegin); level 1 gives 0 and the line count
    ''' plus 1, lines that GetFullLine returns as Nothing.
    ''' </summary>
    Public Sub GetReadingLimits(ByRef First As Integer, ByRef Last As Integer, ByVal Level As Integer)
        First = BlockBegin(Level)
        Last = BlockEnd(Level)
    End Sub

    ''' <summary>
    ''' The line as it is in the file, or Nothing outside it.
    ''' </summary>
    Public Sub GetFullLine(ByVal LineNumber As Integer, ByRef Line As String)
        If LineNumber >= 1 And LineNumber <= LineCount Then
            Line = Lines(LineNumber)
        Else
            Line = Nothing
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Reads the numbers of a line, separated by spaces or tabs, into Items(1) to Items(n); Items(0)
    ''' is unused.
    ''' </summary>
    Public Sub ExtractVectorFromString(ByVal Line As String, ByRef Items() As Single)

        Dim Words() As String = Line.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
        Dim i As Integer

        ReDim Items(Words.Length)
        For i = 1 To Words.Length
            Items(i) = Single.Parse(Words(i - 1), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture)
        Next

    End Sub

End Class
