''' <summary>
''' Bundles a simulation ID, run ID, copy command string and run name, filled by the constructor but
''' left publicly writable.
''' </summary>
Public Class RunExecution

    Public SimID As Integer
    Public RunID As Integer
    Public CopyCommand As String
    Public RunName As String

    Public Sub New(ByVal lSimId As Integer, ByVal lRunID As Integer, ByVal lCopyCommand As String, ByVal lRunName As String)
        SimID = lSimId
        RunID = lRunID
        CopyCommand = lCopyCommand
        RunName = lRunName
    End Sub

End Class
