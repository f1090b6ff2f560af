''' <summary>
''' A file field: a label naming the file (FileID), a text box holding its path (File) and a
''' browse button. The button opens a Save dialog, proposing NewFileDefaultName, when NewFile is
''' set, else an Open dialog; both use FileFilter.
''' </summary>
Public Class ReadFile
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents LabelFileID As System.Windows.Forms.Label
    Friend WithEvents TextFile As System.Windows.Forms.TextBox
    Friend WithEvents ButtonBrowse As System.Windows.Forms.Button

    ''' <summary>
    ''' Passed unchanged to whichever dialog Browse opens.
    ''' </summary>
    Private m_FileFilter As String
    Private m_NewFile As Boolean
    Private m_NewFileDefaultName As String

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.LabelFileID = New System.Windows.Forms.Label
        Me.TextFile = New System.Windows.Forms.TextBox
        Me.ButtonBrowse = New System.Windows.Forms.Button
        Me.SuspendLayout()
        ' The size comes first, so the anchored controls keep their distances when a form resizes it.
        Me.Size = New System.Drawing.Size(384, 24)
        Me.LabelFileID.Location = New System.Drawing.Point(0, 4)
        Me.LabelFileID.Size = New System.Drawing.Size(128, 16)
        Me.TextFile.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Me.TextFile.Location = New System.Drawing.Point(128, 0)
        Me.TextFile.Size = New System.Drawing.Size(220, 20)
        Me.ButtonBrowse.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.ButtonBrowse.Location = New System.Drawing.Point(352, 0)
        Me.ButtonBrowse.Size = New System.Drawing.Size(32, 20)
        Me.ButtonBrowse.Text = "..."
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelFileID, Me.TextFile, Me.ButtonBrowse})
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' This is the text box's text, so a typed path is returned as typed, with no check that the
    ''' file exists.
    ''' </summary>
    Public Property File() As String
        Get
            Return TextFile.Text
        End Get
        Set(ByVal Value As String)
            TextFile.Text = Value
        End Set
    End Property

    Public Property FileID() As String
        Get
            Return LabelFileID.Text
        End Get
        Set(ByVal Value As String)
            LabelFileID.Text = Value
        End Set
    End Property

    Public Property FileFilter() As String
        Get
            Return m_FileFilter
        End Get
        Set(ByVal Value As String)
            m_FileFilter = Value
        End Set
    End Property

    Public Property NewFile() As Boolean
        Get
            Return m_NewFile
        End Get
        Set(ByVal Value As Boolean)
            m_NewFile = Value
        End Set
    End Property

    Public Property NewFileDefaultName() As String
        Get
            Return m_NewFileDefaultName
        End Get
        Set(ByVal Value As String)
            m_NewFileDefaultName = Value
        End Set
    End Property

    Private Sub ButtonBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBrowse.Click

        Dim Dialog As System.Windows.Forms.FileDialog

        ' NewFile is read on each click, so changing it between clicks switches the dialog type.
        If m_NewFile Then
            Dialog = New System.Windows.Forms.SaveFileDialog
            ' Only the Save dialog proposes a name; the Open dialog starts without one.
            Dialog.FileName = m_NewFileDefaultName
        Else
            Dialog = New System.Windows.Forms.OpenFileDialog
        End If
        Dialog.Filter = m_FileFilter

        ' On Cancel the path already in the box stays.
        If Dialog.ShowDialog() = DialogResult.OK Then TextFile.Text = Dialog.FileName

    End Sub

End Class
