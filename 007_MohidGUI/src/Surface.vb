' Edits a surface settings data file through a form. On load, Mohid_Base.EnterData reads the
' RUGOSITY value and each <beginproperty>...<endproperty> block, and every block becomes a
' SurfaceProperty dialog whose controls hold that property's values. The SurfaceProperties
' collection of those dialogs is the form's only store of property data. ListBox1 is rebuilt from
' it after every add, edit or clear, so list positions follow collection order. Pressing OK
' rewrites the whole file from the collection through Mohid_Base.OutData, using the keywords and
' branch structure the reader expects, and closing then disposes every stored dialog.
Option Explicit On 

Imports Mohid_Base
Imports System.IO

Public Class Surface
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Path of the file that is both read on load and rewritten on OK; only the one-argument
    ''' constructor sets it, so the parameterless one leaves it Nothing.
    ''' </summary>
    Private Datafile As String
    ''' <summary>
    ''' One SurfaceProperty form per property. Each form is both the edit dialog and the storage for
    ''' that property's values. The collection is 1-based, and its order is the order shown in
    ''' ListBox1.
    ''' </summary>
    Private SurfaceProperties As Collection = New Collection

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public Sub New(ByVal lDataFile As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Datafile = lDataFile

    End Sub

    Private Sub ButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd.Click
        Dim NewProperty As New SurfaceProperty
        Dim CurrentProperty As SurfaceProperty

        ' The name is prefilled from the combo box, and the duplicate check below compares that
        ' same combo text against the stored names.
        NewProperty.txtName.Text = ComboBox1.Text

        'Verificar se a propriedade já existe!
        For Each CurrentProperty In SurfaceProperties
            If CurrentProperty.txtName.Text = ComboBox1.Text Then
                MsgBox("Property " & ComboBox1.Text & " exists already", _
                        MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation, "Error")
                ' The rejected dialog was never stored, so it is disposed here rather than left
                ' for Surface_Closing.
                NewProperty.Dispose()
                Exit Sub
            End If
        Next

        'Mostrar as caixas de dialogo só quando é necessário
        If NewProperty.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' Only a dialog accepted with OK is kept; a cancelled one is disposed so it never
            ' reaches the file.
            SurfaceProperties.Add(NewProperty)
        Else
            NewProperty.Dispose()
        End If


        Update_ListBox()

    End Sub
    Private Sub Surface_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A read failure is caught so the form still opens. Blocks added to SurfaceProperties
        ' before the failure stay in the list.
        Try
            Call ReadDataFile()
        Catch exc As Exception
            MsgBox("Error Reading " & Datafile, MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error")
        End Try

        ' Starts the combo on its first item so Add has a name to offer.
        ComboBox1.Text = CStr(ComboBox1.Items(0))

        Update_ListBox()

    End Sub

    Private Sub ButtonEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEdit.Click
        Dim CurrentProperty As SurfaceProperty

        For Each CurrentProperty In SurfaceProperties
            ' Matches the selected list text against stored names. Because Add rejects duplicate
            ' names, this normally opens one dialog.
            If ListBox1.Items(ListBox1.SelectedIndex) = CurrentProperty.txtName.Text Then
                CurrentProperty.ShowDialog(Me)
            End If
        Next

        ' The dialog result is ignored; the list is rebuilt so a renamed property shows its new
        ' name.
        Update_ListBox()
    End Sub
    
    ''' <summary>
    ''' Rebuilds the list from the collection in collection order, which is what lets ButtonClear
    ''' map a list index to a collection position.
    ''' </summary>
    Private Sub Update_ListBox()

        Dim CurrentProperty As SurfaceProperty

        ListBox1.Items.Clear()

        For Each CurrentProperty In SurfaceProperties
            ListBox1.Items.Add(CurrentProperty.txtName.Text)
        Next

        If ListBox1.Items.Count = 0 Then
            ButtonEdit.Enabled = False
            ButtonClear.Enabled = False
            ButtonClearAll.Enabled = False
        Else
            ButtonEdit.Enabled = True
            ButtonClear.Enabled = True
            ButtonClearAll.Enabled = True

            ' Selecting the first entry gives Edit and Clear a selection to act on after every
            ' rebuild.
            ListBox1.SelectedIndex = 0
        End If

    End Sub
    
    Private Sub ButtonClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear.Click
        Dim CurrentProperty As SurfaceProperty

        For Each CurrentProperty In SurfaceProperties
            If ListBox1.Items(ListBox1.SelectedIndex) = CurrentProperty.txtName.Text Then
                ' List indices start at 0 and Collection positions at 1, hence the +1. For
                ' example, the third list entry (index 2) is collection item 3; this holds only
                ' while the list mirrors collection order.
                SurfaceProperties.Remove(ListBox1.SelectedIndex + 1)
                CurrentProperty.Dispose()
            End If
        Next

        Update_ListBox()

    End Sub

    Private Sub ButtonClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClearAll.Click
        Dim i As Integer

        ' Count is evaluated once when the loop starts, and item 1 is removed each pass as the
        ' rest shift down. For example, 3 items means three removals of item 1, leaving the
        ' collection empty.
        For i = 1 To SurfaceProperties.Count
            CType(SurfaceProperties(1), SurfaceProperty).Dispose()
            SurfaceProperties.Remove(1)
        Next

        Update_ListBox()

    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        ' Double-clicking an entry behaves exactly like pressing Edit on the current selection.
        ButtonEdit_Click(sender, e)
    End Sub

    Private Sub WriteDataFile()
        Dim FileObj As Mohid_Base.OutData
        Dim CurrentProperty As SurfaceProperty

        'Delete existing file!!!
        If File.Exists(Datafile) Then File.Delete(Datafile)

        'Instance output file
        FileObj = New OutData(Datafile)

        ' RUGOSITY is written once before any block, matching ReadDataFile, which reads it before
        ' extracting blocks.
        FileObj.WriteDataLine("RUGOSITY", txtRugosity.Text)

        For Each CurrentProperty In SurfaceProperties
            FileObj.WriteDataLine("<beginproperty>")

            ' Each block records the radio states as keywords, and ReadDataFile decides which
            ' further keywords to look for from those states. The two methods must therefore keep
            ' the same branches.
            With CurrentProperty
                FileObj.WriteDataLine("NAME", .txtName.Text)
                FileObj.WriteDataLine("UNITS", .ComboBoxUnits.Text)
                FileObj.WriteDataLine("DESCRIPTION", .txtDescription.Text)

                If .RadioTimeConstant.Checked = True Then
                    FileObj.WriteDataLine("IN_TIME", "CONSTANT")
                Else
                    FileObj.WriteDataLine("IN_TIME", "VARIABLE")
                End If

                If .RadioSpaceConstant.Checked = True Then
                    FileObj.WriteDataLine("IN_SPACE", "CONSTANT")
                ElseIf .RadioSpaceBox.Checked = True Then
                    FileObj.WriteDataLine("IN_SPACE", "BOXES")
                Else
                    FileObj.WriteDataLine("IN_SPACE", "FILE")
                End If

                If .RadioDim1D.Checked = True Then
                    FileObj.WriteDataLine("DIMENSION", "1")
                    FileObj.WriteDataLine("DEFAULTVALUE", .txtDefault1.Text)
                Else
                    FileObj.WriteDataLine("DIMENSION", "2")
                    ' A 2D default is stored as the two values joined by one space. For example,
                    ' "0.5" and "1.2" become "0.5 1.2", which ReadDataFile splits at the first
                    ' space back into "0.5" and "1.2".
                    FileObj.WriteDataLine("DEFAULTVALUE", .txtDefault1.Text & " " & .txtDefault2.Text)
                End If

                If .chkUseRandom.Checked = True Then
                    FileObj.WriteDataLine("RANDOM_COMPONENT", .txtRandomComponent.Text)
                End If

                ' Written from the Boolean check state and read back with GetDataLog.
                FileObj.WriteDataLine("TIME_SERIE", .chkTimeSerie.Checked)

                ' Source keywords are written only for time-variable properties; box and file
                ' keywords only for time-constant ones, mirroring the reader's branch.
                If .RadioTimeVariable.Checked = True Then
                    If .RadioSourceModel.Checked = True Then
                        FileObj.WriteDataLine("MAIN_SOURCE", "MODEL")
                    Else
                        FileObj.WriteDataLine("MAIN_SOURCE", "FILE")
                        FileObj.WriteDataLine("FILENAME", .txtSourceFile.Text)

                        If .RadioFileASCII.Checked = True Then
                            FileObj.WriteDataLine("FILE_FORMAT", "ASCII_COL")

                            If .RadioDim1D.Checked = True Then
                                FileObj.WriteDataLine("DATA_COLUMN", .txtDataColumn1.Text)
                            Else
                                FileObj.WriteDataLine("DATA_COLUMN_X", .txtDataColumn1.Text)
                                FileObj.WriteDataLine("DATA_COLUMN_Y", .txtDataColumn2.Text)
                            End If

                        Else
                            FileObj.WriteDataLine("FILE_FORMAT", "EU_CENTER")
                        End If
                    End If
                Else
                    If .RadioSpaceBox.Checked = True Then
                        FileObj.WriteDataLine("FILENAME", .txtFileName.Text)

                        If .RadioDim1D.Checked = True Then
                            FileObj.WriteDataLine("BOXESVALUE", .txtBoxesValue1.Text)
                        Else
                            FileObj.WriteDataLine("BOXESVALUE_X", .txtBoxesValue1.Text)
                            FileObj.WriteDataLine("BOXESVALUE_Y", .txtBoxesValue2.Text)
                        End If
                    ElseIf .RadioSpaceFile.Checked = True Then
                        FileObj.WriteDataLine("FILENAME", .txtFileName.Text)
                    End If
                End If

                If .chkStatistic.Checked = True Then
                    FileObj.WriteDataLine("STATISTICS", "1")
                    FileObj.WriteDataLine("STATISTICS_FILE", .txtStatisticsFile.Text)
                End If


                'Como iniciar o hdf
                If .chkHDF.Checked = True Then
                    ' First instant and interval share one keyword separated by a space; the
                    ' reader splits them at the first space or tab.
                    FileObj.WriteDataLine("OUTPUT_TIME", .txtFirstInstant.Text & " " & .txtDTInstant.Text)
                End If

                If .chkUseRamp.Checked = True Then
                    FileObj.WriteDataLine("RAMP", .chkUseRamp.Checked)
                    FileObj.WriteDataLine("RAMP_PERIOD", .txtRampPeridos.Text)

                    ' Only "InertialPeriods" maps to 1. Any other combo text is written as 2,
                    ' which the reader turns back into "Seconds".
                    If .ComboBoxRampUnits.Text = "InertialPeriods" Then
                        FileObj.WriteDataLine("RAMP_PERIOD_UNITS", "1")
                    Else
                        FileObj.WriteDataLine("RAMP_PERIOD_UNITS", "2")
                    End If
                End If


            End With

            FileObj.WriteDataLine("<endproperty>")

        Next

        ' Finish is reached only after every block is written; an exception in the loop skips it.
        FileObj.Finish()

    End Sub

    Private Sub ReadDataFile()
        Dim m_EnterData As Mohid_Base.EnterData
        Dim ClientBuffer As String
        Dim ClientNumber As Integer
        Dim block_found As Boolean
        Dim CurrentProperty As SurfaceProperty

        ' A missing file is reported, not raised, so the collection stays empty and Load goes on
        ' normally.
        If Not File.Exists(Datafile) Then
            MsgBox("Datafile " & Datafile & " does not exist!", MsgBoxStyle.OKOnly + MsgBoxStyle.Information, "Information")
        Else
            'Instance reader object
            m_EnterData = New Mohid_Base.EnterData(Datafile)

            ClientBuffer = ""

            With m_EnterData
                ' Passing a control's Text property ByRef makes Visual Basic copy the value read
                ' back into the property after the call. The readers below fill controls this way.
                .GetDataStr("RUGOSITY", txtRugosity.Text, 1)

                Do
                    ' Each call pulls the next property block and sets block_found. The loop ends
                    ' on the first call that finds none, so every block in the file becomes one
                    ' SurfaceProperty.
                    .ExtractBlockFromBuffer("<beginproperty>", "<endproperty>", block_found)

                    If block_found = True Then
                        CurrentProperty = New SurfaceProperty

                        With CurrentProperty
                            m_EnterData.GetDataStr("NAME", .txtName.Text, 2)
                            m_EnterData.GetDataStr("UNITS", .ComboBoxUnits.Text, 2)
                            m_EnterData.GetDataStr("DESCRIPTION", .txtDescription.Text, 2)

                            ' Any IN_TIME value other than CONSTANT selects the time-variable
                            ' radio.
                            m_EnterData.GetDataStr("IN_TIME", ClientBuffer, 2)
                            If ClientBuffer = "CONSTANT" Then
                                .RadioTimeConstant.Checked = True
                            Else
                                .RadioTimeVariable.Checked = True
                            End If

                            ' CONSTANT and BOXES select their radios; any other value falls
                            ' through to the file radio.
                            m_EnterData.GetDataStr("IN_SPACE", ClientBuffer, 2)
                            If ClientBuffer = "CONSTANT" Then
                                .RadioSpaceConstant.Checked = True
                            ElseIf ClientBuffer = "BOXES" Then
                                .RadioSpaceBox.Checked = True
                            Else
                                .RadioSpaceFile.Checked = True
                            End If


                            ' IN_TIME, IN_SPACE and DIMENSION must be read before the branches
                            ' below, because those branches test the radios set here.
                            m_EnterData.GetDataStr("DIMENSION", ClientBuffer, 2)

                            If ClientBuffer = "1" Then
                                .RadioDim1D.Checked = True
                                m_EnterData.GetDataStr("DEFAULTVALUE", .txtDefault1.Text, 2)
                            Else
                                .RadioDim2D.Checked = True
                                ' For 2D the value is split at its first space, the inverse of how
                                ' WriteDataFile joins the two defaults.
                                m_EnterData.GetDataStr("DEFAULTVALUE", ClientBuffer, 2)

                                .txtDefault1.Text = ClientBuffer.Substring(0, ClientBuffer.IndexOf(" "))
                                .txtDefault2.Text = ClientBuffer.Substring(ClientBuffer.IndexOf(" ") + 1)
                            End If

                            'random component
                            m_EnterData.GetDataStr("RANDOM_COMPONENT", ClientBuffer, 2, ClientNumber)

                            ' The code treats ClientNumber = 1 as the keyword having been found;
                            ' otherwise the random component stays unchecked.
                            If ClientNumber = 1 Then
                                .chkUseRandom.Checked = True
                                .txtRandomComponent.Text = ClientBuffer
                            Else
                                .chkUseRandom.Checked = False
                            End If


                            'Time serie
                            m_EnterData.GetDataLog("TIME_SERIE", .chkTimeSerie.Checked, 2)

                            ' Branches on the radio set from IN_TIME above, matching the writer:
                            ' source keywords for time-variable properties, box or file keywords
                            ' for time-constant ones.
                            If .RadioTimeVariable.Checked = True Then
                                m_EnterData.GetDataStr("MAIN_SOURCE", ClientBuffer, 2, ClientNumber)

                                If ClientBuffer = "MODEL" Then
                                    .RadioSourceModel.Checked = True
                                Else
                                    .RadioSourceFile.Checked = True

                                    m_EnterData.GetDataStr("FILENAME", .txtSourceFile.Text, 2, ClientNumber)
                                    m_EnterData.GetDataStr("FILE_FORMAT", ClientBuffer, 2, ClientNumber)

                                    If ClientBuffer = "ASCII_COL" Then
                                        .RadioFileASCII.Checked = True

                                        ' Which column keywords to read depends on the dimension
                                        ' radio restored earlier: one DATA_COLUMN for 1D, X and Y
                                        ' columns for 2D.
                                        If .RadioDim1D.Checked = True Then
                                            m_EnterData.GetDataStr("DATA_COLUMN", .txtDataColumn1.Text, 2, ClientNumber)
                                        Else
                                            m_EnterData.GetDataStr("DATA_COLUMN_X", .txtDataColumn1.Text, 2, ClientNumber)
                                            m_EnterData.GetDataStr("DATA_COLUMN_Y", .txtDataColumn2.Text, 2, ClientNumber)
                                        End If
                                    Else
                                        .RadioFileEU.Checked = True
                                    End If
                                End If

                            Else
                                If .RadioSpaceBox.Checked = True Then
                                    m_EnterData.GetDataStr("FILENAME", .txtFileName.Text, 2, ClientNumber)

                                    If .RadioDim1D.Checked = True Then
                                        m_EnterData.GetDataStr("BOXESVALUE", .txtBoxesValue1.Text, 2, ClientNumber)
                                    Else
                                        m_EnterData.GetDataStr("BOXESVALUE_X", .txtBoxesValue1.Text, 2, ClientNumber)
                                        m_EnterData.GetDataStr("BOXESVALUE_Y", .txtBoxesValue2.Text, 2, ClientNumber)
                                    End If
                                ElseIf .RadioSpaceFile.Checked = True Then
                                    m_EnterData.GetDataStr("FILENAME", .txtFileName.Text, 2, ClientNumber)
                                End If
                            End If

                            'Statistics
                            m_EnterData.GetDataLog("STATISTICS", .chkStatistic.Checked, 2, ClientNumber)

                            ' The statistics file name is read only when STATISTICS came back
                            ' checked, as the writer emits it only then.
                            If .chkStatistic.Checked = True Then
                                m_EnterData.GetDataStr("STATISTICS_FILE", .txtStatisticsFile.Text, 2, ClientNumber)
                            End If

                            m_EnterData.GetDataStr("OUTPUT_TIME", ClientBuffer, 2, ClientNumber)

                            If ClientNumber = 1 Then
                                .chkHDF.Checked = True

                                ' The text of OUTPUT_TIME before the first space or tab goes to
                                ' the first instant and the rest to the interval, which a value
                                ' with no separator leaves empty.
                                ClientBuffer = ClientBuffer.Replace(ControlChars.Tab, " ") & " "
                                ' For example, "0 3600" becomes "0 3600 ", so the first instant is
                                ' "0" and the trimmed rest is "3600". A lone "0" becomes "0 ",
                                ' giving "0" and an empty interval.
                                .txtFirstInstant.Text = ClientBuffer.Substring(0, ClientBuffer.IndexOf(" "))
                                .txtDTInstant.Text = Trim(ClientBuffer.Substring(ClientBuffer.IndexOf(" ") + 1))
                            Else
                                .chkHDF.Checked = False
                            End If

                            'ramp
                            m_EnterData.GetDataLog("RAMP", .chkUseRamp.Checked, 2, ClientNumber)
                            ' Period and units are read only when RAMP came back checked, matching
                            ' the writer.
                            If .chkUseRamp.Checked = True Then
                                m_EnterData.GetDataStr("RAMP_PERIOD", .txtRampPeridos.Text, 2, ClientNumber)
                                m_EnterData.GetDataStr("RAMP_PERIOD_UNITS", ClientBuffer, 2, ClientNumber)

                                ' Only "1" maps back to InertialPeriods; any other units value
                                ' shows Seconds.
                                If ClientBuffer = "1" Then
                                    .ComboBoxRampUnits.Text = "InertialPeriods"
                                Else
                                    .ComboBoxRampUnits.Text = "Seconds"
                                End If
                            End If
                        End With

                        'Add to the collection
                        SurfaceProperties.Add(CurrentProperty)
                    Else
                        Exit Do
                    End If
                Loop
            End With

        End If
    End Sub

    ''' <summary>
    ''' The dialog result is set only once the file is written, while the collection is still full:
    ''' closing empties it, and Mono raises the closing events as soon as a modal form's result is set.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Call WriteDataFile()
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Runs on every close, whether OK or not, and disposes each stored dialog using the same
    ''' remove-item-1 pattern as ButtonClearAll. Anything that reads the dialogs' controls must run
    ''' before this.
    ''' </summary>
    Private Sub Surface_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Dim i As Integer

        For i = 1 To SurfaceProperties.Count
            CType(SurfaceProperties(1), SurfaceProperty).Dispose()
            SurfaceProperties.Remove(1)
        Next

    End Sub
End Class
