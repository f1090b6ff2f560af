''' <summary>
''' Shown modally while the main window loads; it closes itself after a moment, or on a click.
''' </summary>
Public Class Splash

    Private Sub Splash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelVersion.Text = "Version " & Application.ProductVersion
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        Close()
    End Sub

    Private Sub Splash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Click, LabelTitle.Click, LabelVersion.Click
        Close()
    End Sub

End Class
