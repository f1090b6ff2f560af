Imports System.IO

''' <summary>
''' The MPI settings of a simulation: the computer its process runs on. MPIOnLocalMachine tells
''' whether MPI's launcher, mpirun, is installed here (found on the PATH); Launch offers MPI only
''' then.
''' </summary>
Public Class MPIOptions

    Public ReadOnly MPIOnLocalMachine As Boolean

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim Folder As String
        For Each Folder In Environment.GetEnvironmentVariable("PATH").Split(Path.PathSeparator)
            If Folder <> "" AndAlso (File.Exists(Path.Combine(Folder, "mpirun")) Or File.Exists(Path.Combine(Folder, "mpirun.exe"))) Then
                MPIOnLocalMachine = True
            End If
        Next

        txtComputer.Text = Environment.MachineName

    End Sub

    Public Property CurrentMpiComputer() As String
        Get
            Return txtComputer.Text
        End Get
        Set(ByVal Value As String)
            txtComputer.Text = Value
        End Set
    End Property

End Class
