''' <summary>
''' A DataGrid column that shows a date as text in TextBoxFormat and edits it with timePicker.
''' The cell keeps the picked date as text in the current culture, so HandleData.Runner reads it
''' back with CDate and WriteXML/ReadXML store it as it is.
''' </summary>
Public Class DataGridDatePickerColumn
    Inherits DataGridColumnStyle

    ''' <summary>
    ''' One picker serves every row of the column: Edit moves it over the cell being edited, and
    ''' SetDataGridInColumn makes it a child of the grid.
    ''' </summary>
    Public timePicker As New DateTimePicker
    ''' <summary>
    ''' Used only by Paint to show the cell; Commit stores the picker's value with ToString(), in
    ''' the culture's default format, whatever this format is.
    ''' </summary>
    Public TextBoxFormat As String = "g"
    ''' <summary>
    ''' Set only by a change of the picker's value, so a cell that is opened and left unchanged is
    ''' not written back, and an empty cell stays empty instead of getting the current time.
    ''' </summary>
    Private isEditing As Boolean = False

    Public Sub New()
        MyBase.New()
        ' Hidden until Edit shows it over an editable cell.
        timePicker.Visible = False
        AddHandler timePicker.ValueChanged, AddressOf timePicker_ValueChanged
    End Sub

    ''' <summary>
    ''' The picker's value is dropped, and Invalidate repaints the cell from its stored value.
    ''' </summary>
    Protected Overrides Sub Abort(ByVal rowNum As Integer)
        isEditing = False
        timePicker.Visible = False
        Invalidate()
    End Sub

    Protected Overrides Function Commit(ByVal dataSource As CurrencyManager, ByVal rowNum As Integer) As Boolean
        timePicker.Visible = False
        ' The picker is hidden even when nothing changed; returning True lets the grid leave the
        ' cell either way.
        If Not isEditing Then Return True
        isEditing = False
        ' The text is written in the current culture, which Paint and other readers parse back
        ' with IsDate and CDate.
        SetColumnValueAtRow(dataSource, rowNum, timePicker.Value.ToString())
        Invalidate()
        Return True
    End Function

    Protected Overloads Overrides Sub Edit(ByVal source As CurrencyManager, ByVal rowNum As Integer, ByVal bounds As Rectangle, ByVal [readOnly] As Boolean, ByVal displayText As String, ByVal cellIsVisible As Boolean)
        Dim Value As Object = GetColumnValueAtRow(source, rowNum)
        ' Showing the cell's date raises ValueChanged, which must not count as an edit.
        RemoveHandler timePicker.ValueChanged, AddressOf timePicker_ValueChanged
        ' A cell without a date, such as an empty or null one, starts at the current time, but
        ' that time only reaches the cell if the user then changes it.
        If IsDate(Value) Then timePicker.Value = CDate(Value) Else timePicker.Value = Date.Now
        AddHandler timePicker.ValueChanged, AddressOf timePicker_ValueChanged
        ' For a read-only or hidden cell the value is still loaded, but the picker stays hidden,
        ' so no edit can start.
        If cellIsVisible And Not [readOnly] Then
            timePicker.Bounds = bounds
            timePicker.Visible = True
        Else
            timePicker.Visible = False
        End If
    End Sub

    Private Sub timePicker_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        isEditing = True
        ' Tells the grid the cell is being edited, so that the grid later calls Commit or Abort.
        ColumnStartedEditing(timePicker)
    End Sub

    Protected Overrides Sub SetDataGridInColumn(ByVal value As DataGrid)
        MyBase.SetDataGridInColumn(value)
        ' Detaching from the old grid first keeps the picker in one grid only; a value of Nothing
        ' just detaches it.
        If Not timePicker.Parent Is Nothing Then timePicker.Parent.Controls.Remove(timePicker)
        If Not value Is Nothing Then value.Controls.Add(timePicker)
    End Sub

    Protected Overrides Function GetPreferredSize(ByVal g As Graphics, ByVal value As Object) As Size
        Return New Size(Width, GetMinimumHeight())
    End Function

    Protected Overrides Function GetMinimumHeight() As Integer
        ' Rows are as tall as the picker, so it fits over the cell while editing.
        Return timePicker.PreferredHeight
    End Function

    Protected Overrides Function GetPreferredHeight(ByVal g As Graphics, ByVal value As Object) As Integer
        Return GetMinimumHeight()
    End Function

    Protected Overloads Overrides Sub Paint(ByVal g As Graphics, ByVal bounds As Rectangle, ByVal source As CurrencyManager, ByVal rowNum As Integer)
        Paint(g, bounds, source, rowNum, False)
    End Sub

    Protected Overloads Overrides Sub Paint(ByVal g As Graphics, ByVal bounds As Rectangle, ByVal source As CurrencyManager, ByVal rowNum As Integer, ByVal alignToRight As Boolean)
        Paint(g, bounds, source, rowNum, Brushes.White, Brushes.Black, alignToRight)
    End Sub

    Protected Overloads Overrides Sub Paint(ByVal g As Graphics, ByVal bounds As Rectangle, ByVal source As CurrencyManager, ByVal rowNum As Integer, ByVal backBrush As Brush, ByVal foreBrush As Brush, ByVal alignToRight As Boolean)
        Dim Value As Object = GetColumnValueAtRow(source, rowNum)
        Dim Text As String = NullText
        ' A value that is not a date is shown as NullText.
        If IsDate(Value) Then Text = Format(CDate(Value), TextBoxFormat)

        Dim Layout As New StringFormat
        ' Any other alignment keeps StringFormat's default, near (left).
        If Alignment = HorizontalAlignment.Center Then Layout.Alignment = StringAlignment.Center
        If Alignment = HorizontalAlignment.Right Then Layout.Alignment = StringAlignment.Far
        g.FillRectangle(backBrush, bounds)
        g.DrawString(Text, DataGridTableStyle.DataGrid.Font, foreBrush, RectangleF.op_Implicit(bounds), Layout)
    End Sub

End Class
