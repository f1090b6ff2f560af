Imports System.IO

''' <summary>
''' Tools > Options: the paths of the programs the GUI starts, how a new run is named and how a
''' module's data file is opened. The settings are kept in ProjectOptions.dat, a keyword file in
''' the folder given to the constructor (the program's folder): read when created, written on OK.
''' </summary>
Public Class ProjectOptions

    ''' <summary>
    ''' Saved as an integer under RUN_NAME and used as the index of ComboRunName, so the values must
    ''' match the order of the combo's items.
    ''' </summary>
    Public Enum RunNameTypes
        EnterName = 0
        StartDate = 1
        StartAndEndDate = 2
        StartDateMohid = 3
    End Enum

    ''' <summary>
    ''' Saved as an integer under OPEN_METHOD; each value matches one of the two radio buttons.
    ''' </summary>
    Public Enum OpenMethods
        ShowDialog = 0
        TextEditor = 1
    End Enum

    ''' <summary>
    ''' Shared, so the rest of the program sees the same choice; each new ProjectOptions overwrites
    ''' both with the values found in the file.
    ''' </summary>
    Public Shared NameFromDefinition As RunNameTypes = RunNameTypes.EnterName
    Public Shared OpenMethod As OpenMethods = OpenMethods.ShowDialog

    ' The program's own editor for the tidal file (Simulation) is Notepad, so it is the default here.
    Public TextEditor As String = "notepad"
    ''' <summary>
    ''' An empty path means the program is not set; a keyword missing from the file keeps it empty.
    ''' </summary>
    Public MohidPost As String = ""
    Public MohidTimeSeriesEditor As String = ""
    Public MohidGIS As String = ""
    Public MelvaFen As String = ""
    Public CyleVikGUI As String = ""
    Public MohidWater As String = ""
    Public MohidLand As String = ""
    Public MohidTimeSeriesCreator As String = ""
    Public MohidTidalChartTool As String = ""
    Public GifCreatorExe As String = ""
    Public ZipCreatorExe As String = ""

    Private OptionsFile As String

    Public Sub New(ByVal StartupPath As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        OptionsFile = Path.Combine(StartupPath, "ProjectOptions.dat")
        ReadOptionsFile()

    End Sub

    Private Sub ReadOptionsFile()

        Dim Value As Integer

        ' Without a file the defaults stay (notepad, empty paths, EnterName, ShowDialog); the file
        ' is first created when OK is pressed.
        If Not File.Exists(OptionsFile) Then Exit Sub

        Dim Options As New EnterData(OptionsFile)
        ' GetDataStr leaves a field unchanged when its keyword is missing, so a file holding fewer
        ' keywords still loads, with defaults for the rest.
        Options.GetDataStr("TEXT_EDITOR", TextEditor)
        Options.GetDataStr("MOHID_POST", MohidPost)
        Options.GetDataStr("TIME_SERIES_EDITOR", MohidTimeSeriesEditor)
        Options.GetDataStr("MOHID_GIS", MohidGIS)
        Options.GetDataStr("MELVAFEN", MelvaFen)
        ' The CONVERT_TO_HDF5 keyword holds the CyleVikGUI path; renaming the keyword would lose
        ' the path saved in existing files.
        Options.GetDataStr("CONVERT_TO_HDF5", CyleVikGUI)
        Options.GetDataStr("MOHID_WATER", MohidWater)
        Options.GetDataStr("MOHID_LAND", MohidLand)
        Options.GetDataStr("TIME_SERIES_CREATOR", MohidTimeSeriesCreator)
        Options.GetDataStr("TIDAL_CHART_TOOL", MohidTidalChartTool)
        Options.GetDataStr("GIF_CREATOR", GifCreatorExe)
        Options.GetDataStr("ZIP_CREATOR", ZipCreatorExe)

        ' Value is converted to text for the ByRef String parameter and back to an integer on
        ' return, so a missing keyword keeps the current choice.
        Value = NameFromDefinition
        Options.GetDataStr("RUN_NAME", Value)
        NameFromDefinition = Value
        Value = OpenMethod
        Options.GetDataStr("OPEN_METHOD", Value)
        OpenMethod = Value

    End Sub

    Private Sub WriteOptionsFile()

        ' The file is recreated, so every keyword is written each time.
        Dim Options As New OutData(OptionsFile)
        Options.WriteDataLine("TEXT_EDITOR", TextEditor)
        Options.WriteDataLine("MOHID_POST", MohidPost)
        Options.WriteDataLine("TIME_SERIES_EDITOR", MohidTimeSeriesEditor)
        Options.WriteDataLine("MOHID_GIS", MohidGIS)
        Options.WriteDataLine("MELVAFEN", MelvaFen)
        Options.WriteDataLine("CONVERT_TO_HDF5", CyleVikGUI)
        Options.WriteDataLine("MOHID_WATER", MohidWater)
        Options.WriteDataLine("MOHID_LAND", MohidLand)
        Options.WriteDataLine("TIME_SERIES_CREATOR", MohidTimeSeriesCreator)
        Options.WriteDataLine("TIDAL_CHART_TOOL", MohidTidalChartTool)
        Options.WriteDataLine("GIF_CREATOR", GifCreatorExe)
        Options.WriteDataLine("ZIP_CREATOR", ZipCreatorExe)
        ' Written as numbers (0 to 3 for RUN_NAME), which ReadOptionsFile reads back.
        Options.WriteDataLine("RUN_NAME", CInt(NameFromDefinition))
        Options.WriteDataLine("OPEN_METHOD", CInt(OpenMethod))
        Options.Finish()

    End Sub

    Private Sub ProjectOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FileTextEditor.File = TextEditor
        FileMohidPost.File = MohidPost
        FileTimeSeriesEditor.File = MohidTimeSeriesEditor
        FileMohidGIS.File = MohidGIS
        FileMelvaFen.File = MelvaFen
        FileConvertToHDF5.File = CyleVikGUI
        FileMohidWater.File = MohidWater
        FileMohidLand.File = MohidLand
        FileTimeSeriesCreator.File = MohidTimeSeriesCreator
        FileTidalChartTool.File = MohidTidalChartTool
        FileGifCreator.File = GifCreatorExe
        FileZipCreator.File = ZipCreatorExe
        ' The enum's number is used directly as the combo's index.
        ComboRunName.SelectedIndex = NameFromDefinition
        RadioDialog.Checked = (OpenMethod = OpenMethods.ShowDialog)
        RadioTextEditor.Checked = (OpenMethod = OpenMethods.TextEditor)
    End Sub

    ''' <summary>
    ''' Only here do the edited values reach the fields and the file.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        TextEditor = FileTextEditor.File
        MohidPost = FileMohidPost.File
        MohidTimeSeriesEditor = FileTimeSeriesEditor.File
        MohidGIS = FileMohidGIS.File
        MelvaFen = FileMelvaFen.File
        CyleVikGUI = FileConvertToHDF5.File
        MohidWater = FileMohidWater.File
        MohidLand = FileMohidLand.File
        MohidTimeSeriesCreator = FileTimeSeriesCreator.File
        MohidTidalChartTool = FileTidalChartTool.File
        GifCreatorExe = FileGifCreator.File
        ZipCreatorExe = FileZipCreator.File
        NameFromDefinition = ComboRunName.SelectedIndex
        ' Anything other than the text editor radio button gives ShowDialog.
        If RadioTextEditor.Checked Then
            OpenMethod = OpenMethods.TextEditor
        Else
            OpenMethod = OpenMethods.ShowDialog
        End If
        ' Saved at once, so the next ProjectOptions created reads these values.
        WriteOptionsFile()
    End Sub

End Class
