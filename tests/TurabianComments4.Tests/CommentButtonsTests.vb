Imports Xunit

Public Class CommentButtonsTests

    Private Shared ReadOnly NotReadyMade As String() = {"Comment", "EditComments", "InsertCustomComment"}

    <Fact>
    Public Sub BlankCommentButtonAddsOneEmptyCommentOnTheSelection()
        Dim session As New WordSession()
        session.CallBack("Comment")

        Dim comment = Assert.Single(session.Document.Comments)
        Assert.Equal("", comment.Text)
        Assert.Equal(WordSession.Phrase, comment.Scope.Text)
    End Sub

    <Fact>
    Public Sub TitlePageRequirementsAddsItsTextOnTheSelection()
        Dim session As New WordSession()
        session.CallBack("TitlePageRequirements")

        Dim comment = Assert.Single(session.Document.Comments)
        Assert.StartsWith("Unless otherwise specified by the professor, the title page", comment.Text)
        Assert.EndsWith("(Turabian A.2.1, p. 376-377; see figure A.1).", comment.Text)
        Assert.Equal(WordSession.Phrase, comment.Scope.Text)
    End Sub

    <Fact>
    Public Sub EveryReadyMadeButtonAddsOneCommentWithTextOnTheSelection()
        Dim handlers = WordSession.ButtonHandlers().Where(Function(m) Not NotReadyMade.Contains(m.Name)).ToList()
        Assert.Equal(629, handlers.Count)

        For Each handler In handlers
            Dim session As New WordSession()
            session.CallBack(handler.Name)

            Dim comment = Assert.Single(session.Document.Comments)
            Assert.False(String.IsNullOrWhiteSpace(comment.Text), handler.Name & " adds no text")
            Assert.Equal(WordSession.Phrase, comment.Scope.Text)
        Next
    End Sub

End Class
