Imports System.Collections.Generic
Imports System.IO
Imports Xunit

' Each dialog's SaveData writes its block of the converter's instruction file.
Public Class InstructionBlockTests
    Implements IDisposable

    ''' <summary>
    ''' GetTempFileName creates the empty file at once. xUnit builds a new instance for each test,
    ''' so each test writes to its own file, and Dispose deletes it.
    ''' </summary>
    Private ReadOnly FileName As String = Path.GetTempFileName()

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(FileName)
    End Sub

    ' The lines that Save writes into a new instruction file.
    Private Function Written(ByVal Save As Action(Of OutData)) As String()
        ' Each call opens a new OutData on the same temporary file, so the result holds only the
        ' block that Save writes this time.
        Dim Out As New OutData(FileName)
        Save(Out)
        ' The file is read back only after Finish, so the expected lines are what is on disk once
        ' the OutData has finished.
        Out.Finish()
        Return File.ReadAllLines(FileName)
    End Function

    ' Runs Job, closing each message box it shows, and returns their titles.
    Private Function Messages(ByVal Job As Action) As List(Of String)
        Dim Titles As New List(Of String)
        ' A Windows Forms timer ticks from the message loop, and that loop keeps running while a
        ' modal message box is up. The Tick handler can therefore close the box that Job is
        ' blocked on.
        Dim Answer As New Timer With {.Interval = 50}
        AddHandler Answer.Tick, Sub()
                                    For Each Box As Form In Application.OpenForms
                                        ' A tick closes at most one box. A second box opened right
                                        ' after is closed about 50 ms later, so the titles come
                                        ' out in the order the boxes opened.
                                        If Box.Modal Then Titles.Add(Box.Text) : Box.Close() : Exit For
                                    Next
                                End Sub
        Answer.Start()
        Job()
        ' Disposing stops the timer, so it cannot close a dialog that a later step opens.
        Answer.Dispose()
        Return Titles
    End Function

    <Fact>
    Public Sub MM5WritesItsConversionBlock()
        Dim Dialog As New CyleVik.MM5
        Dialog.MM5Original.File = "C:\mm5\MMOUT_DOMAIN1"
        Dialog.MM5Grid.File = "grid.dat"
        Dialog.MM5Output.File = "mm5.hdf5"
        ' The expected block starts and ends with an empty line around the begin and end markers.
        Assert.Equal({"", "<begin_file>", "ACTION : CONVERT MM5 FORMAT", "FILENAME : C:\mm5\MMOUT_DOMAIN1",
                      "OUTPUT_GRID_FILENAME : grid.dat", "OUTPUTFILENAME : mm5.hdf5", "<end_file>", ""},
                     Written(AddressOf Dialog.SaveData))
    End Sub

    <Fact>
    Public Sub EuropeanCenterWritesTheFieldsOfTheSemester()
        Dim Dialog As New CyleVik.EuropeanCenter
        Dialog.ECMWFOriginal.File = "ecmwf.dat"
        Dialog.ECMWFGrid.File = "grid.dat"
        Dialog.ECMWFOutput.File = "ecmwf.hdf5"
        Dialog.FirstSemester.Checked = True
        Assert.Equal({"", "<begin_file>", "ACTION : CONVERT EU CENTER FORMAT", "FILENAME : ecmwf.dat",
                      "EUCENTER_GRID_FILENAME : grid.dat", "OUTPUTFILENAME : ecmwf.hdf5", "NUMBER_OF_FIELDS : 1281",
                      "<end_file>", ""},
                     Written(AddressOf Dialog.SaveData))
        Dialog.SecondSemester.Checked = True
        ' Index 6 is the NUMBER_OF_FIELDS line of the nine-line block; with SecondSemester checked
        ' the count goes from 1281 to 1274.
        Assert.Equal("NUMBER_OF_FIELDS : 1274", Written(AddressOf Dialog.SaveData)(6))
    End Sub

    <Fact>
    Public Sub InterpolateGridsWritesMethodAndPeriod()
        Dim Dialog As New CyleVik.InterpolateGrids
        Dialog.Father.File = "father.hdf5"
        Dialog.FatherGrid.File = "father.dat"
        Dialog.SonOutput.File = "son.hdf5"
        Dialog.SonGrid.File = "son.dat"
        Dialog.Start.Value = New Date(2005, 3, 7, 13, 45, 30)
        ' Dates are written as zero-padded year, month, day, hour, minute and second. END keeps
        ' its initial value because only Start is set.
        Assert.Equal({"", "<begin_file>", "ACTION : INTERPOLATE GRIDS", "FATHER_FILENAME : father.hdf5",
                      "FATHER_GRID_FILENAME : father.dat", "OUTPUTFILENAME : son.hdf5", "NEW_GRID_FILENAME : son.dat",
                      "TYPE_OF_INTERPOLATION : 1", "START : 2005 03 07 13 45 30", "END : 2004 01 01 00 00 00",
                      "<end_file>", ""},
                     Written(AddressOf Dialog.SaveData))
        Dialog.Spline2D.Checked = True
        ' Index 7 is the TYPE_OF_INTERPOLATION line; the default gives 1 and Spline2D gives 2.
        Assert.Equal("TYPE_OF_INTERPOLATION : 2", Written(AddressOf Dialog.SaveData)(7))
    End Sub

    <Fact>
    Public Sub AMissingFileIsReportedAndNothingIsWritten()
        ' Each dialog gets all its files but one: MM5 has no output, Europe no grid and Grids no
        ' father file.
        Dim MM5 As New CyleVik.MM5
        MM5.MM5Original.File = "mm5.dat"
        MM5.MM5Grid.File = "grid.dat"
        Dim Europe As New CyleVik.EuropeanCenter
        Europe.ECMWFOriginal.File = "ecmwf.dat"
        Europe.ECMWFOutput.File = "ecmwf.hdf5"
        Dim Grids As New CyleVik.InterpolateGrids
        Grids.FatherGrid.File = "father.dat"
        Grids.SonOutput.File = "son.hdf5"
        Grids.SonGrid.File = "son.dat"
        Dim Lines As String() = Nothing
        ' Each SaveData shows one "Missing file" box, which is three titles in all.
        Assert.Equal({"Missing file", "Missing file", "Missing file"},
                     Messages(Sub() Lines = Written(Sub(Out)
                                                        MM5.SaveData(Out)
                                                        Europe.SaveData(Out)
                                                        Grids.SaveData(Out)
                                                    End Sub)))
        ' The file has no lines at all, not even the empty ones that open a block.
        Assert.Empty(Lines)

        ' OK refuses the dialog: it stays open for the missing file, so nothing is saved yet.
        MM5.Show()
        ' The dialogs are shown modelessly, so PerformClick can run their OK handlers and
        ' DialogResult can be read afterwards.
        Europe.Show()
        Assert.Equal({"Missing file", "Missing file"},
                     Messages(Sub()
                                  MM5.ButtonOK.PerformClick()
                                  Europe.ButtonOK.PerformClick()
                              End Sub))
        ' DialogResult still being None shows that OK did not close the dialog.
        Assert.Equal(DialogResult.None, MM5.DialogResult)
        Assert.Equal(DialogResult.None, Europe.DialogResult)
        ' Both dialogs were opened with Show, so they are disposed here.
        MM5.Dispose()
        Europe.Dispose()
    End Sub

End Class
