Imports Xunit

Public Class CommentButtonsTests

    ''' <summary>
    ''' These handlers are left out of the bulk check: Comment adds an empty comment, EditComments
    ''' opens a dialog, and InsertCustomComment needs the id of a saved-comment menu button.
    ''' </summary>
    Private Shared ReadOnly NotReadyMade As String() = {"Comment", "EditComments", "InsertCustomComment"}

    <Fact>
    Public Sub BlankCommentButtonAddsOneEmptyCommentOnTheSelection()
        ' A fresh session starts with a document that has no comments, so Assert.Single counts
        ' exactly what one button added.
        Dim session As New WordSession()
        session.CallBack("Comment")

        Dim comment = Assert.Single(session.Document.Comments)
        Assert.Equal("", comment.Text)
        ' The comment must be anchored to the selected phrase, not to the whole document or to an
        ' empty insertion point.
        Assert.Equal(WordSession.Phrase, comment.Scope.Text)
    End Sub

    <Fact>
    Public Sub TitlePageRequirementsAddsItsTextOnTheSelection()
        Dim session As New WordSession()
        session.CallBack("TitlePageRequirements")

        Dim comment = Assert.Single(session.Document.Comments)
        ' Checking only the start and end pins neither the whole wording nor its length, yet still
        ' catches swapped or cut-off advice.
        Assert.StartsWith("Unless otherwise specified by the professor, the title page", comment.Text)
        Assert.EndsWith("(Turabian A.2.1, p. 376-377; see figure A.1).", comment.Text)
        Assert.Equal(WordSession.Phrase, comment.Scope.Text)
    End Sub

    ''' <summary>
    ''' Each row pairs a handler name with a fragment of its advice; Contains is used because the
    ''' fragment sits inside a longer comment.
    ''' </summary>
    <Theory>
    <InlineData("RefPunctuation", "the notes-bibliography style, different parts of the citation are separated mainly by commas. When writing in reference list style, the elements of the reference entry are mainly separated by periods")>
    <InlineData("vowelconsvowelunstressed", "unstressed consonant-vowel-consonant combination add -ing to form the present participle (e.g., visit-visiting)")>
    <InlineData("endine", "ends in -e remove the -e and add -ing to from the present participle (e.g., make-making)")>
    <InlineData("ParagraphTypeCompareContrastTransitionSimilarities", "are effective in compare-contrast paragraphs.")>
    <InlineData("CourseTitle", "The title page should include the course title (with department and course number)")>
    Public Sub ButtonsGiveTheAdviceTheirRuleStates(ByVal handler As String, ByVal advice As String)
        Dim session As New WordSession()
        session.CallBack(handler)

        Assert.Contains(advice, Assert.Single(session.Document.Comments).Text)
    End Sub

    <Fact>
    Public Sub EveryReadyMadeButtonAddsOneCommentWithTextOnTheSelection()
        ' Reflection finds every public Sub that takes one IRibbonControl, less the three in
        ' NotReadyMade.
        Dim handlers = WordSession.ButtonHandlers().Where(Function(m) Not NotReadyMade.Contains(m.Name)).ToList()
        ' The fixed count fails when a handler is added, removed or changes signature, because
        ' otherwise the loop would quietly test fewer buttons.
        Assert.Equal(629, handlers.Count)

        For Each handler In handlers
            ' A new session per handler lets each handler's comment be counted on its own.
            Dim session As New WordSession()
            session.CallBack(handler.Name)

            Dim comment = Assert.Single(session.Document.Comments)
            ' The handler's name in the message shows which of the many buttons failed.
            Assert.False(String.IsNullOrWhiteSpace(comment.Text), handler.Name & " adds no text")
            Assert.Equal(WordSession.Phrase, comment.Scope.Text)
        Next
    End Sub

End Class
