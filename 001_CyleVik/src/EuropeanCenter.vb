''' <summary>
''' Form that collects the original ECMWF file, the grid file name and the HDF5 output name for a
''' European Center format conversion, then writes them out as one action block. SaveData and the OK
''' handler check the same three names in the same order. The first one missing is reported, and
''' then nothing is written or the form stays open.
''' </summary>
Public Class EuropeanCenter

    Public Interpolation As InterpolateGrids

#Region " Interface "

#Region " Write "

    Public Sub SaveData(ByVal File As Mohid_Base.OutData)
        If ECMWFOriginal.File = Nothing Then
            MsgBox("Please define original ECMWF file.", , "Missing file")
        ElseIf ECMWFGrid.File = Nothing Then
            MsgBox("Please define name of ECMWF grid file.", , "Missing file")
        ElseIf ECMWFOutput.File = Nothing Then
            MsgBox("Please define output HDF5 file.", , "Missing file")
        Else
            ' The blank lines and the begin/end markers keep this block apart from other blocks
            ' written to the same output.
            File.WriteBlankLine()
            File.WriteDataLine("<begin_file>")
            File.WriteDataLine("ACTION ", "CONVERT EU CENTER FORMAT")
            File.WriteDataLine("FILENAME ", ECMWFOriginal.File)
            File.WriteDataLine("EUCENTER_GRID_FILENAME ", ECMWFGrid.File)
            File.WriteDataLine("OUTPUTFILENAME ", ECMWFOutput.File)
            ' The field count depends only on the FirstSemester check: checked gives 1281,
            ' unchecked gives 1274.
            If FirstSemester.Checked Then
                File.WriteDataLine("NUMBER_OF_FIELDS ", "1281")
            Else
                File.WriteDataLine("NUMBER_OF_FIELDS ", "1274")
            End If
            File.WriteDataLine("<end_file>")
            File.WriteBlankLine()
        End If
    End Sub

#End Region

#End Region

#Region " Private Functions "

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        ' When all three names are set, the result from the OK button is kept and the form closes.
        If ECMWFOriginal.File = Nothing Then
            MsgBox("Please define original ECMWF file.", , "Missing file")
            ' This runs after the OK button has set the result, so the result is cleared to keep
            ' the dialog open.
            Me.DialogResult = Windows.Forms.DialogResult.None
        ElseIf ECMWFGrid.File = Nothing Then
            MsgBox("Please define name of ECMWF grid file.", , "Missing file")
            Me.DialogResult = Windows.Forms.DialogResult.None
        ElseIf ECMWFOutput.File = Nothing Then
            MsgBox("Please define output HDF5 file.", , "Missing file")
            Me.DialogResult = Windows.Forms.DialogResult.None
        Else
        End If
    End Sub

#End Region

End Class
