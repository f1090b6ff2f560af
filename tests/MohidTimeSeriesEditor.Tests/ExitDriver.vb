''' <summary>
''' Run as a program by ExitEndsTheProgram: the editor opens the file named on the command line,
''' and File > Exit is clicked once its window shows. Exit code 3 means the window closed but the
''' program went on.
''' </summary>
Module ExitDriver
    Sub Main()
        Dim Editor As New Mohid_TimeSeriesEditor.TimeSerieEditor
        AddHandler Editor.Shown, Sub() Editor.mnuExit.PerformClick()
        Application.Run(Editor)
        Environment.Exit(3)
    End Sub
End Module
