' A Windows Forms dialog that collects three file paths for an MM5 format conversion and writes
' them as a block into an output data file. ButtonOK_Click checks that all three paths are set and
' keeps the dialog open if one is empty. SaveData repeats the same checks before writing anything.
Option Strict Off
Option Explicit On 
Imports Mohid_Base

Public Class MM5

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Interpolation As InterpolateGrids

    ''' <summary>
    ''' If any path is empty, it shows a message and writes nothing. Otherwise it emits a begin/end
    ''' block holding the action and the three filenames, with blank lines around it.
    ''' </summary>
    Public Sub SaveData(ByVal File As OutData)
        If MM5Original.File = vbNullString Then
            MsgBox("Please define original MM5 file.", MsgBoxStyle.OKOnly, "Missing file")
            Exit Sub
        End If
        If MM5Grid.File = vbNullString Then
            MsgBox("Please define name to new MM5 grid file.", MsgBoxStyle.OKOnly, "Missing file")
            Exit Sub
        End If
        If MM5Output.File = vbNullString Then
            MsgBox("Please define output HDF5 file.", MsgBoxStyle.OKOnly, "Missing file")
            Exit Sub
        End If
        File.WriteBlankLine()
        File.WriteDataLine("<begin_file>")
        File.WriteDataLine("ACTION ", "CONVERT MM5 FORMAT")
        File.WriteDataLine("FILENAME ", MM5Original.File)
        File.WriteDataLine("OUTPUT_GRID_FILENAME ", MM5Grid.File)
        File.WriteDataLine("OUTPUTFILENAME ", MM5Output.File)
        File.WriteDataLine("<end_file>")
        File.WriteBlankLine()
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        If MM5Original.File = vbNullString Then
            MsgBox("Please define original MM5 file.", MsgBoxStyle.OKOnly, "Missing file")
            ' Setting DialogResult to None keeps a modal form from closing, so the user can supply
            ' the missing path.
            Me.DialogResult = Windows.Forms.DialogResult.None
            Exit Sub
        End If
        If MM5Grid.File = vbNullString Then
            MsgBox("Please define name to new MM5 grid file.", MsgBoxStyle.OKOnly, "Missing file")
            Me.DialogResult = Windows.Forms.DialogResult.None
            Exit Sub
        End If
        If MM5Output.File = vbNullString Then
            MsgBox("Please define output HDF5 file.", MsgBoxStyle.OKOnly, "Missing file")
            Me.DialogResult = Windows.Forms.DialogResult.None
            Exit Sub
        End If
    End Sub
End Class
