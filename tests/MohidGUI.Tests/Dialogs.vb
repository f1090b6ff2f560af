''' <summary>
''' Answers the modal dialogs and message boxes the program opens, in the order they open: each
''' queued answer gets the dialog, fills it in and closes it.
''' </summary>
Friend Class Dialogs
    Implements IDisposable

    Private ReadOnly Answers As New Queue(Of Action(Of Form))
    Private ReadOnly Answered As New HashSet(Of Form)
    Private WithEvents Ticker As New Timer With {.Interval = 50}

    Public Sub New()
        Ticker.Start()
    End Sub

    Public Sub Answer(ByVal ParamArray Handlers() As Action(Of Form))
        For Each Handler As Action(Of Form) In Handlers
            Answers.Enqueue(Handler)
        Next
    End Sub

    Public ReadOnly Property Pending As Integer
        Get
            Return Answers.Count
        End Get
    End Property

    ' The answer runs from the message loop, not inside the tick, so dialogs it opens in turn are
    ' answered too.
    Private Sub Ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ticker.Tick
        For Each F As Form In Application.OpenForms
            If F.Modal AndAlso F.Visible AndAlso Answers.Count > 0 AndAlso Answered.Add(F) Then
                ' A dialog shown again is a new question.
                AddHandler F.VisibleChanged, Sub() If Not F.Visible Then Answered.Remove(F)
                Dim Handler As Action(Of Form) = Answers.Dequeue()
                F.BeginInvoke(Sub() Handler(F))
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' A message box's answer, e.g. Reply(DialogResult.Yes).
    ''' </summary>
    Public Shared Function Reply(ByVal Result As DialogResult) As Action(Of Form)
        Return Sub(F) F.DialogResult = Result
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Dispose()
    End Sub

End Class
