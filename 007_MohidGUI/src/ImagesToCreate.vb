' A Windows form that collects a list of image jobs in a ListView, each row holding an IMS file, a
' DSD file and a destination folder. The add button fills one row from two file dialogs and a
' folder browser. The other two buttons delete either the selected rows or every row.
Option Strict Off
Option Explicit On 
Public Class ImagesToCreate

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' A row is added only when both file dialogs return OK; cancelling either one adds
        ' nothing.
        If (OpenIMS.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
            If (OpenDSD.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
                Dim FinalFolder As String
                Dim objItem As System.Windows.Forms.ListViewItem
                Dim objFolderBrowser As FolderBrowser

                objFolderBrowser = New FolderBrowser(Me.Handle)
                objFolderBrowser.Title = "Choose destination directory"
                objFolderBrowser.NewUI = True
                objFolderBrowser.ShowStatus = True

                ' The browser opens at the current project's directory, and whatever folder it
                ' returns is stored without checks.
                FinalFolder = objFolderBrowser.Browse(Main.lProject.ProjectDir)
                objItem = New System.Windows.Forms.ListViewItem
                objItem.Text = OpenIMS.FileName
                ' The sub-item order fixes the columns: IMS file in the item text, then the DSD
                ' file, then the destination folder.
                objItem.SubItems.Add(OpenDSD.FileName)
                objItem.SubItems.Add(FinalFolder)
                Me.ListView1.Items.Add(objItem)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes only the rows that are currently selected and leaves the others in place.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Dim objItem As ListViewItem
        For Each objItem In Me.ListView1.SelectedItems
            objItem.Remove()
        Next
    End Sub

    Private Sub btnClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAll.Click
        Me.ListView1.Items.Clear()
    End Sub

End Class
