''' <summary>
''' Enables or disables the form's geometry fields based on the domain type text when the form
''' loads, and keeps the layer thickness field usable only while equidistant layering is unchecked.
''' </summary>
Public Class GeometryDomain

    Private Sub GeometryDomain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If Not txtDomainType.Text.Equals("LAGRANGIAN") Then
            Me.GroupBox1.Enabled = False
        End If

        ' Fixed-spacing and fixed-sediment domains take a total thickness instead of a depth;
        ' every other type takes the depth.
        If txtDomainType.Text.Equals("FIXSPACING") Or txtDomainType.Text.Equals("FIXSEDIMENT") Then
            Me.txtDomainDepth.Enabled = False
        Else
            Me.txtTotalThickness.Enabled = False
        End If

        If txtDomainType.Text.Equals("SIGMA") Or txtDomainType.Text.Equals("LAGRANGIAN") Then
            Me.txtToleranceDepth.Enabled = True
        Else
            Me.txtToleranceDepth.Enabled = False
        End If

        ' Only Cartesian, harmonic and Lagrangian domains keep the minimum initial layer field
        ' enabled.
        If Not (txtDomainType.Text.Equals("CARTESIAN") Or txtDomainType.Text.Equals("HARMONIC") Or txtDomainType.Text.Equals("LAGRANGIAN")) Then
            Me.txtMinInitialLayer.Enabled = False
        End If

    End Sub


    Private Sub chkEquiDist_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEquiDist.CheckedChanged
        Me.txtLayerThick.Enabled = Not (Me.chkEquiDist.Checked)
    End Sub
End Class
