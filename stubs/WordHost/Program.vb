' Stand-in for Word's part: Word does not run here. It loads the add-in by its ProgId as Word does
' through its registration, reads the ribbon markup and calls the callbacks that the markup names,
' found by name through reflection as Office binds them late.
'
'     WordHost <document.txt> "<text to select>" [control id ...]
'
' With no control ids it prints the ribbon; with ids it selects the first occurrence of the text,
' clicks each control in turn and prints the document's comments.
Module Program

    Private Class RibbonControl
        Implements Microsoft.Office.Core.IRibbonControl

        Public Sub New(ByVal id As String)
            Me.Id = id
        End Sub

        Public ReadOnly Property Id As String Implements Microsoft.Office.Core.IRibbonControl.Id
    End Class

    Private Class RibbonUI
        Implements Microsoft.Office.Core.IRibbonUI

        ''' <summary>The ribbon is drawn anew from the callbacks whenever it is printed.</summary>
        Public Sub Invalidate() Implements Microsoft.Office.Core.IRibbonUI.Invalidate
            Console.WriteLine("(the ribbon is invalidated)")
        End Sub
    End Class

    Dim addIn As Object

    Function Main(ByVal args() As String) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: WordHost <document.txt> ""<text to select>"" [control id ...]")
            Return 2
        End If

        Dim document As New Microsoft.Office.Interop.Word.Document(IO.File.ReadAllText(args(0)))
        Dim application As New Microsoft.Office.Interop.Word.Application()
        Dim custom As Array = New Object() {}

        addIn = CreateObject("TurabianComments4.ConnectTur41")
        Dim connection = CType(addIn, Extensibility.IDTExtensibility2)
        connection.OnConnection(application, Extensibility.ext_ConnectMode.ext_cm_Startup, Nothing, custom)
        connection.OnStartupComplete(custom)

        Dim markup As XElement = XElement.Parse(CType(addIn, Microsoft.Office.Core.IRibbonExtensibility).GetCustomUI("Microsoft.Word.Document"))
        CallBack(markup, "onLoad", New RibbonUI())
        For Each element In markup.Descendants().Where(Function(e) e.Attribute("image") IsNot Nothing)
            Using image = CType(CallBack(markup, "loadImage", element.Attribute("image").Value), Drawing.Bitmap)
            End Using
        Next

        Dim result As Integer = 0
        If args.Length = 2 Then
            For Each ribbonTab In markup.Descendants().Where(Function(e) e.Name.LocalName = "tab")
                PrintControl(ribbonTab, 0)
            Next
        Else
            Dim start As Integer = document.Text.IndexOf(args(1), StringComparison.Ordinal)
            If start < 0 Then
                Console.WriteLine("""{0}"" is not in the document.", args(1))
                result = 1
            Else
                application.Selection = New Microsoft.Office.Interop.Word.Selection(document.Range(start, start + args(1).Length))
                For Each controlId In args.Skip(2)
                    Click(markup, controlId)
                Next
                For Each comment In document.Comments
                    Console.WriteLine("Comment on ""{0}"": {1}", comment.Scope.Text, comment.Text)
                Next
            End If
        End If

        connection.OnBeginShutdown(custom)
        connection.OnDisconnection(Extensibility.ext_DisconnectMode.ext_dm_HostShutdown, custom)
        Return result
    End Function

    ''' <summary>Calls the add-in's callback that the element names in the attribute, if it names one.</summary>
    Private Function CallBack(ByVal element As XElement, ByVal attribute As String, ByVal argument As Object) As Object
        Dim name = element.Attribute(attribute)
        If name Is Nothing Then Return Nothing
        Dim method = addIn.GetType().GetMethod(name.Value)
        If method Is Nothing Then Throw New MissingMethodException(addIn.GetType().Name, name.Value)
        Return method.Invoke(addIn, {argument})
    End Function

    Private Function Label(ByVal element As XElement) As String
        If element.Attribute("label") IsNot Nothing Then Return element.Attribute("label").Value
        Return CStr(CallBack(element, "getLabel", New RibbonControl(Id(element))))
    End Function

    Private Function Id(ByVal element As XElement) As String
        Return If(element.Attribute("id")?.Value, "")
    End Function

    Private Function IsEnabled(ByVal element As XElement) As Boolean
        If element.Attribute("getEnabled") Is Nothing Then Return True
        Return CBool(CallBack(element, "getEnabled", New RibbonControl(Id(element))))
    End Function

    Private Function IsVisible(ByVal element As XElement) As Boolean
        If element.Attribute("getVisible") Is Nothing Then Return True
        Return CBool(CallBack(element, "getVisible", New RibbonControl(Id(element))))
    End Function

    ''' <summary>A dynamic menu's items, asked of the add-in afresh and put under the menu.</summary>
    Private Function DynamicItems(ByVal menu As XElement) As IEnumerable(Of XElement)
        menu.RemoveNodes()
        menu.Add(XElement.Parse(CStr(CallBack(menu, "getContent", New RibbonControl(Id(menu))))))
        Return menu.Elements().Elements()
    End Function

    Private Sub PrintControl(ByVal element As XElement, ByVal depth As Integer)
        Dim state As String = If(IsEnabled(element), "enabled", "disabled") & If(IsVisible(element), "", ", hidden")
        Console.WriteLine("{0}{1} ""{2}"" [{3}] {4}", New String(" "c, depth * 2), element.Name.LocalName, Label(element), Id(element), state)
        Dim children = If(element.Name.LocalName = "dynamicMenu", DynamicItems(element), element.Elements())
        For Each child In children.ToList()
            PrintControl(child, depth + 1)
        Next
    End Sub

    ''' <summary>The control with the id, the dynamic menus' items asked for afresh first.</summary>
    Private Function FindControl(ByVal markup As XElement, ByVal controlId As String) As XElement
        For Each menu In markup.Descendants().Where(Function(e) e.Name.LocalName = "dynamicMenu").ToList()
            DynamicItems(menu)
        Next
        Return markup.Descendants().FirstOrDefault(Function(e) Id(e) = controlId)
    End Function

    ''' <summary>Clicks a control where it and the menus holding it are enabled.</summary>
    Private Sub Click(ByVal markup As XElement, ByVal controlId As String)
        Dim control = FindControl(markup, controlId)
        If control Is Nothing Then
            Console.WriteLine("There is no control {0} in the ribbon.", controlId)
        ElseIf control.AncestorsAndSelf().Any(Function(e) Not IsEnabled(e)) Then
            Console.WriteLine("{0} is disabled.", controlId)
        ElseIf control.Attribute("onAction") Is Nothing Then
            Console.WriteLine("{0} does nothing when clicked.", controlId)
        Else
            Console.WriteLine("Clicking {0}.", controlId)
            CallBack(control, "onAction", New RibbonControl(controlId))
        End If
    End Sub

End Module
