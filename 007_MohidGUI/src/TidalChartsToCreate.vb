''' <summary>
''' The list of tidal chart settings files that Launch hands, one by one, to its tool for each run of the
''' simulation. The files are kept in the project file.
''' </summary>
Public Class TidalChartsToCreate

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If OpenFile.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Me.ListView1.Items.Add(OpenFile.FileName)
        End If
    End Sub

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
