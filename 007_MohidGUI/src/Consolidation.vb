''' <summary>
''' Lets the user edit a keyword data file holding sediment time step, stationary, decay,
''' tortuosity, porosity initialization and output settings. The constructor that takes a path
''' stores it in DataFile, and the Load handler reads it. ReadDataFile fills this form's controls
''' and two child dialogs kept as fields, OutputOptions and Porosity. Because those dialogs live as
''' long as the form, edits made through repeated ShowDialog calls stay in their controls. The OK
''' button then runs WriteDataFile, which rebuilds the whole file from all three forms.
''' </summary>
Public Class Consolidation
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Path read on load and rewritten on OK. Only the constructor that takes a path sets it.
    ''' </summary>
    Private DataFile As String
    Private OutputOptions As New OutputOptions
    Private Porosity As New FillMatrix

    ''' <summary>
    ''' DataFile is assigned before the form loads, so the Load handler already has the path to
    ''' read.
    ''' </summary>
    Public Sub New(ByVal lDataFile As String)
        MyBase.New()

        DataFile = lDataFile

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' If reading throws, fields set before the failure keep their values and the rest keep
    ''' designer defaults. The user sees only the file name.
    ''' </summary>
    Private Sub Consolidation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ReadDataFile()
        Catch ex As Exception
            MsgBox("Error Reading " & DataFile, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub ReadDataFile()

        Dim auxStr As String
        Dim aux As Mohid_Base.EnterData
        Dim IntValue As Int32

        ' A missing file is not an error. The form opens with its defaults, and OK creates the
        ' file.
        If IO.File.Exists(DataFile) = False Then Exit Sub

        aux = New Mohid_Base.EnterData(DataFile)

        With aux
            .GetDataStr("SEDIMENT_DT", txtDT.Text)
            .GetDataStr("FI_STATIONARY", txtStationary.Text)
            .GetDataStr("DECAYTIME", txtDecay.Text)
            .GetDataStr("TORTUOSITY", txtTortuosity.Text)

            ' When PO_OLD is checked, no other PO_ keyword is read and the porosity dialog keeps
            ' its defaults.
            .GetDataStr("PO_OLD", Porosity.RadioOld.Checked)

            If Porosity.RadioOld.Checked = False Then
                .GetDataStr("PO_INITIALIZATION_METHOD", auxStr)
                .GetDataStr("PO_DEFAULTVALUE", Porosity.DefaultValue.Value)
                ' PO_FILENAME is shared by three methods, so it fills only the text box of the
                ' chosen method. An unknown method string checks no radio button.
                Select Case auxStr
                    Case "CONSTANT"
                        Porosity.RadioConstant.Checked = True
                    Case "LAYERS"
                        Porosity.RadioLayers.Checked = True
                        .GetDataStr("PO_FILENAME", Porosity.txtLayersFile.Text)
                        .GetDataStr("PO_LAYERSFIELD", Porosity.txtLayersValues.Text)
                    Case "BOXES"
                        Porosity.RadioBoxes.Checked = True
                        .GetDataStr("PO_FILENAME", Porosity.txtBoxesFile.Text)
                        .GetDataStr("PO_BOXESFIELD", Porosity.txtBoxesValues.Text)
                    Case "FILE"
                        Porosity.RadioFile.Checked = True
                        .GetDataStr("PO_FILENAME", Porosity.txtFile.Text)
                End Select
            End If

            ' DT_OUTPUT_TIME is read only with TIME_SERIE checked, matching WriteDataFile, which
            ' writes both keys only together.
            .GetDataStr("TIME_SERIE", chkTimeSerie.Checked)
            If chkTimeSerie.Checked Then
                .GetDataStr("DT_OUTPUT_TIME", OutputOptions.txtDTOutputTime.Text)
            End If

            ' HDF output is switched on, and the value split, only when this call leaves IntValue
            ' at 1. Otherwise chkHDF keeps its designer state.
            .GetDataStr("OUTPUT_TIME", auxStr, 1, IntValue)
            If IntValue = 1 Then
                chkHDF.Checked = True
                ' OUTPUT_TIME holds the first output time and the interval separated by a space or
                ' a tab, e.g. "0 3600" gives first "0" and interval "3600". The space added at the
                ' end makes a value with no separator, such as "0", give an empty interval.
                auxStr = auxStr.Replace(ControlChars.Tab, " ") & " "
                OutputOptions.txtHDFFirst.Text = auxStr.Substring(0, auxStr.IndexOf(" "))
                ' Trim also removes repeated separators, so "0  3600" still gives an interval of
                ' "3600".
                OutputOptions.txtHDFDT.Text = Trim(auxStr.Substring(auxStr.IndexOf(" ")))
            End If
        End With

    End Sub

    ''' <summary>
    ''' The file is deleted and written again, so any keyword this method does not write is lost
    ''' from it.
    ''' </summary>
    Private Sub WriteDataFile()

        If IO.File.Exists(DataFile) = True Then
            IO.File.Delete(DataFile)
        End If

        Dim aux As New Mohid_Base.OutData(DataFile)

        With aux
            .WriteDataLine("SEDIMENT_DT", txtDT.Text)
            .WriteDataLine("FI_STATIONARY", txtStationary.Text)
            .WriteDataLine("DECAYTIME", txtDecay.Text)
            .WriteDataLine("TORTUOSITY", txtTortuosity.Text)

            ' At most one branch runs. If no radio button is checked, no porosity keyword is
            ' written. Every method except the old one writes PO_DEFAULTVALUE, which ReadDataFile
            ' reads back in that case.
            If Porosity.RadioOld.Checked = True Then
                .WriteDataLine("PO_OLD", Porosity.RadioOld.Checked)
            ElseIf Porosity.RadioConstant.Checked = True Then
                .WriteDataLine("PO_INITIALIZATION_METHOD", "CONSTANT")
                .WriteDataLine("PO_DEFAULTVALUE", Porosity.DefaultValue.Value)
            ElseIf Porosity.RadioBoxes.Checked = True Then
                .WriteDataLine("PO_INITIALIZATION_METHOD", "BOXES")
                .WriteDataLine("PO_DEFAULTVALUE", Porosity.DefaultValue.Value)
                .WriteDataLine("PO_FILENAME", Porosity.txtBoxesFile.Text)
                .WriteDataLine("PO_BOXESFIELD", Porosity.txtBoxesValues.Text)
            ElseIf Porosity.RadioLayers.Checked = True Then
                .WriteDataLine("PO_INITIALIZATION_METHOD", "LAYERS")
                .WriteDataLine("PO_DEFAULTVALUE", Porosity.DefaultValue.Value)
                .WriteDataLine("PO_FILENAME", Porosity.txtLayersFile.Text)
                .WriteDataLine("PO_LAYERSFIELD", Porosity.txtLayersValues.Text)
            ElseIf Porosity.RadioFile.Checked = True Then
                .WriteDataLine("PO_INITIALIZATION_METHOD", "FILE")
                .WriteDataLine("PO_DEFAULTVALUE", Porosity.DefaultValue.Value)
                .WriteDataLine("PO_FILENAME", Porosity.txtFile.Text)
            End If

            If chkTimeSerie.Checked = True Then
                .WriteDataLine("TIME_SERIE", chkTimeSerie.Checked)
                .WriteDataLine("DT_OUTPUT_TIME", OutputOptions.txtDTOutputTime.Text)
            End If
            If chkHDF.Checked = True Then
                ' Both values are joined with one space, the format that ReadDataFile splits back
                ' into first time and interval.
                .WriteDataLine("OUTPUT_TIME", OutputOptions.txtHDFFirst.Text & " " & OutputOptions.txtHDFDT.Text)
            End If

            ' Called only after every keyword line has been written.
            .Finish()
        End With

    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        ' In the shown code, only this button writes the file.
        WriteDataFile()
    End Sub


    Private Sub ButtonOutputOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOutputOptions.Click
        OutputOptions.ShowDialog()
    End Sub

    ''' <summary>
    ''' This also runs when ReadDataFile sets Checked to a new value, so the linked text box's
    ''' Enabled state follows the loaded file.
    ''' </summary>
    Private Sub chkTimeSerie_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTimeSerie.CheckedChanged
        OutputOptions.txtDTOutputTime.Enabled = chkTimeSerie.Checked
    End Sub

    Private Sub chkHDF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHDF.CheckedChanged
        ' Both HDF fields follow the check box, because WriteDataFile uses them only while it is
        ' checked.
        OutputOptions.txtHDFDT.Enabled = chkHDF.Checked
        OutputOptions.txtHDFFirst.Enabled = chkHDF.Checked
    End Sub

    Private Sub ButtonInitializePorosity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonInitializePorosity.Click
        Porosity.ShowDialog()
    End Sub

End Class
