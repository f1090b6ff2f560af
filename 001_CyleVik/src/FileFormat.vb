''' <summary>
''' Shows format descriptions as tooltips: each mouse move over the MM5 or EUCenter control sets
''' that control's tooltip text again, while a move over the window itself sets the window's own
''' tooltip to Nothing.
''' </summary>
Public Class FileFormat

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Subs"
    Private Sub MM5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MM5.MouseMove
        ToolTip.SetToolTip(Me.MM5, "MM5(Mesoscale Model) format.")
    End Sub

    Private Sub EUCenter_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles EUCenter.MouseMove
        ToolTip.SetToolTip(EUCenter, "European Centre for Medium-Range Weather Forecasts format")
    End Sub

    Private Sub FileFormat_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ToolTip.SetToolTip(Me, Nothing)
    End Sub

#End Region

End Class
