Imports VB = Microsoft.VisualBasic
Partial Public Class TidalChart

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Plots model and gauge on one chart and, through the ByRef ImageFile, appends the model start
    ''' date as yyyyMMdd plus ".gif".
    ''' </summary>
    Sub RenderGraph(ByVal ModelFile As String, ByVal GaugeFile As String, ByVal StationName As String, ByRef ImageFile As String)

        Dim ChartConstants As Object
        Dim TimeSerieFromModel As Mohid_Base.ReadMohidTimeSerie
        Dim TimeSerieFromGauge As ReadGaugePrevTimeSerie
        Dim FirstColumn, SecondColumn, ValueColumn As Short
        Dim Year, Month, Day, DateText As String
        Dim i As Integer

        TimeSerieFromModel = New Mohid_Base.ReadMohidTimeSerie(ModelFile)
        ' The gauge file is clipped to the model window so both series share one time span.
        TimeSerieFromGauge = New ReadGaugePrevTimeSerie(GaugeFile, TimeSerieFromModel.InitialDate, TimeSerieFromModel.EndDate)

        ' The same chart space serves every station, so the previous chart is removed first.
        ChartSpace1.Clear()

        ChartSpace1.Charts.Add()

        ChartConstants = ChartSpace1.Constants

        ChartSpace1.Charts(0).Type = OWC10.ChartChartTypeEnum.chChartTypeScatterLine  'tipo de serie (linha)
        ChartSpace1.Charts(0).HasTitle = True       'adiciona o titulo do grafico
        ChartSpace1.Charts(0).Title.Caption = "Evolução do nível - " + StationName + " - " + TimeSerieFromModel.InitialDate.ToShortDateString
        ChartSpace1.Charts(0).SeriesCollection.Add()
        ChartSpace1.Charts(0).SeriesCollection(0).Caption = "Modelo"
        ChartSpace1.Charts(0).SeriesCollection.Add()
        ChartSpace1.Charts(0).SeriesCollection(1).Caption = "Marégrafo"
        ChartSpace1.Charts(0).HasLegend = True
        ' The vertical axis is fixed at 0 to 5 m instead of being autoscaled.
        ChartSpace1.Charts(0).Axes(0).MajorUnit = 1      'unidade da escala vertical
        ChartSpace1.Charts(0).Axes(0).Scaling.HasAutoMaximum = False
        ChartSpace1.Charts(0).Axes(0).Scaling.HasAutoMinimum = False
        ChartSpace1.Charts(0).Axes(0).Scaling.Maximum = 5
        ChartSpace1.Charts(0).Axes(0).Scaling.Minimum = 0
        ChartSpace1.Charts(0).Axes(0).HasTitle = True
        ChartSpace1.Charts(0).Axes(0).Title.Caption = "Nível [m]"
        ' The horizontal axis is fixed at 0 to 24 hours, so only the first day of each series
        ' falls on the scale.
        ChartSpace1.Charts(0).Axes(1).MajorUnit = 3 'unidade da escala horizontal
        ChartSpace1.Charts(0).Axes(1).Scaling.HasAutoMaximum = False
        ChartSpace1.Charts(0).Axes(1).Scaling.HasAutoMinimum = False
        ChartSpace1.Charts(0).Axes(1).Scaling.Maximum = 24
        ChartSpace1.Charts(0).Axes(1).Scaling.Minimum = 0
        ChartSpace1.Charts(0).Axes(1).HasTitle() = True
        ChartSpace1.Charts(0).Axes(1).Title.Caption() = "Horas"

        'criar dois vectores com o mesmo tamanho para nível e tempo, a, b
        Dim ValueLine(UBound(TimeSerieFromModel.ModelData, 1) - 1) As Object
        Dim TimeLine(UBound(TimeSerieFromModel.ModelData, 1) - 1) As Object

        ' ModelData rows are 1-based, so row i+1 goes to index i, and both arrays hold UBound
        ' rows.
        For i = 0 To UBound(TimeSerieFromModel.ModelData, 1) - 1
            TimeLine(i) = TimeSerieFromModel.TimeHours(i + 1)
        Next i


        'atribuir valores as series modelo, Nível e Temp
        For i = 0 To UBound(TimeSerieFromModel.ModelData, 1) - 1
            ValueLine(i) = TimeSerieFromModel.ModelData(i + 1, 14)
        Next i

        ChartSpace1.Charts(0).SeriesCollection(0).SetData(OWC10.ChartDimensionsEnum.chDimXValues, ChartConstants.chdataliteral, TimeLine) 'primeiro e' o x depois o y, neste caso Temp e' o x
        ChartSpace1.Charts(0).SeriesCollection(0).SetData(OWC10.ChartDimensionsEnum.chDimYValues, ChartConstants.chDataLiteral, ValueLine)


        'atribuir valores as series gauge, Nível e Temp
        Dim GaugeCount As Integer = UBound(TimeSerieFromGauge.TideData)
        Dim GaugeTimeLine(GaugeCount - 1) As Object
        Dim GaugeValueLine(GaugeCount - 1) As Object
        For i = 0 To GaugeCount - 1
            GaugeTimeLine(i) = TimeSerieFromGauge.TimeHours(i + 1)
        Next i

        ' The gauge arrays are read up to their own sample count inside the model window.
        For i = 0 To GaugeCount - 1
            GaugeValueLine(i) = TimeSerieFromGauge.TideData(i + 1)
        Next i


        ChartSpace1.Charts(0).SeriesCollection(1).SetData(OWC10.ChartDimensionsEnum.chDimXValues, ChartConstants.chdataliteral, GaugeTimeLine) 'primeiro e' o x depois o y, neste caso Temp e' o x
        ChartSpace1.Charts(0).SeriesCollection(1).SetData(OWC10.ChartDimensionsEnum.chDimYValues, ChartConstants.chDataLiteral, GaugeValueLine)

        Year = CStr(TimeSerieFromModel.InitialDate.Year)
        ' Month and day are zero-padded so the name is always yyyyMMdd, e.g. day 5 of month 3
        ' gives "0305".
        If TimeSerieFromModel.InitialDate.Month < 10 Then
            Month = "0" + CStr(TimeSerieFromModel.InitialDate.Month)
        Else
            Month = CStr(TimeSerieFromModel.InitialDate.Month)
        End If

        If TimeSerieFromModel.InitialDate.Day < 10 Then
            Day = "0" + CStr(TimeSerieFromModel.InitialDate.Day)
        Else
            Day = CStr(TimeSerieFromModel.InitialDate.Day)
        End If

        DateText = Year + Month + Day
        ImageFile = ImageFile + DateText + ".gif"


    End Sub

End Class
