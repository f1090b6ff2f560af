''' <summary>
''' A form that loads a time series file through Mohid_Base.ReadMohidTimeSerie, shows its location,
''' start date and time units, and lists its property columns as checkable items. It can then plot
''' the checked properties against a chosen time unit in a TimeSerieGraph window. OpenFile fills the
''' form's shared arrays and btnGraph_Click reads them, so a file must load before a plot is
''' possible. The constructor calls ReadCommandLine after InitializeComponent, so a file given on
''' the command line opens at start, when the controls it fills already exist.
''' </summary>
Public Class TimeSerieEditor

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ReadCommandLine()
        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Indexed as (row, column). Rows start at 1, because plotting reads row i + 1. Columns share
    ''' their indices with the reader's PropName array.
    ''' </summary>
    Private ModelData(, ) As Single
    Public TimeDays() As Single
    Public TimeHours() As Single
    Public TimeMinutes() As Single
    Public TimeSeconds() As Single
    ''' <summary>
    ''' Row count. Plotting loops i from 0 to TimeSerieSize - 1 and reads index i + 1 of the time
    ''' arrays and ModelData.
    ''' </summary>
    Private TimeSerieSize As Long


    Private Sub mnuOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOpen.Click

        Dim FileName As String

        If OpenTimeSerie.ShowDialog() = DialogResult.OK Then
            FileName = OpenTimeSerie.FileName
            OpenFile(FileName)
        End If

    End Sub

    Private Sub OpenFile(ByVal FileName As String)

        Try
            Dim MyTimeSerie As Mohid_Base.ReadMohidTimeSerie
            MyTimeSerie = New Mohid_Base.ReadMohidTimeSerie(FileName)
            txtLocI.Text = MyTimeSerie.LocI
            txtLocJ.Text = MyTimeSerie.LocJ
            txtLocK.Text = MyTimeSerie.LocK
            txtInitialDate.Value = MyTimeSerie.InitialDate
            txtTimeUnits.Text = MyTimeSerie.TimeUnits
            ChkProperties.Items.Clear()
            Dim i As Integer
            ' Only names from index 8 up are listed, so list position p stands for PropName(p + 8)
            ' and ModelData column p + 8.
            For i = 8 To UBound(MyTimeSerie.PropName)
                ChkProperties.Items.Add(MyTimeSerie.PropName(i))
            Next
            ModelData = MyTimeSerie.ModelData
            TimeDays = MyTimeSerie.TimeDays
            TimeHours = MyTimeSerie.TimeHours
            TimeMinutes = MyTimeSerie.TimeMinutes
            TimeSeconds = MyTimeSerie.TimeSeconds
            TimeSerieSize = MyTimeSerie.Size
            ' Reached only if every read and assignment above succeeded. Any exception goes
            ' straight to the Catch and shows one generic message.
            GroupBox1.Enabled = True
            GroupBox2.Enabled = True
            txtCurrentFile.Text = FileName
        Catch ex As Exception
            MsgBox("Invalid Time Serie File", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Error")
        End Try
    End Sub

    Private Sub btnGraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGraph.Click

        Dim i As Integer
        Dim ChSpace As TimeSerieGraph = New TimeSerieGraph
        With ChSpace.ChartSpace1
            .Clear()
            .Charts.Add()
            Dim ch As Object = .Constants
            .Charts(0).Type = OWC10.ChartChartTypeEnum.chChartTypeScatterLine
            .Charts(0).Axes(0).HasTitle = True
            .Charts(0).Axes(1).HasTitle = True
            Dim ChkCount As Integer = ChkProperties.CheckedItems.Count
            Dim j As Integer = 0
            Dim ChkItemChecked As Object
            ' One series is added per checked item, in checked order, so series j lines up with
            ' CheckedIndices(j) in the next loop.
            For Each ChkItemChecked In ChkProperties.CheckedItems
                .Charts(0).SeriesCollection.Add()
                .Charts(0).SeriesCollection(j).Caption = CType(ChkItemChecked, String)
                j = j + 1
            Next
            j = 0
            For Each ChkItemChecked In ChkProperties.CheckedItems
                ' Fresh arrays for each series, sized to the row count. A size of zero gives empty
                ' arrays.
                Dim XPoints(TimeSerieSize - 1) As Object
                Dim YPoints(TimeSerieSize - 1) As Object
                ' If the combo text matches none of these cases, XPoints holds only Nothing and
                ' the X axis title is left unchanged.
                Select Case ComboBoxX.Text
                    Case "Days"
                        For i = 0 To TimeSerieSize - 1
                            XPoints(i) = TimeDays(i + 1)
                        Next
                        .Charts(0).Axes(1).Title.Caption = "Time [days]"
                    Case "Hours"
                        For i = 0 To TimeSerieSize - 1
                            XPoints(i) = TimeHours(i + 1)
                        Next
                        .Charts(0).Axes(1).Title.Caption = "Time [h]"
                    Case "Minutes"
                        For i = 0 To TimeSerieSize - 1
                            XPoints(i) = TimeMinutes(i + 1)
                        Next
                        .Charts(0).Axes(1).Title.Caption = "Time [minutes]"
                    Case "Seconds"
                        For i = 0 To TimeSerieSize - 1
                            XPoints(i) = TimeSeconds(i + 1)
                        Next
                        .Charts(0).Axes(1).Title.Caption = "Time [seconds]"
                End Select
                .Charts(0).SeriesCollection(j).SetData(OWC10.ChartDimensionsEnum.chDimXValues, ch.chdataliteral, XPoints)
                Dim ColNumber As Integer = 7
                Dim ChkItem As Object
                ' The column is found by counting list items, starting from 7. For example, a
                ' checked item third in the list gives ColNumber 10, which matches PropName(10).
                ' Counting stops at the list position of the current checked item, so names that
                ' are the same still map to their own columns.
                For Each ChkItem In ChkProperties.Items
                    ColNumber = ColNumber + 1
                    If ColNumber - 8 = ChkProperties.CheckedIndices(j) Then Exit For
                Next
                For i = 0 To TimeSerieSize - 1
                    ' The data row is i + 1, and ColNumber is the column found above. For example,
                    ' the first checked item at list position 0 reads column 8.
                    YPoints(i) = ModelData(i + 1, ColNumber)
                Next
                .Charts(0).SeriesCollection(j).SetData(OWC10.ChartDimensionsEnum.chDimYValues, ch.chDataLiteral, YPoints)
                .Charts(0).Axes(0).Title.Caption = "Y Values"
                j = j + 1
            Next
            .Charts(0).HasLegend = True
        End With
        ChSpace.Show()
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        ' End stops the whole process at once, so nothing after it runs.
        Me.Finalize()
        End
    End Sub

    Private Sub ReadCommandLine()
        Dim str As String = Microsoft.VisualBasic.Command()
        ' Command() returns the raw argument text. An empty string counts as no file given.
        If str <> Nothing Then
            ' A quoted path loses its first and last characters. For example, "my file.srh" with
            ' its quotes becomes my file.srh. Unquoted text is passed as it is.
            If InStr(str, """") <> 0 Then
                str = str.Remove(0, 1)
                str = str.Remove(Len(str) - 1, 1)
                OpenFile(str)
            Else
                OpenFile(str)
            End If
        End If
    End Sub

    Private Sub ChkProperties_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChkProperties.MouseUp
        ' Checked again on each mouse release, so the graph button is enabled only while at least
        ' one property is checked.
        If ChkProperties.CheckedItems.Count > 0 Then
            btnGraph.Enabled = True
        Else
            btnGraph.Enabled = False
        End If
    End Sub

End Class
