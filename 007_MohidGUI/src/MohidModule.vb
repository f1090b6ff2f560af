Option Strict On

''' <summary>
''' One model module of a run: whether it is in use, its dialog, the keywords the model reads its
''' files under, and the paths of its files relative to the project folder.
''' </summary>
Public Class MohidModule

    Public InUse As Boolean
    ''' <summary>
    ''' False where the module is not meant for the run's simulation type; it is then never put in
    ''' use by the SetActiveState of the run's constructor.
    ''' </summary>
    Public DefaultActive As Boolean
    Public BaseName As String
    Public ImageIndex As Integer
    Public DataKeyWord As String
    Public TransientKeyWord As String
    Public FinalKeyWord As String
    Public PreviousKeyword As String
    ''' <summary>
    ''' The dialog that edits DataFile, or Nothing where the text editor is used.
    ''' </summary>
    Public DlgForm As Form

    Public DataFile As String
    Public TransientFile As String
    Public FinalFile As String

    Public Sub New(ByVal SetActiveState As Boolean, ByVal lDefaultActive As Boolean, ByVal lBaseName As String, ByVal lImageIndex As Integer, ByVal lDataKeyWord As String, ByVal lTransientKeyWord As String, ByVal lFinalKeyWord As String, ByVal lPreviousKeyword As String, ByVal lDlgForm As Form)
        DefaultActive = lDefaultActive
        InUse = SetActiveState And lDefaultActive
        BaseName = lBaseName
        ImageIndex = lImageIndex
        DataKeyWord = lDataKeyWord
        TransientKeyWord = lTransientKeyWord
        FinalKeyWord = lFinalKeyWord
        PreviousKeyword = lPreviousKeyword
        DlgForm = lDlgForm
    End Sub

    ''' <summary>
    ''' Names the files of run ID in the simulation folder SimDir: the data file
    ''' SimDir\data\BaseName_ID.dat, and the results SimDir\res\BaseName_ID.hdf (transient) and
    ''' SimDir\res\BaseName_ID.fin (final). For example "SimA", "Model", 3 gives
    ''' "SimA\data\Model_3.dat".
    ''' </summary>
    Public Sub ConstructFileNames(ByVal SimDir As String, ByVal ID As Integer)
        DataFile = SimDir & "\data\" & BaseName & "_" & Format(ID, "G") & ".dat"
        TransientFile = SimDir & "\res\" & BaseName & "_" & Format(ID, "G") & ".hdf"
        FinalFile = SimDir & "\res\" & BaseName & "_" & Format(ID, "G") & ".fin"
    End Sub

End Class
