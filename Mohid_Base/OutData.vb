Imports System.Globalization

''' <summary>
''' Creates or overwrites a keyword data file that EnterData reads back. A keyword line is written
''' as "KEYWORD : value"; Finish must be called to flush and close the file.
''' </summary>
Public Class OutData

    Private Writer As System.IO.StreamWriter

    Public Sub New(ByVal FileName As String)
        Writer = New System.IO.StreamWriter(FileName, False)
    End Sub

    ''' <summary>
    ''' Writes the line as it is, e.g. a block tag.
    ''' </summary>
    Public Sub WriteDataLine(ByVal Line As String)
        Writer.WriteLine(Line)
    End Sub

    Public Sub WriteDataLine(ByVal Keyword As String, ByVal Value As String)
        Writer.WriteLine(Trim(Keyword) & " : " & Value)
    End Sub

    Public Sub WriteDataLine(ByVal Keyword As String, ByVal Value As Integer)
        WriteDataLine(Keyword, Value.ToString(CultureInfo.InvariantCulture))
    End Sub

    Public Sub WriteDataLine(ByVal Keyword As String, ByVal Value As Single)
        WriteDataLine(Keyword, Value.ToString(CultureInfo.InvariantCulture))
    End Sub

    ''' <summary>
    ''' True is written as 1 and False as 0.
    ''' </summary>
    Public Sub WriteDataLine(ByVal Keyword As String, ByVal Value As Boolean)
        If Value Then
            WriteDataLine(Keyword, "1")
        Else
            WriteDataLine(Keyword, "0")
        End If
    End Sub

    ''' <summary>
    ''' Written as "year month day hour minute second", e.g. "2005 01 31 12 00 00".
    ''' </summary>
    Public Sub WriteDataLine(ByVal Keyword As String, ByVal Value As Date)
        WriteDataLine(Keyword, Value.ToString("yyyy MM dd HH mm ss", CultureInfo.InvariantCulture))
    End Sub

    Public Sub WriteBlankLine()
        Writer.WriteLine()
    End Sub

    Public Sub Finish()
        Writer.Close()
    End Sub

End Class
