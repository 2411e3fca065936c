' Inserts fixed style-guide review notes into the open document. Each public handler receives a
' ribbon control and adds one comment, anchored to the current selection's range. The comment text
' states a citation rule along with its chapter, section and page reference. The handlers share
' only the class's applicationObject field, which is read at the moment of the click, so whatever
' is selected then receives the note. No handler keeps state or depends on another, so they can
' run in any order, and repeated clicks add duplicate comments.
Imports Microsoft.Office.Core
Imports Extensibility
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop
Imports CustomComments

Partial Public Class ConnectTur41

#Region "Comments"

    ''' <summary>
    ''' The Implements clause, not the method name, binds each handler to its IComments member. A
    ''' handler can be renamed here, but its clause must keep matching the interface.
    ''' applicationObject must be set before any handler runs, or the Selection access throws.
    ''' </summary>
    Public Sub RefDateLocation(ByVal control As IRibbonControl) Implements IComments.RefDateLocation
        ' Selection is read twice, once for its Comments collection and once for the Range
        ' argument. Both reads happen in the same statement, so the note is attached to exactly
        ' the text the user had highlighted.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For author-date style, the year immediately follows the author(s) name(s). For notes-bibliography style, the date immediately follows the publisher and precedes the page numbers (Chapter 17, 17.1.6.3, p. 176) and (Chapter 19, 19.1.2, p. 233-234).")
    End Sub
    ''' <summary>
    ''' Like RefDateLocation, this note pairs the notes-bibliography chapter with the author-date
    ''' chapter, so the reviewer sees the rule for both styles in one comment.
    ''' </summary>
    Public Sub RefDateMagazinesNewspapers(ByVal control As IRibbonControl) Implements IComments.RefDateMagazinesNewspapers
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For magazines and newspapers, cite the exact date (month and day) (if available) (Chapter 19, 19.3-19.4, p. 249-250) and (Chapter 17, 17.4, p. 186).")
    End Sub
    Public Sub RefMeetingsandSymposia(ByVal control As IRibbonControl) Implements IComments.RefMeetingsandSymposia
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The date for meetings and symposia the exact date of the meeting (if available) should be included (Chapter 19, 19.6.2, p. 257) and (Chapter 17, 17.6.2, p. 194).")
    End Sub
    ''' <summary>
    ''' This handler and RefNoDate replace the date element rather than format it. Pick this one for
    ''' accepted but unpublished works, and RefNoDate when no date exists at all.
    ''' </summary>
    Public Sub RefDateInpress(ByVal control As IRibbonControl) Implements IComments.RefDateInpress
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For a work that has been accepted for publication but has yet to be published use the word 'Forthcoming' in place of the date (Chapter 19, 19.2.2, p. 246-247).")
    End Sub
    Public Sub RefNoDate(ByVal control As IRibbonControl) Implements IComments.RefNoDate
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Place n. d. in the date parentheses when no date is available (Chapter 19, 19.1.2, p. 234).")
    End Sub
    ''' <summary>
    ''' This handler is the only one in the date group about punctuation; it concerns what follows
    ''' the date, not its position or content.
    ''' </summary>
    Public Sub RefDatePeriod(ByVal control As IRibbonControl) Implements IComments.RefDatePeriod
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "There should be a period after the date element (Chapter 19, 19.2.2, p. 246).")
    End Sub
    ''' <summary>
    ''' OnlineSources, DOI and NoDOIforArticle together express one rule: a DOI comes first and a
    ''' URL is the fallback. This handler states the general fallback for any online source, while
    ''' NoDOIforArticle narrows it to periodical articles and adds the access-date wording.
    ''' </summary>
    Public Sub OnlineSources(ByVal control As IRibbonControl) Implements IComments.OnlineSources
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Online sources should always contain a URL at the end of the reference if no doi is available (Chapter 15, 15.4-6, p. 139-143; Chapter 17, 17.7, p. 197) and (Chapter 19, 19.2, p. 246; Chapter 19, 19.1.10, p. 245).")
    End Sub
    Public Sub DOI(ByVal control As IRibbonControl) Implements IComments.DOI
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "All sources should include the doi if available (Chapter 15, 15.4-6, p. 139-143) and (Chapter 19, 19.1.10, p. 245).")
    End Sub
    ''' <summary>
    ''' This note covers only the lowercase form of the DOI label, not whether a DOI is present, so
    ''' it can be combined with the DOI note on the same reference.
    ''' </summary>
    Public Sub DOIFormat(ByVal control As IRibbonControl) Implements IComments.DOIFormat
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The DOI label should be in all lower case (e.g., doi) (Figure 16.1, p. 148) (Chapter 17, 17.1.10, p. 181) and (Chapter 19, 19.1.10, p. 245). ")
    End Sub
    Public Sub PrintBooks(ByVal control As IRibbonControl) Implements IComments.PrintBooks
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For electronic versions of print books the version should be indicated immediately after the page numbers (Chapter 17, 17.1.10, p. 181).")
    End Sub
    ''' <summary>
    ''' The guidance here is limited to electronic books; periodical URLs are handled by
    ''' NoDOIforArticle.
    ''' </summary>
    Public Sub URL(ByVal control As IRibbonControl) Implements IComments.URL
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The URL for electronic books should link directly to the book (Chapter 17, 17.1.10, p. 181).")

    End Sub
    Public Sub NoDOIforArticle(ByVal control As IRibbonControl) Implements IComments.NoDOIforArticle
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When no DOI is available for electronically obtained journals, magazines, or newspaper articles the URL for the journal, magazine, or newspaper should be used in lieu of the doi preceded by the words 'Accessed' and date  (Chapter 15, 15.4.1.2, p. 140). ")
    End Sub
    ''' <summary>
    ''' The italics handlers split by element: periodical and book titles are italic, while volume,
    ''' issue and page numbers are not. Choose the handler that matches the element highlighted,
    ''' since each names a single element.
    ''' </summary>
    Public Sub ItalicsJournalTitle(ByVal control As IRibbonControl) Implements IComments.ItalicsJournalTitle
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The periodical title should be in italics (Chapter 22, 22.3.2.1, p. 315).")
    End Sub
    Public Sub SymposiumTitles(ByVal control As IRibbonControl) Implements IComments.SymposiumTitles
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Meetings and presentation titles should be in quotation marks (Chapter 22, 22.3.2, p. 315).")
    End Sub
    Public Sub ItalicsBookTitle(ByVal control As IRibbonControl) Implements IComments.ItalicsBookTitle
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Book and report titles should be in italics (Chapter 22, 22.3.2.1, p. 315).")
    End Sub
    Public Sub ItalicsVolumeNumber(ByVal control As IRibbonControl) Implements IComments.ItalicsVolumeNumber
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The volume number should not be in italics (Chapter 17, 17.2.4.1, p. 183) and (Chapter 19, 19.2.5, p. 248).")
    End Sub
    ''' <summary>
    ''' The inserted text concerns sentence-style capitalization of meeting contribution titles,
    ''' where a colon marks the subtitle, rather than italics.
    ''' </summary>
    Public Sub NoItalicsSymposiumContributions(ByVal control As IRibbonControl) Implements IComments.NoItalicsSymposiumContributions
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Only the first word of the meeting contribution title and subtitle is capitalized. Subtitles are indicated by the presence of a colon (Chapter 22, 22.3.2.2, p. 315).")
    End Sub
    ''' <summary>
    ''' Article and chapter titles are covered together. The note also carries the quotation-mark
    ''' rule for notes-bibliography style, so no separate quotation handler is needed for those
    ''' titles.
    ''' </summary>
    Public Sub NoItalics(ByVal control As IRibbonControl) Implements IComments.NoItalics
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Article titles and chapter titles should not be in italics. They are enclosed in quotes in notes-bibliography style (Chapter 17, 17.2.2, p. 182).")
    End Sub
    Public Sub NoItalicsIssueNumber(ByVal control As IRibbonControl) Implements IComments.NoItalicsIssueNumber
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The issue number should not be in italics (Chapter 17, 17.2.4.1, p. 183) and (Chapter 19, 19.2.5, p. 248).")
    End Sub
    Public Sub NoItalicsPageNumbers(ByVal control As IRibbonControl) Implements IComments.NoItalicsPageNumbers
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The page number(s) should not be in italics (Chapter 17, 17.2.5, p. 184) and (Chapter 19, 19.2.6, p. 248). ")
    End Sub
    ''' <summary>
    ''' The capitalization handlers without the Notes suffix cite Chapter 19 sections. Their Notes
    ''' counterparts cite Chapter 16, section 16.1.3. Use the pair member that matches the citation
    ''' style being checked.
    ''' </summary>
    Public Sub RefArticleTitle(ByVal control As IRibbonControl) Implements IComments.RefArticleTitle
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use headline style capitalization for article titles and subtitles. Subtitles are indicated by the presence of a colon (Chapter 19, 19.2.3, p. 247).")
    End Sub
    Public Sub RefChapterTitle(ByVal control As IRibbonControl) Implements IComments.RefChapterTitle
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use headline style capitalization for chapter titles and subtitles. Subtitles are indicated by the presence of a colon (Chapter 19, 19.1.3, p. 234). ")
    End Sub
    Public Sub RefArticleTitleNotes(ByVal control As IRibbonControl) Implements IComments.RefArticleTitleNotes
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use headline capitalization for article titles (Chapter 16, 16.1.3, p. 149).")
    End Sub
    Public Sub RefChapterTitleNotes(ByVal control As IRibbonControl) Implements IComments.RefChapterTitleNotes
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use headline capitalization for chapter titles (Chapter 16, 16.1.3, p. 149).")
    End Sub
    ''' <summary>
    ''' Books and reports share one notes-style capitalization note; there is no separate
    ''' author-date counterpart in this file.
    ''' </summary>
    Public Sub RefBooksandReportsNotes(ByVal control As IRibbonControl) Implements IComments.RefBooksandReportsNotes
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use headline capitalization for book and report titles (Chapter 16, 16.1.3, p. 149).")
    End Sub
    ''' <summary>
    ''' This note and RefProperNames carry no chapter or page reference, unlike every other handler
    ''' here. They give a general rule with an example rather than a cited section.
    ''' </summary>
    Public Sub RefPeriodicalTitle(ByVal control As IRibbonControl) Implements IComments.RefPeriodicalTitle
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The first letter of each significant word in journals, magazines, and newspapers should be capitalized (e.g., The Journal of James River Fauna).")
    End Sub
    ''' <summary>
    ''' Because the rule holds regardless of position, this note can accompany any of the title or
    ''' capitalization notes above without conflicting with them.
    ''' </summary>
    Public Sub RefProperNames(ByVal control As IRibbonControl) Implements IComments.RefProperNames
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Proper names are always capitalized irrespective of their placement.")
    End Sub


#End Region

End Class
