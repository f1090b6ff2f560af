''' <summary>
''' Edits a keyword-based settings file for hydrodynamic input and output from the form's check
''' boxes, text boxes and combo boxes. On load the input and output tabs are disabled, and then the
''' file, if present, is read into the controls. The OK button deletes the file and rewrites it from
''' the current control state. Reading and writing use the same keywords and the same check-box
''' conditions, so a saved file loads back into the same state. The CheckedChanged handlers keep
''' tabs and groups enabled in step with their check boxes.
''' </summary>
Public Class HydrodynamicFile
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Default path for the parameterless constructor; the other constructor replaces it with the
    ''' caller's path before the form loads.
    ''' </summary>
    Dim DataFile As String = "C:\Hydrodynamicfile.dat"

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Sub New(ByVal DF As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        DataFile = DF
        'Add any initialization after the InitializeComponent() call

    End Sub


    Private Sub chkInput_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkInput.CheckedChanged
        TabInput.Enabled = chkInput.Checked
    End Sub

    Private Sub chkOutput_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOutput.CheckedChanged
        TabOutput.Enabled = chkOutput.Checked
    End Sub

    Private Sub btnBrowseInfield_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseInfield.Click
        If OpenFileInput.ShowDialog = DialogResult.OK Then
            txtInField.Text = OpenFileInput.FileName
        End If

    End Sub

    Private Sub btnBrowseOutput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseOutput.Click
        If SaveFileOutput.ShowDialog = DialogResult.OK Then
            txtOutField.Text = SaveFileOutput.FileName
        End If
    End Sub

    ''' <summary>
    ''' The New Batim group is enabled when either the window or space integration is checked, which
    ''' matches the condition used when reading and writing NEW_BATIM.
    ''' </summary>
    Private Sub chkSpaceIntegration_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSpaceIntegration.CheckedChanged
        GroupSpaceIntegration.Enabled = chkSpaceIntegration.Checked

        If chkWindow.Checked Or chkSpaceIntegration.Checked Then
            GroupNewBatim.Enabled = True
        Else
            GroupNewBatim.Enabled = False
        End If

    End Sub

    Private Sub chkWindow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkWindow.CheckedChanged
        GroupWindow.Enabled = chkWindow.Checked

        If chkWindow.Checked Or chkSpaceIntegration.Checked Then
            GroupNewBatim.Enabled = True
        Else
            GroupNewBatim.Enabled = False
        End If
    End Sub

    Private Sub btnBrowseNewBatim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseNewBatim.Click
        If SaveFileBatim.ShowDialog = DialogResult.OK Then
            txtNewBatim.Text = SaveFileBatim.FileName
        End If

    End Sub

    ''' <summary>
    ''' The tabs start disabled, and only the chkInput or chkOutput handlers enable them again.
    ''' </summary>
    Private Sub HydrodynamicFile_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Search and Load Data file

        TabInput.Enabled = False
        TabOutput.Enabled = False

        ' Any exception while reading becomes a message box, and the form still opens with
        ' whatever values were filled before the failure.
        Try
            ReadDataFile()
        Catch ex As Exception
            MsgBox("Error Reading " & DataFile, MsgBoxStyle.Critical, "Error")
        End Try

    End Sub

    Private Sub ReadDataFile()
        ' With no file, the controls keep their designer defaults.
        If Not System.IO.File.Exists(DataFile) Then
            Exit Sub
        End If

        Dim EnterData As New Mohid_Base.EnterData(DataFile)
        Dim Window As String
        Dim aux() As String


        ' INPUT and OUTPUT are read first because their check boxes decide which of the following
        ' keywords are read.
        EnterData.GetDataLog("INPUT", chkInput.Checked, 0, 0)
        EnterData.GetDataLog("OUTPUT", chkOutput.Checked, 0, 0)

        If chkInput.Checked Then
            EnterData.GetDataStr("IN_FIELD", txtInField.Text, 0, 0)
            EnterData.GetDataStr("IN_FILE_TYPE", ComboFileType.Text, 0, 0)
            EnterData.GetDataLog("LOAD_TO_MEMORY", chkLoadToMemory.Checked, 0, 0)
            EnterData.GetDataStr("IN_FILE_VERSION", ComboInFileVersion.Text, 0, 0)
        End If

        If chkOutput.Checked Then
            EnterData.GetDataStr("OUT_FIELD", txtOutField.Text, 0, 0)
            EnterData.GetDataLog("TIME_INTEGRATION", chkTimeIntegation.Checked, 0, 0)
            EnterData.GetDataStr("OUT_FILE_VERSION", ComboOutFileVersion.Text, 0, 0)
            EnterData.GetDataLog("SPACE_INTEGRATION", chkSpaceIntegration.Checked, 0, 0)
            EnterData.GetDataStr("DT_HYDROFILE", txtDTRecording.Text, 0, 0)

            ' If OUTPUT is off, this block is skipped and chkSpaceIntegration keeps its current
            ' state, which can still enable NEW_BATIM below.
            If chkSpaceIntegration.Checked Then
                EnterData.GetDataStr("N_ITEGRATION_CELLS", txtIntegrationCells.Text, 0, 0)
                EnterData.GetDataStr("BAT_INTEGRATION_TYPE", ComboIntegrationType.Text, 0, 0)
            End If

        End If

        ' WINDOW is read whatever the input and output flags are.
        EnterData.GetDataStr("WINDOW", Window, 0, 0)
        aux = Split(Window, " ")

        ' Exactly four space-separated parts are needed, e.g. "1 50 1 80" gives ILB=1, IUB=50,
        ' JLB=1, JUB=80. A doubled space adds an empty part, and a missing keyword leaves fewer
        ' parts, so the window ends up unchecked.
        If UBound(aux) <> 3 Then
            chkWindow.Checked = False
        Else
            chkWindow.Checked = True
            txtILB.Text = aux(0)
            txtIUB.Text = aux(1)
            txtJLB.Text = aux(2)
            txtJUB.Text = aux(3)
        End If

        If chkWindow.Checked Or chkSpaceIntegration.Checked Then
            EnterData.GetDataStr("NEW_BATIM", txtNewBatim.Text, 0, 0)
        End If


    End Sub

    ''' <summary>
    ''' Mirrors ReadDataFile keyword by keyword and writes only the sections whose check boxes are
    ''' ticked.
    ''' </summary>
    Private Sub WriteDataFile()

        ' Deleting the old file first means keywords from sections that are now unchecked do not
        ' remain from an earlier save.
        If System.IO.File.Exists(DataFile) Then
            System.IO.File.Delete(DataFile)
        End If

        Dim writeData As New Mohid_Base.OutData(DataFile)

        writeData.WriteDataLine("INPUT", chkInput.Checked)
        writeData.WriteDataLine("OUTPUT", chkOutput.Checked)

        If chkInput.Checked Then
            writeData.WriteDataLine("IN_FIELD", txtInField.Text)
            writeData.WriteDataLine("IN_FILE_TYPE", ComboFileType.Text)
            writeData.WriteDataLine("LOAD_TO_MEMORY", chkLoadToMemory.Checked)
            writeData.WriteDataLine("IN_FILE_VERSION", ComboInFileVersion.Text)
        End If

        If chkOutput.Checked Then
            writeData.WriteDataLine("OUT_FIELD", txtOutField.Text)
            writeData.WriteDataLine("TIME_INTEGRATION", chkTimeIntegation.Checked)
            writeData.WriteDataLine("OUT_FILE_VERSION", ComboOutFileVersion.Text)
            writeData.WriteDataLine("SPACE_INTEGRATION", chkSpaceIntegration.Checked)
            writeData.WriteDataLine("DT_HYDROFILE", txtDTRecording.Text)

            If chkSpaceIntegration.Checked Then
                writeData.WriteDataLine("N_ITEGRATION_CELLS", txtIntegrationCells.Text)
                writeData.WriteDataLine("BAT_INTEGRATION_TYPE", ComboIntegrationType.Text)
            End If

        End If

        If chkWindow.Checked Then
            ' The four bounds are joined with single spaces, which is the form ReadDataFile splits
            ' back into four parts.
            writeData.WriteDataLine("WINDOW", txtILB.Text & " " & txtIUB.Text & " " & txtJLB.Text & " " & txtJUB.Text)
        End If


        If chkWindow.Checked Or chkSpaceIntegration.Checked Then
            writeData.WriteDataLine("NEW_BATIM", txtNewBatim.Text)
        End If
        ' Finish is called once, after every line has been written.
        writeData.Finish()
    End Sub

    ''' <summary>
    ''' OK only saves the file; the form is not closed here.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        WriteDataFile()
    End Sub
End Class
