Namespace Global.CustomComments

    ''' <summary>
    ''' The ribbon callbacks for the grader's own comments, and the reference comments that sit
    ''' beside them. ConnectTur41 implements it and passes the grader's own comments on to Comments.
    ''' </summary>
    Public Interface IComments
        ''' <summary>
        ''' The host finds each callback by name on the add-in's class through reflection, so names
        ''' here must match the ribbon markup and must not be overloaded, or Type.GetMethod reports
        ''' an ambiguous match. An onLoad callback like this one gets the IRibbonUI before any image
        ''' or label is asked for.
        ''' </summary>
        Sub OnRibbonLoaded(ByVal ribbon As Microsoft.Office.Core.IRibbonUI)
        ''' <summary>
        ''' The host reads this with CBool and shows False as hidden; whether a click runs depends
        ''' only on getEnabled, not on visibility.
        ''' </summary>
        Function RootMenuGetVisible(ByVal control As Microsoft.Office.Core.IRibbonControl) As Boolean
        ''' <summary>
        ''' The host parses the string as one XML element and takes its children as the menu's
        ''' items, so the items need a single wrapping root. It asks afresh whenever the ribbon is
        ''' printed or a control is looked up.
        ''' </summary>
        Function RootMenuGetContent(ByVal control As Microsoft.Office.Core.IRibbonControl) As String
        ''' <summary>
        ''' Used only where the element has no fixed label attribute.
        ''' </summary>
        Function RootMenuGetLabel(ByVal control As Microsoft.Office.Core.IRibbonControl) As String
        Function RootMenuGetCommentText(ByVal control As Microsoft.Office.Core.IRibbonControl) As String
        ''' <summary>
        ''' An action runs only when the control and every element holding it are enabled; the host
        ''' ignores any result.
        ''' </summary>
        Sub EditComments(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Sub InsertCustomComment(ByVal control As Microsoft.Office.Core.IRibbonControl)

        ''' <summary>
        ''' Each reference action gets just the clicked control, whose Id is the id the host was
        ''' given; Comments.Add files a comment on its range's document.
        ''' </summary>
        Sub RefDateLocation(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Sub RefDateMagazinesNewspapers(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Sub RefMeetingsandSymposia(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Sub RefDateInpress(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Sub RefNoDate(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Sub RefDatePeriod(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Sub OnlineSources(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Sub DOI(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Sub DOIFormat(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Sub PrintBooks(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Sub URL(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Sub NoDOIforArticle(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Sub ItalicsJournalTitle(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Sub SymposiumTitles(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Sub ItalicsBookTitle(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Sub ItalicsVolumeNumber(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Sub NoItalicsSymposiumContributions(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Sub NoItalics(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Sub NoItalicsIssueNumber(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Sub NoItalicsPageNumbers(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Sub RefArticleTitle(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Sub RefChapterTitle(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Sub RefArticleTitleNotes(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Sub RefChapterTitleNotes(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Sub RefBooksandReportsNotes(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Sub RefPeriodicalTitle(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Sub RefProperNames(ByVal control As Microsoft.Office.Core.IRibbonControl)
    End Interface

End Namespace
