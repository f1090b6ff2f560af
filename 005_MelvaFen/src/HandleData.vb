Module HandleData

    Dim DataSet1 As DataSet
    Dim Table1 As DataTable
    Public FileName As String = System.Windows.Forms.Application.StartupPath & "\" & "tasks.xml"
    Public SelectedRow As Int32
    Public Datagrid_Width As Int32
    Public Datagrid_RowHeaderWidth As Int32


    Function GetDataGridLayout()
        'This function defines the grid layout

        Dim TaskGridTableStyle As DataGridTableStyle = New DataGridTableStyle
        ' This must match the "Tasks" table name set in GetDataTable, or the grid will not use
        ' this style.
        TaskGridTableStyle.MappingName = "Tasks"

        'Create the Order column
        Dim OrderTextBoxColumn As DataGridTextBoxColumn = New DataGridTextBoxColumn
        With OrderTextBoxColumn
            .MappingName = "Order"
            .HeaderText = "Order"
            .Width = 33
            .ReadOnly = True
            .Alignment = HorizontalAlignment.Center
        End With

        'Create the file column
        Dim FileTextBoxColumn As DataGridTextBoxColumn = New DataGridTextBoxColumn
        With FileTextBoxColumn
            .MappingName = "File"
            .HeaderText = "File"
            .Width = 300
            .TextBox.Multiline = False
            .Alignment = HorizontalAlignment.Center
        End With

        'Create the sequencial column
        Dim SequencialColumn As DataGridBoolColumn = New DataGridBoolColumn
        With SequencialColumn
            .MappingName = "Sequencial"
            .HeaderText = "Sequencial"
            .Width = 60
            .AllowNull = False
            .Alignment = HorizontalAlignment.Center
        End With

        'Create the instant column
        Dim InstantColumn As DataGridDatePickerColumn = New DataGridDatePickerColumn
        With InstantColumn
            .MappingName = "Instant"
            .HeaderText = "Instant"
            .Width = 120
            .TextBoxFormat = "dd-MM-yyyy HH:mm"
            .NullText = String.Format("dd-MM-yyyy HH:mm")
            .timePicker.Format = DateTimePickerFormat.Custom
            .timePicker.CustomFormat = "dd-MM-yyyy HH:mm"
            .timePicker.ShowUpDown = True
            .Alignment = HorizontalAlignment.Center
        End With

        'Create the status column
        Dim StatusTextBoxColumn As DataGridTextBoxColumn = New DataGridTextBoxColumn
        With StatusTextBoxColumn
            .MappingName = "Status"
            .HeaderText = "Status"
            .Width = 80
            .Alignment = HorizontalAlignment.Center
        End With

        'Create the description column
        Dim DescriptionTextBoxColumn As DataGridTextBoxColumn = New DataGridTextBoxColumn
        With DescriptionTextBoxColumn
            .MappingName = "Description"
            .HeaderText = "Description"
            .Alignment = HorizontalAlignment.Center
        End With

        'Add everything to the table style
        With TaskGridTableStyle
            .GridColumnStyles.Add(OrderTextBoxColumn)
            .GridColumnStyles.Add(FileTextBoxColumn)
            .GridColumnStyles.Add(SequencialColumn)
            .GridColumnStyles.Add(InstantColumn)
            .GridColumnStyles.Add(StatusTextBoxColumn)

            'Make the description column fill the datagrid
            DescriptionTextBoxColumn.Width = CalculateExactWidth(TaskGridTableStyle.GridColumnStyles)
            .GridColumnStyles.Add(DescriptionTextBoxColumn)
        End With

        Return TaskGridTableStyle
    End Function

    Function GetDataTable(Optional ByVal CallType As String = "New", Optional ByVal CurrentRow As Integer = Nothing)
        'This function creates/changes the datatable
        'CallType="New" - "creates a new datatable"
        'CallType="AddTask" - "adds a new row"
        'CallType="DeleteTask" - "deletes the current row"
        'CurrentRow: Holds the row in which the user clicked

        'DECLARATIONS
        Dim i As Integer
        Dim j As Integer

        Select Case CallType
            Case "New"

                'Create a datatable object
                DataSet1 = New DataSet("Tasks_DataSet")
                Table1 = DataSet1.Tables.Add("Tasks")


                'Define datatable columns
                Dim myOrderColumn As DataColumn
                myOrderColumn = Table1.Columns.Add("Order", _
                                                Type.GetType("System.Int32"))

                With Table1.Columns
                    'File path column
                    .Add("File", _
                    Type.GetType("System.String"))

                    'Sequencial column
                    .Add("Sequencial", _
                    Type.GetType("System.Boolean"))

                    'Instant column
                    .Add("Instant", _
                    Type.GetType("System.String"))

                    'Status column
                    .Add("Status", _
                  Type.GetType("System.String"))

                    'Description column
                    .Add("Description", _
                   Type.GetType("System.String"))
                End With

                ' Make the ID column the primary key column.
                Table1.PrimaryKey = New DataColumn() {myOrderColumn}

                'Reads the xml file and add the rows to the table
                ReadXML()

            Case "AddTask"
                'Define a row object
                Dim myRow As DataRow
                ' The appended row gets Order Count + 1, one past the last, so it cannot clash
                ' with the key. CurrentRow is 0 when omitted.
                myRow = Table1.NewRow()

                'Add data to the new row
                myRow(0) = (Table1.Rows.Count + 1).ToString()
                ' For a CurrentRow inside the table, these placeholders are always overwritten by
                ' the shift or the fill below.
                myRow(1) = "new"
                myRow(2) = False
                myRow(3) = Date.Now.ToString()
                myRow(4) = "new"
                myRow(5) = "new"

                'Add the row to the datatable
                Table1.Rows.Add(myRow)

                'Move the rows below the current one one step down
                For i = (Table1.Rows.Count - 1) To CurrentRow + 2 Step -1
                    ' Only columns 1 to 5 move, so each row keeps its Order key and the primary
                    ' key never holds a duplicate during the shift. Example: with 3 rows and
                    ' CurrentRow 0, the appended row is index 3; row 3 takes row 2, row 2 takes
                    ' row 1, and row 1 becomes the blank task just below the clicked row.
                    For j = 1 To 5
                        Table1.Rows(i)(j) = Table1.Rows(i - 1)(j)
                    Next j
                Next i

                'Fill the inserted row
                Table1.Rows(CurrentRow + 1)(1) = "***** Insert the executable file here  *****"
                Table1.Rows(CurrentRow + 1)(2) = False
                Table1.Rows(CurrentRow + 1)(3) = Date.Now.ToShortDateString() & " " & Date.Now.ToShortTimeString()
                Table1.Rows(CurrentRow + 1)(4) = "To Run"
                Table1.Rows(CurrentRow + 1)(5) = "-"

                'Change the order
                For i = CurrentRow + 1 To Table1.Rows.Count - 1
                    ' After the append the orders already run 1 to n, so this keeps each equal to
                    ' its position plus one.
                    Table1.Rows(i)(0) = (i + 1)
                Next i

            Case "DeleteTask"
                'Delete desired row
                Table1.Rows(CurrentRow).Delete()

                'Change the order
                For i = 0 To Table1.Rows.Count - 1
                    ' This needs Rows.Count to drop after Delete, which holds for rows whose
                    ' changes were never accepted. Renumbering upward reuses the deleted number
                    ' first, so each value is free when set; deleting index 1 of orders 1 to 4
                    ' turns 3 and 4 into 2 and 3.
                    Table1.Rows(i)(0) = (i + 1)
                Next i

            Case "EditTask"
        End Select


        Return Table1
    End Function

    Function GetFilePath()
        Dim FileDialog As New System.Windows.Forms.OpenFileDialog
        With FileDialog
            .Filter = "Batch file (*.bat)|*.bat|Exe file (*.exe)|*.exe|All files (*.*)|*.*"
            ' FilterIndex is 1-based, so the Exe filter is preselected.
            .FilterIndex = 2
            .RestoreDirectory = True
            .InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
            .Title = "Pick a file to run..."
            Cursor.Current = Cursors.Default
        End With

        'Get the selected file name
        If FileDialog.ShowDialog() = DialogResult.OK Then
            ' On cancel the function returns Nothing and the table is left as it was. SelectedRow
            ' must point at an existing row.
            GetFilePath = FileDialog.FileName

            'Add the name of the selected file against the "File" column
            Table1.Rows(SelectedRow)(1) = FileDialog.FileName


        End If

    End Function
    Sub WriteXML()
        'This function Writes to the XML file all tasking information 

        Dim encoding As System.Text.Encoding
        Dim i As Integer

        Try

            Dim writer As New _
                       System.Xml.XmlTextWriter(FileName, encoding)

            'Initiate the XML file
            writer.WriteStartDocument()
            ' Element names and their order must stay in step with ReadXML, which matches children
            ' to columns by position; FilePath feeds the File column.
            writer.WriteStartElement("MelvaFen")

            'Write each row to a "Task"
            For i = 0 To Table1.Rows.Count - 1
                'New Task
                writer.WriteStartElement("Task")

                'Order id
                writer.WriteStartElement("Order")
                'Writes the values into the XML file
                writer.WriteString(Table1.Rows(i)(0))
                writer.WriteEndElement()

                'Executable path
                writer.WriteStartElement("FilePath")
                'Writes the values into the XML file
                writer.WriteString(Table1.Rows(i)(1))
                writer.WriteEndElement()

                'Sequecial option
                writer.WriteStartElement("Sequencial")
                'Writes the values into the XML file
                writer.WriteString(Table1.Rows(i)(2))
                writer.WriteEndElement()

                'Instant info
                writer.WriteStartElement("Instant")
                'Writes the values into the XML file
                writer.WriteString(Table1.Rows(i)(3))
                writer.WriteEndElement()

                'Status info
                writer.WriteStartElement("Status")
                'Writes the values into the XML file
                If Table1.Rows(i)(4) = "" Then
                    ' Blank Status and Description are written as "-" so each element keeps a text
                    ' node for ReadXML.
                    writer.WriteString("-")
                Else
                    writer.WriteString(Table1.Rows(i)(4))
                End If
                writer.WriteEndElement()

                'Description info
                writer.WriteStartElement("Description")
                'Writes the values into the XML file
                If Table1.Rows(i)(5) = "" Then
                    writer.WriteString("-")
                Else
                    writer.WriteString(Table1.Rows(i)(5))
                End If
                writer.WriteEndElement()

                'End Task
                writer.WriteEndElement()
            Next

            'Close the root element
            writer.WriteEndElement()
            writer.WriteEndDocument()

            'Close the xml document
            writer.Flush()
            writer.Close()


        Catch e As Exception

            MsgBox("The following error occurred: " & e.Message)

        End Try
    End Sub

    Sub ReadXML()
        'This function loads data from a XML file and puts it in the datagrid

        'Test if file exists
        If System.IO.File.Exists(FileName) = False Then
            ' On first run this writes a file with only the root element from the still empty
            ' table, so the read below always finds a file.
            WriteXML()
        End If

        Dim reader As System.Xml.XmlTextReader = Nothing
        Try
            Dim columnindex As Integer
            reader = New _
                System.Xml.XmlTextReader(FileName)
            ' With no resolver, external DTDs and entities are not fetched while reading.
            reader.XmlResolver = Nothing

            'Jump two lines
            reader.Read()
            ' These two reads step over the XML declaration and the MelvaFen root element that
            ' WriteXML writes first.
            reader.Read()

            'Clear the table
            Table1.Rows.Clear()

            'Loop through the xml file
            While reader.Read()
                'Checks if a new root starts
                If reader.NodeType = Xml.XmlNodeType.Element And reader.Name = "Task" Then

                    'Define a row object for each task
                    Dim myRow As DataRow
                    myRow = Table1.NewRow()

                    'Move to next line after the Task node
                    reader.Read()

                    'Start reading the childs of each node
                    For columnindex = 0 To 5
                        'Move from the element to its content
                        If reader.NodeType = Xml.XmlNodeType.Element Then
                            reader.Read()
                        End If

                        'Place in the new row the child node
                        If reader.NodeType = Xml.XmlNodeType.Text Or _
                           reader.NodeType = Xml.XmlNodeType.CDATA Then

                            myRow(columnindex) = reader.Value.ToString() & ""
                            reader.Read()
                        End If
                        'Move to the next line, because an end record was reached
                        If reader.NodeType = Xml.XmlNodeType.EndElement And _
                                             columnindex <> 5 Then
                            ' On the last child the reader is left on the Description end tag, so
                            ' the outer loop's Read moves on to the Task end tag.
                            reader.Read()
                        End If
                    Next

                    'Add the row to the datatable
                    Table1.Rows.Add(myRow)

                End If

            End While
            reader.Close()

        Catch e As Exception

            MsgBox("The following error occurred: " & e.Message)
            ' A file that cannot be read is let go too, so that Save can write it again.
            If reader IsNot Nothing Then reader.Close()

        End Try

    End Sub

    Sub Runner()
        'This tests each line in the datatable to check if it needs to run

        'DECLARATIONS
        Dim i As Integer
        Dim myInstant As String

        With Table1

            ' Times are compared as text at minute resolution, so a timed task starts only if this
            ' runs during its exact minute; a later call marks it Passed Over. The Instant text is
            ' parsed with CDate, so it must be readable in the current culture.
            For i = 0 To Table1.Rows.Count - 1

                'format date
                myInstant = Format(CDate(.Rows(i)("Instant")), "dd-MM-yyyy HH:mm")

                'RUNNING
                If .Rows(i)("Status") = "Running" Then
                    'Test if task has finished
                    If System.IO.File.Exists(System.Windows.Forms.Application.StartupPath & _
                                             "\" & "temp" & "\" & _
                           GetNameFromPathAndName(.Rows(i)("File")) & ".end") Then
                        ' A task leaves Running only when its .end file exists in the temp folder;
                        ' nothing in this module creates that file.
                        .Rows(i)("Status") = "Finished"
                    End If

                    'TO RUN
                ElseIf .Rows(i)("Status") = "To Run" Then
                    'Test if current date is equal to task date
                    If .Rows(i)("Sequencial") = False Then
                        'Run right now
                        If myInstant = Now.ToString("dd-MM-yyyy HH:mm") Then

                            'Creates the process
                            CreateProcess(.Rows(i)("File"), i)

                            ' Passed over
                        ElseIf Format(CDate(.Rows(i)("Instant")), "yyyy-MM-dd HH:mm") < Now.ToString("yyyy-MM-dd HH:mm") Then
                            ' The yyyy-MM-dd HH:mm form puts the largest field first with fixed
                            ' widths, so comparing the strings orders the times correctly.
                            .Rows(i)("Status") = "Passed Over"

                        End If
                    ElseIf .Rows(i)("Sequencial") = True Then
                        ' The first sequential task has no predecessor and starts on the next
                        ' check.
                        If i = 0 Then

                            'Creates the process
                            CreateProcess(.Rows(i)("File"), i)

                        ElseIf i <> 0 Then

                            ' Only a Finished predecessor releases this task; Running, Passed Over
                            ' or Could not start keep it waiting.
                            If .Rows(i - 1)("Status") = "Finished" Then

                                'Creates the process
                                CreateProcess(.Rows(i)("File"), i)

                            End If
                        End If

                    End If

                End If

            Next i
        End With


    End Sub

    Private Function CreateProcess(ByVal FileName As String, ByVal CurrentRow As Integer)
        'This creates a process

        'DECLARATIONS
        Dim myProcess As New Process

        'Run the program
        If System.IO.File.Exists(FileName) Then
            With myProcess
                .StartInfo.FileName = FileName
                .StartInfo.WindowStyle = ProcessWindowStyle.Normal
                .Start()
            End With
            ' Setting Running right after Start keeps the next Runner pass from starting the same
            ' task again.
            Table1.Rows(CurrentRow)("Status") = "Running"

        Else
            ' The task is no longer To Run after this, so it is not retried.
            Table1.Rows(CurrentRow)("Status") = "Could not start"
        End If

    End Function
    ''' <summary>
    ''' Datagrid_Width and Datagrid_RowHeaderWidth must be set before GetDataGridLayout. Example:
    ''' the other columns give 33+300+60+120+80 = 593; a header of 40 plus 4 makes 637; a grid of
    ''' 800 minus 637 and a 17 scrollbar leaves 146. A grid narrower than the other columns gives a
    ''' negative width.
    ''' </summary>
    Private Function CalculateExactWidth(ByVal _DataGridColumnStyles As GridColumnStylesCollection) As Integer

        ' set initial to 0
        CalculateExactWidth = 0

        For Each _DataGridColumnStyle As DataGridColumnStyle In _DataGridColumnStyles

            ' sum up all the GridColumnsStyle width
            CalculateExactWidth += _DataGridColumnStyle.Width
        Next

        ' add the width of DataGrid's vertical Header
        CalculateExactWidth += (Datagrid_RowHeaderWidth + 4)

        ' then minus back DataGrid's width with the total width of the Columns,
        ' to make sure that we have no more Horizontal ScrollBar visible...
        CalculateExactWidth = Datagrid_Width - CalculateExactWidth - _
            SystemInformation.VerticalScrollBarWidth
    End Function
End Module
