''' <summary>
''' Asks where to write the converter's instruction file, then the file format, the chosen
''' format's dialog and its interpolation. Each dialog closed with OK adds its block to the file.
''' </summary>
Module Start

    <STAThread()> Sub Main()
        Dim Ask As New SaveFileDialog
        Ask.Title = "Instruction file"
        Ask.Filter = "Data files (*.dat)|*.dat|All files(*.*)|*.*"
        If Ask.ShowDialog() <> DialogResult.OK Then Exit Sub

        Dim Format As New FileFormat
        If Format.ShowDialog() <> DialogResult.OK Then Exit Sub

        Dim File As New OutData(Ask.FileName)
        Dim Dialog As Object
        If Format.MM5.Checked Then Dialog = New MM5 Else Dialog = New EuropeanCenter
        Dialog.Interpolation = New InterpolateGrids
        If Dialog.ShowDialog() = DialogResult.OK Then Dialog.SaveData(File)
        If Dialog.Interpolation.ShowDialog() = DialogResult.OK Then Dialog.Interpolation.SaveData(File)
        File.Finish()
    End Sub

End Module
