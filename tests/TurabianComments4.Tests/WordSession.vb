Imports Microsoft.Office.Interop

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The add-in as Word joins it: created by its ProgId and connected to an Application whose
''' selection covers a phrase of a document. Callbacks are called by name, as the ribbon calls them.
''' </summary>
Friend Class WordSession
    Public Const Phrase As String = "stated late"

    Public ReadOnly Document As New Word.Document("The thesis is stated late in the paper.")
    Public ReadOnly AddIn As ConnectTur41 = CType(CreateObject("TurabianComments4.ConnectTur41"), ConnectTur41)

    Public Sub New()
        Dim application As New Word.Application()
        Dim start As Integer = Document.Text.IndexOf(Phrase)
        application.Selection = New Word.Selection(Document.Range(start, start + Phrase.Length))
        Dim custom As Array = New Object() {}
        AddIn.OnConnection(application, Extensibility.ext_ConnectMode.ext_cm_Startup, Nothing, custom)
    End Sub

    ''' <summary>The public Subs that take one IRibbonControl, as a ribbon button's onAction needs.</summary>
    Public Shared Function ButtonHandlers() As IEnumerable(Of Reflection.MethodInfo)
        Return GetType(ConnectTur41).GetMethods().Where(
            Function(m) m.ReturnType Is GetType(Void) AndAlso m.GetParameters().Length = 1 AndAlso
                        m.GetParameters()(0).ParameterType Is GetType(Microsoft.Office.Core.IRibbonControl))
    End Function

    Public Function CallBack(ByVal name As String, Optional ByVal controlId As String = "") As Object
        Return GetType(ConnectTur41).GetMethod(name).Invoke(AddIn, {New RibbonControl(controlId)})
    End Function
End Class

Friend Class RibbonControl
    Implements Microsoft.Office.Core.IRibbonControl

    Public Sub New(ByVal id As String)
        Me.Id = id
    End Sub

    Public ReadOnly Property Id As String Implements Microsoft.Office.Core.IRibbonControl.Id
End Class

''' <summary>
''' Keeps the add-in's folder under My Documents as it was: its files are set aside while a test
''' runs and put back afterwards, and a folder the test made is removed.
''' </summary>
Friend NotInheritable Class DocumentsFolder
    Implements IDisposable

    Public Shared ReadOnly Folder As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Veldafen, Inc\"
    Public Shared ReadOnly CommentsFile As String = Folder & "CustomComments.txt"
    Public Shared ReadOnly TrialFile As String = Folder & "GradeAssist41.txt"

    Private ReadOnly folderExisted As Boolean = IO.Directory.Exists(Folder)
    Private ReadOnly saved As New Dictionary(Of String, Byte())

    Public Sub New()
        For Each file In {CommentsFile, TrialFile}
            If IO.File.Exists(file) Then
                saved(file) = IO.File.ReadAllBytes(file)
                IO.File.Delete(file)
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each file In {CommentsFile, TrialFile}
            If IO.File.Exists(file) Then IO.File.Delete(file)
            If saved.ContainsKey(file) Then IO.File.WriteAllBytes(file, saved(file))
        Next
        If Not folderExisted AndAlso IO.Directory.Exists(Folder) AndAlso Not IO.Directory.EnumerateFileSystemEntries(Folder).Any() Then
            IO.Directory.Delete(Folder)
        End If
    End Sub
End Class
