' Modal dialog that collects a project name, file name and directory, then stores the combined
' path in public fields for the caller to read once the dialog closes with OK. The browse button
' fills the directory box from a folder picker. OK first asks before overwriting an existing file,
' then checks that the directory exists and adds a trailing backslash where needed. Cancel closes
' without changing the fields.
Imports System.IO

Public Class Project
    Inherits System.Windows.Forms.Form


    Public Description As String = "Comments go here"           ' Data Container
    Public ID As Integer
    Public TNode As New myTreeNode(myTreeNode.TypeProject, 0, 0, "Project")
    ' --------------------------------------------------------------------------

    Public ProjectName As String = ""                           ' Data Container
    Public ProjectFile As String = ""
    Public ProjectDir As String = ""
    Public BatchFile As String = ""

    Private Sub Project_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = "My Project"
    End Sub

    Public Sub New(ByVal ProjName As String, ByVal ProjFile As String, ByVal ProjDir As String)
        MyBase.New()
        ProjectName = ProjName
        ProjectFile = ProjFile
        ProjectDir = ProjDir

    End Sub

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region
    Dim AuxDir As String

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        ' A length of 3 is treated as a drive root such as "C:\" that already ends in a backslash;
        ' other paths get one added, so "C:\Data" with "p.mgp" gives "C:\Data\p.mgp".
        If File.Exists(CStr(IIf(Len(TextBox3.Text) = 3, TextBox3.Text, TextBox3.Text & "\")) & TextBox2.Text) Then
            If MsgBox("File " & TextBox2.Text & " already exists. Overwrite?", _
                MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question, "Overwrite Project File") <> MsgBoxResult.Yes Then
                Exit Sub
            End If
        End If

        ' The fields change only when the directory exists, so a rejected entry leaves the earlier
        ' values in place.
        If Directory.Exists(TextBox3.Text) Then
            ProjectName = TextBox1.Text
            If Len(TextBox3.Text) = 3 Then
                ProjectDir = TextBox3.Text
            Else ProjectDir = TextBox3.Text & "\"
            End If
            ProjectFile = ProjectDir & TextBox2.Text
        Else
            MsgBox("Invalid Project Directory", MsgBoxStyle.OKOnly Or MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If
        ' Setting DialogResult closes the modal dialog; each early Exit Sub above leaves it open
        ' for correction.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub ButtonBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBrowse.Click
        Dim FB As New FolderBrowser(Me.Handle)

        FB.Title = "Choose the Project directory"
        FB.NewUI = True
        FB.ShowStatus = True
        AuxDir = FB.Browse(FolderBrowser.START_LOCATION.SL_DRIVES)
        ' An empty result from the picker leaves the current directory text unchanged.
        If AuxDir <> "" Then
            TextBox3.Text = AuxDir
        End If

    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub


End Class
