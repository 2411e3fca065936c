' Stand-in for Word's object model (Microsoft.Office.Interop.Word): Word does not run here. A
' document is plain text; a range is a span of it; a comment added to a range is recorded on the
' range's document, so the comment's text and the text it is anchored to can be read back.
Namespace Microsoft.Office.Interop.Word

    ''' <summary>Word as the add-in sees it: the current selection.</summary>
    Public Class Application
        Public Property Selection As Selection
    End Class

    ''' <summary>A document's text and the comments on it.</summary>
    Public Class Document
        Public Sub New(ByVal text As String)
            Me.Text = text
            Comments = New Comments()
        End Sub

        Public ReadOnly Property Text As String
        Public ReadOnly Property Comments As Comments

        ''' <summary>The span of the text from Start up to, not including, End.</summary>
        Public Function Range(ByVal Start As Integer, ByVal [End] As Integer) As Range
            Return New Range(Me, Start, [End])
        End Function
    End Class

    Public Class Range
        Friend Sub New(ByVal document As Document, ByVal start As Integer, ByVal [end] As Integer)
            Me.Document = document
            Me.Start = start
            Me.End = [end]
        End Sub

        Public ReadOnly Property Document As Document
        Private ReadOnly Property Start As Integer
        Private ReadOnly Property [End] As Integer

        Public ReadOnly Property Text As String
            Get
                Return Document.Text.Substring(Start, [End] - Start)
            End Get
        End Property
    End Class

    ''' <summary>What the user has selected in a document.</summary>
    Public Class Selection
        Public Sub New(ByVal range As Range)
            Me.Range = range
        End Sub

        Public ReadOnly Property Range As Range

        ''' <summary>The comments of the selection's document.</summary>
        Public ReadOnly Property Comments As Comments
            Get
                Return Range.Document.Comments
            End Get
        End Property
    End Class

    Public Class Comments
        Implements IEnumerable(Of Comment)

        Private ReadOnly items As New List(Of Comment)

        ''' <summary>Records a comment on the range's document, anchored to that range.</summary>
        Public Function Add(ByVal Range As Range, ByVal Text As Object) As Comment
            Dim comment As New Comment(Range, CStr(Text))
            Range.Document.Comments.items.Add(comment)
            Return comment
        End Function

        Public Function GetEnumerator() As IEnumerator(Of Comment) Implements IEnumerable(Of Comment).GetEnumerator
            Return items.GetEnumerator()
        End Function

        Private Function GetEnumeratorUntyped() As Collections.IEnumerator Implements Collections.IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class Comment
        Friend Sub New(ByVal scope As Range, ByVal text As String)
            Me.Scope = scope
            Me.Text = text
        End Sub

        ''' <summary>The text the comment is anchored to.</summary>
        Public ReadOnly Property Scope As Range
        Public ReadOnly Property Text As String
    End Class

End Namespace
