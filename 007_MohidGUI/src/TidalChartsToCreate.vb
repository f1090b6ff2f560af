''' <summary>
''' The list of tidal chart settings files that Launch hands, one by one, to its tool for each run of the
''' simulation. The files are kept in the project file. It is the time series list with its own captions.
''' </summary>
Public Class TidalChartsToCreate
    Inherits TimeSeriesToCreate

    Public Sub New()
        MyBase.New()

        Me.ColFile.Text = "Tidal chart settings File"
        Me.OpenFile.Filter = "Tidal chart settings|*.dat|All Files|*.*"
        Me.OpenFile.Title = "Select Tidal Chart Settings..."
        Me.Name = "TidalChartsToCreate"
        Me.Text = "Tidal Charts To Create"

    End Sub

End Class
