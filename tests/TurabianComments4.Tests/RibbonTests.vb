Imports Xunit

''' <summary>The ribbon markup that Word asks of the add-in, and the callbacks it names.</summary>
Public Class RibbonTests

    ''' <summary>
    ''' Ribbon attributes whose values are method names that the add-in must supply for Word to
    ''' call.
    ''' </summary>
    Private Shared ReadOnly CallbackAttributes As String() = {"onAction", "getEnabled", "getLabel", "getVisible", "getContent", "onLoad", "loadImage"}

    Private Shared Function Markup() As XElement
        ' Asks for the markup Word requests for a document's ribbon.
        Return XElement.Parse(New WordSession().AddIn.GetCustomUI("Microsoft.Word.Document"))
    End Function

    <Fact>
    Public Sub EveryCallbackTheMarkupNamesIsAPublicMember()
        Dim names = Markup().DescendantsAndSelf().SelectMany(Function(e) e.Attributes()).
            Where(Function(a) CallbackAttributes.Contains(a.Name.LocalName)).Select(Function(a) a.Value).Distinct()

        ' GetMethod finds only public members, so a callback that is private or misspelled shows
        ' up as missing.
        Dim missing = names.Where(Function(name) GetType(ConnectTur41).GetMethod(name) Is Nothing).ToList()
        Assert.Empty(missing)
    End Sub

    <Fact>
    Public Sub EveryButtonHandlerButInsertCustomCommentHasOneButton()
        ' Duplicates are kept, so a handler wired to two buttons, or to none, makes the sorted
        ' lists differ.
        Dim actions = Markup().Descendants().Select(Function(e) e.Attribute("onAction")).
            Where(Function(a) a IsNot Nothing).Select(Function(a) a.Value).ToList()
        ' InsertCustomComment is left out because its buttons come from the dynamic menu at run
        ' time, not from this static markup.
        Dim handlers = WordSession.ButtonHandlers().Select(Function(m) m.Name).Where(Function(name) name <> "InsertCustomComment").ToList()

        Assert.Equal(handlers.OrderBy(Function(n) n, StringComparer.Ordinal), actions.OrderBy(Function(n) n, StringComparer.Ordinal))
    End Sub

    <Fact>
    Public Sub LoadImageGivesABitmapForEveryImageTheMarkupNames()
        Dim session As New WordSession()
        ' The image attributes name pictures that the add-in supplies itself through LoadImage.
        Dim images = Markup().Descendants().Select(Function(e) e.Attribute("image")).Where(Function(a) a IsNot Nothing).ToList()

        Assert.NotEmpty(images)
        For Each image In images
            ' Each bitmap is disposed once its width has been checked.
            Using bitmap = session.AddIn.LoadImage(image.Value)
                Assert.True(bitmap.Width > 0, image.Value)
            End Using
        Next
    End Sub

End Class
