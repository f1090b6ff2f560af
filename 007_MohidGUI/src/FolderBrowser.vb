''' <summary>
''' Asks for a folder with the folder browser dialog, owned by the window whose handle it is given.
''' Browse returns the chosen folder, or "" when the dialog is cancelled.
''' </summary>
Public Class FolderBrowser

    Public Enum START_LOCATION
        SL_DRIVES
    End Enum

    Public Title As String
    ''' <summary>
    ''' The newer dialog, which can also make a new folder.
    ''' </summary>
    Public NewUI As Boolean
    Public ShowStatus As Boolean

    Private Owner As IWin32Window

    Public Sub New(ByVal OwnerHandle As IntPtr)
        Owner = Control.FromHandle(OwnerHandle)
    End Sub

    ''' <summary>
    ''' Starts at the top of the drives.
    ''' </summary>
    Public Function Browse(ByVal Location As START_LOCATION) As String
        Dim Dialog As New FolderBrowserDialog
        Dialog.RootFolder = Environment.SpecialFolder.MyComputer
        Return Browse(Dialog)
    End Function

    ''' <summary>
    ''' Starts at the folder StartPath.
    ''' </summary>
    Public Function Browse(ByVal StartPath As String) As String
        Dim Dialog As New FolderBrowserDialog
        Dialog.SelectedPath = StartPath
        Return Browse(Dialog)
    End Function

    Private Function Browse(ByVal Dialog As FolderBrowserDialog) As String
        Dialog.Description = Title
        Dialog.ShowNewFolderButton = NewUI
        Try
            If Dialog.ShowDialog(Owner) = Windows.Forms.DialogResult.OK Then Return Dialog.SelectedPath
            Return ""
        Finally
            Dialog.Dispose()
        End Try
    End Function

End Class
