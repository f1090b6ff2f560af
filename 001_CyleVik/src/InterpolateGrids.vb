' Collects file names, an interpolation choice and a time range on a Windows form, then writes
' them as one keyword block into an output file passed in by the caller. SaveData checks the four
' file fields in a fixed order. If any is empty it shows a message box and writes nothing.
Imports Mohid_Base


Public Class InterpolateGrids
    Inherits System.Windows.Forms.Form

    Public StartDate As Date
    Public EndDate As Date

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Only the first empty field is reported, so a user missing several files sees one message per
    ''' attempt.
    ''' </summary>
    Public Sub SaveData(ByVal File As OutData)
        If Father.File = Nothing Then
            MsgBox("Please define father file containing original information.", , "Missing file")
        ElseIf FatherGrid.File = Nothing Then
            MsgBox("Please define father grid file.", , "Missing file")
        ElseIf SonOutput.File = Nothing Then
            MsgBox("Please define output HDF5 file.", , "Missing file")
        ElseIf SonGrid.File = Nothing Then
            MsgBox("Please define son grid file.", , "Missing file")
        Else
            ' Blank lines and the begin and end markers separate this block from others in the
            ' same file.
            File.WriteBlankLine()
            File.WriteDataLine("<begin_file>")
            File.WriteDataLine("ACTION ", "INTERPOLATE GRIDS")
            File.WriteDataLine("FATHER_FILENAME ", Father.File)
            File.WriteDataLine("FATHER_GRID_FILENAME ", FatherGrid.File)
            File.WriteDataLine("OUTPUTFILENAME ", SonOutput.File)
            File.WriteDataLine("NEW_GRID_FILENAME ", SonGrid.File)
            ' A checked Bilinear box writes type 1. Any other state writes type 2.
            If Bilinear.Checked = True Then
                File.WriteDataLine("TYPE_OF_INTERPOLATION ", "1")
            Else
                File.WriteDataLine("TYPE_OF_INTERPOLATION ", "2")
            End If
            ' The time range is read from the Start and Finish controls when the block is written.
            File.WriteDataLine("START ", Start.Value)
            File.WriteDataLine("END ", Finish.Value)
            File.WriteDataLine("<end_file>")
            File.WriteBlankLine()
        End If
    End Sub


End Class
