''' <summary>
''' A node of the project tree. TreeType tells what it stands for (TypeProject, TypeSimulation or
''' TypeData, a run); SimulationID and RunID find its Simulation in Main.Simulations and its Run in
''' that simulation's Runs.
''' </summary>
Public Class myTreeNode
    Inherits TreeNode

    Public Const TypeProject As Integer = 1
    Public Const TypeSimulation As Integer = 2
    Public Const TypeData As Integer = 3

    Public TreeType As Integer
    Public SimulationID As Integer
    Public RunID As Integer

    ''' <summary>
    ''' TreeNode.Clone creates the copy through this constructor.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal lTreeType As Integer, ByVal lSimulationID As Integer, ByVal lRunID As Integer, ByVal lText As String)
        MyBase.New(lText)
        TreeType = lTreeType
        SimulationID = lSimulationID
        RunID = lRunID
    End Sub

    ''' <summary>
    ''' The copy, and each copied child, keeps its type and IDs.
    ''' </summary>
    Public Overrides Function Clone() As Object
        Dim Node As myTreeNode = CType(MyBase.Clone(), myTreeNode)
        Node.TreeType = TreeType
        Node.SimulationID = SimulationID
        Node.RunID = RunID
        Return Node
    End Function

End Class
