' Builds one tide chart image for each station block in a settings file, comparing model output
' with gauge predictions. It reads the file named by -a1= (or TideFiles.dat), takes optional path
' prefixes, then passes each block's full paths to one reused TidalChart. RenderGraph must run
' before ExportPicture because it fills the chart and extends the image name.
Option Strict Off
Option Explicit On 


Module Main
    Public Sub main()

        Dim TidalGaugeChart As TidalChart
        Dim ReadInputFiles As Mohid_Base.EnterData
        Dim iniFileName, ModelFile, GaugeFile, Imagefile, StationName As String
        Dim ModelPath, GaugePath, ImagePath As String
        Dim i As Integer
        Dim Flag As Boolean
        Dim ArgumentsString() As String

        'Get if exists nomfich.dat file from firts argument in commandline
        ArgumentsString = GetCommandLineArgs()
        Flag = True
        TidalGaugeChart = New TidalChart

        ' GetCommandLineArgs leaves a missing argument as Nothing, which VB compares equal to an
        ' empty string, so the default name is used.
        If ArgumentsString(0) <> "" Then
            iniFileName = ArgumentsString(0)
        Else
            iniFileName = "TideFiles.dat"

        End If

        ReadInputFiles = New Mohid_Base.EnterData(iniFileName)

        With ReadInputFiles
            'Get if exists in nomfich.dat any referenced model path from firts argument in commandline
            ModelPath = Nothing
            If ArgumentsString(1) <> "" Then
                ModelPath = ArgumentsString(1)
            Else
                .GetDataStr("MODEL_PATH", ModelPath, 1, i = i)
            End If

            .GetDataStr("GAUGE_PATH", GaugePath, 1, i = i)
            .GetDataStr("IMAGE_PATH", ImagePath, 1, i = i)

            Call .ExtractBlockFromBuffer("<BeginFile>", "<EndFile>", Flag)

            ' Flag stays True while ExtractBlockFromBuffer finds another block, so the loop ends
            ' after the last one.
            While Flag

                .GetDataStr("NAME", StationName, 2, i = i)

                .GetDataStr("MODEL", ModelFile, 2, i = i)
                ' Paths are joined as plain prefixes, so they need a trailing separator; an empty
                ' path equals Nothing and leaves the name unchanged.
                If ModelPath <> Nothing Then
                    ModelFile = ModelPath & ModelFile
                End If

                .GetDataStr("GAUGE", GaugeFile, 2, i = i)
                If GaugePath <> Nothing Then
                    GaugeFile = GaugePath & GaugeFile
                End If

                .GetDataStr("IMAGE", Imagefile, 2, i = i)
                If ImagePath <> Nothing Then
                    Imagefile = ImagePath & Imagefile
                End If

                Call TidalGaugeChart.RenderGraph(ModelFile, GaugeFile, StationName, Imagefile)

                ' By now Imagefile has the date and .gif that RenderGraph added through its ByRef
                ' parameter.
                Call TidalGaugeChart.ChartSpace1.ExportPicture(Imagefile, "gif", 600, 300)

                Call .ExtractBlockFromBuffer("<BeginFile>", "<EndFile>", Flag)

            End While
        End With

        ReadInputFiles = Nothing

    End Sub

    Function GetCommandLineArgs() As String()

        Dim CommandLineArgs, CommandLineParam As String
        Dim Len1, Len2, index_1, index_2 As Integer
        Dim Arguments(2) As String
        Dim Argument_1 As String = "-a1="
        Dim Argument_2 As String = "-a2="


        CommandLineArgs = Command()
        Len1 = Len(Argument_1)
        Len2 = Len(Argument_2)

        index_1 = InStr(CommandLineArgs, Argument_1)
        index_2 = InStr(CommandLineArgs, Argument_2)

        If index_1 <> 0 And index_2 <> 0 Then

            ' With both arguments, -a1= must come first and the values are split on one separator:
            ' for "-a1=a.dat -a2=C:\m\" InStr gives 1 and 11, so the start is 4 and the length is
            ' 11-1-4-1=5, giving a.dat.
            Arguments(0) = CommandLineArgs.Substring(index_1 + Len1 - 1, index_2 - index_1 - Len2 - 1)
            Arguments(1) = CommandLineArgs.Substring(index_2 + Len2 - 1)

        ElseIf index_1 <> 0 And index_2 = 0 Then

            Arguments(0) = CommandLineArgs.Substring(index_1 + Len1 - 1)

        ElseIf index_1 = 0 And index_2 <> 0 Then

            Arguments(1) = CommandLineArgs.Substring(index_2 + Len2 - 1)

        End If

        GetCommandLineArgs = Arguments

    End Function
End Module
