Public Class RemoveItems
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    Private Sub chkDeleteDir_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDeleteDir.CheckedChanged
        ' Deleting the directory takes its files with it, so checking it also forces Delete
        ' Dependent Files on.
        If chkDeleteDir.Checked = True Then chkDeleteFiles.Checked = True

    End Sub

End Class
