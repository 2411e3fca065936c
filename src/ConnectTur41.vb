' Inserts prepared review comments about a student paper into Word, anchored at the current
' selection. Office creates the class through its COM ProgId and calls OnConnection. OnConnection
' runs one of two expiry checks and stores the Word.Application that every insert method reads.
' The shared isEnabled flag, set by that check, is what EnableButton and NotEnableButton report.
' Menu label, content and text callbacks are forwarded to a CustomComments.Comments instance, and
' InsertCustomComment pairs that instance's text with a new Word comment.
Imports System.Runtime.InteropServices
Imports Microsoft.Office
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Core
Imports Office = Microsoft.Office.Core
Imports System.Drawing
Imports CustomComments
Imports Extensibility
<Guid("2DEB96B9-D425-4194-AABB-B37BDEC6BAD7"), _
 ProgIdAttribute("TurabianComments4.ConnectTur41")> _
Partial Public Class ConnectTur41
    Implements Extensibility.IDTExtensibility2
    Implements IRibbonExtensibility
    Implements CustomComments.IComments




    ''' <summary>
    ''' Assigned only in OnConnection. Every insert method dereferences it, so calling any of them
    ''' before connection throws NullReferenceException.
    ''' </summary>
    Private applicationObject As Word.Application
    Private addInInstance As Object
    ''' <summary>
    ''' Starts True, so the add-in counts as enabled until a validation routine runs. ValidatebyDate
    ''' or ValidatebyFile overwrites it during OnConnection, and EnableButton and NotEnableButton
    ''' read it.
    ''' </summary>
    Dim isEnabled As Boolean = True
    ''' <summary>
    ''' Names the tracking file that ValidatebyFile uses: the folder path plus this value plus
    ''' ".txt".
    ''' </summary>
    Dim ProductName As String = "GradeAssist41"
    ''' <summary>
    ''' Chooses the check OnConnection runs. False applies only the fixed cutoff date. True applies
    ''' the file-based trial window, which on its first run also applies the cutoff date.
    ''' </summary>
    Dim Trial As Boolean = False

    ''' <summary>
    ''' Together with expmonth and expday, this marks the last day ValidatebyDate leaves the add-in
    ''' enabled. The day itself still counts as valid.
    ''' </summary>
    Dim expyear As Integer = 2019
    Dim expmonth As Integer = 6
    Dim expday As Integer = 30
    Dim FILE_NAME As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Veldafen, Inc\Counts.txt"
    Dim CountsValid As Boolean = False
    ''' <summary>
    ''' Backs the ribbon menu callbacks and supplies custom comment text. It is separate from the
    ''' Word.Comments collections that the insert methods take from the selection.
    ''' </summary>
    Dim Comments As New CustomComments.Comments

#Region "Microsoft Add-In Methods"

    ''' <summary>
    ''' Nothing is done at shutdown, on add-in updates, at startup completion or on disconnection;
    ''' only OnConnection has a body.
    ''' </summary>
    Public Sub OnBeginShutdown(ByRef custom As System.Array) Implements Extensibility.IDTExtensibility2.OnBeginShutdown
    End Sub


    Public Sub OnAddInsUpdate(ByRef custom As System.Array) Implements Extensibility.IDTExtensibility2.OnAddInsUpdate
    End Sub

    Public Sub OnStartupComplete(ByRef custom As System.Array) Implements Extensibility.IDTExtensibility2.OnStartupComplete
    End Sub

    Public Sub OnDisconnection(ByVal RemoveMode As Extensibility.ext_DisconnectMode, ByRef custom As System.Array) Implements Extensibility.IDTExtensibility2.OnDisconnection
    End Sub

    ''' <summary>
    ''' Office calls this when it loads the add-in. Validation runs before applicationObject is
    ''' assigned. An exception thrown by ValidatebyFile therefore leaves applicationObject unset,
    ''' and the insert methods then fail.
    ''' </summary>
    Public Sub OnConnection(ByVal application As Object, ByVal connectMode As Extensibility.ext_ConnectMode, ByVal addInInst As Object, ByRef custom As System.Array) Implements Extensibility.IDTExtensibility2.OnConnection
        If Trial = False Then
            ValidatebyDate()
        Else
            ValidatebyFile()
        End If

        ' CType throws InvalidCastException if the host passes anything other than a Word
        ' Application, so the add-in only works under Word.
        applicationObject = CType(application, Microsoft.Office.Interop.Word.Application)

        addInInstance = addInInst
    End Sub

#End Region

    ''' <summary>
    ''' Gives the shared Comments instance the ribbon object Office supplies once the custom UI is
    ''' loaded.
    ''' </summary>
    Public Sub OnRibbonLoaded(ByVal ribbon As Office.IRibbonUI) Implements CustomComments.IComments.OnRibbonLoaded
        Comments.OnRibbonLoaded(ribbon)

    End Sub

    ''' <summary>
    ''' Adds an empty Word comment so the reviewer types the text. With nothing selected, the range
    ''' is the collapsed insertion point and the comment is anchored there.
    ''' </summary>
    Public Sub Comment(ByVal control As Core.IRibbonControl)

        ' The collection comes from the selection, but Add places the comment by its range
        ' argument.
        Dim wordComments As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        wordComments.Add(range, "")

    End Sub

    ''' <summary>
    ''' This callback and the three below forward unchanged to the Comments field. The control
    ''' argument is passed through so that instance can tell which menu or button is asking.
    ''' </summary>
    Public Function RootMenuGetVisible(ByVal control As Core.IRibbonControl) As Boolean Implements CustomComments.IComments.RootMenuGetVisible
        Return Comments.RootMenuGetVisible(control)
    End Function

    Public Function RootMenuGetContent(ByVal control As Core.IRibbonControl) As String Implements CustomComments.IComments.RootMenuGetContent
        Return Comments.RootMenuGetContent(control)
    End Function


    Public Function RootMenuGetLabel(ByVal control As Core.IRibbonControl) As String Implements CustomComments.IComments.RootMenuGetLabel
        Return Comments.RootMenuGetLabel(control)
    End Function

    Public Function RootMenuGetCommentText(ByVal control As Core.IRibbonControl) As String Implements CustomComments.IComments.RootMenuGetCommentText
        Return Comments.RootMenuGetCommentText(control)
    End Function

    ''' <summary>
    ''' Passes the clicked control to the shared instance, which handles editing of the custom
    ''' comment list.
    ''' </summary>
    Public Sub EditComments(ByVal control As Core.IRibbonControl) Implements CustomComments.IComments.EditComments
        Comments.EditComments(control)
    End Sub

    ''' <summary>
    ''' The text comes from RootMenuGetCommentText for the clicked control and the anchor from the
    ''' selection. One method therefore serves every custom-comment button.
    ''' </summary>
    Public Sub InsertCustomComment(ByVal control As Core.IRibbonControl) Implements CustomComments.IComments.InsertCustomComment

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, Comments.RootMenuGetCommentText(control))

    End Sub

    ''' <summary>
    ''' Compares today's date with the cutoff fields, most significant first. Example: same year and
    ''' month as the cutoff, day one past expday: the first two tests fail, the third sees myday
    ''' &gt; expday and disables. On the cutoff day itself all three tests fail and Else enables.
    ''' </summary>
    Public Sub ValidatebyDate()
        ' The New Date value is replaced at once. Only the year, month and day of Date.Now are
        ' used, so the time of day never changes the result.
        Dim today As New Date
        today = Date.Now

        Dim myday As Integer = today.Day
        Dim mymonth As Integer = today.Month
        Dim myyear As Integer = today.Year

        ' Any later year disables regardless of month and day. An earlier year always reaches
        ' Else, even with month 12 against a smaller expmonth.
        If myyear > expyear Then
            isEnabled = False
        ElseIf (myyear = expyear And mymonth > expmonth) Then
            isEnabled = False
        ElseIf (myyear = expyear And mymonth = expmonth And myday > expday) Then
            isEnabled = False
        Else
            isEnabled = True
        End If

    End Sub

    ''' <summary>
    ''' Runs a rolling trial window. On first run it writes a deadline fourteen days ahead into a
    ''' hidden file, and on later runs it compares the current time with that stored deadline.
    ''' </summary>
    Public Sub ValidatebyFile()
        Dim storagepath As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Veldafen, Inc\"
        ' Creates the folder on first use, so the StreamWriter below does not throw
        ' DirectoryNotFoundException.
        If (Not System.IO.Directory.Exists(storagepath)) Then System.IO.Directory.CreateDirectory(storagepath)

        storagepath = storagepath & ProductName & ".txt"

        ' An existing file means the trial has started. Only its first line is read.
        If System.IO.File.Exists(storagepath) Then
            ' The True argument lets the reader detect the encoding from a byte order mark.
            Dim testreader As New System.IO.StreamReader(storagepath, True)
            ' The first line must hold a whole number of ticks. Non-numeric text makes CLng throw
            ' InvalidCastException, which propagates out of OnConnection.
            Dim mydatestring As Long = CLng(testreader.ReadLine())
            testreader.Close()
            ' Ticks are 100-nanosecond units, so the difference stays positive while the deadline
            ' is ahead. Example: an hour past the deadline, mid is −36,000,000,000 and the add-in
            ' is disabled.
            Dim mid As Long = mydatestring - Now.Ticks

            ' A difference of exactly zero still counts as enabled.
            If mid < 0 Then
                isEnabled = False
            Else
                isEnabled = True

            End If
        Else
            ' Append mode creates the file, since this branch only runs when it does not exist.
            Dim testwriter As New System.IO.StreamWriter(storagepath, True)
            ' Fourteen days is 12,096,000,000,000 ticks (14 × 864,000,000,000). Both this value
            ' and the comparison above use local time, so they agree.
            Dim mydate As Date = DateTime.Now.AddDays(14)
            ' WriteLine(Long) writes plain decimal digits, the form CLng parses back on later
            ' runs.
            testwriter.WriteLine(mydate.Ticks)
            ' Closing first flushes the digits and releases the handle before the attributes are
            ' changed.
            testwriter.Close()
            ' SetAttributes replaces the whole attribute set, so the file ends up marked Hidden
            ' only.
            System.IO.File.SetAttributes(storagepath, IO.FileAttributes.Hidden)
            isEnabled = True
            ' Overwrites the True just assigned, so on first run the fixed cutoff decides. On
            ' later runs only the stored tick deadline applies.
            ValidatebyDate()
        End If
    End Sub
    ''' <summary>
    ''' Returns the flag from the last validation, so every control wired to this callback gets the
    ''' same state.
    ''' </summary>
    Public Function EnableButton(ByRef control As Core.IRibbonControl) As Boolean

        Return isEnabled

    End Function
    ''' <summary>
    ''' The exact inverse of EnableButton, for a control meant to be enabled only when the others
    ''' are not.
    ''' </summary>
    Public Function NotEnableButton(ByRef control As Core.IRibbonControl) As Boolean

        If isEnabled = True Then
            Return False
        Else
            Return True
        End If

    End Function


    ''' <summary>
    ''' Office asks for markup by ribbon ID; the same embedded XML resource is returned for every
    ''' ID.
    ''' </summary>
    Public Function GetCustomUI(ByVal RibbonID As String) As String Implements Core.IRibbonExtensibility.GetCustomUI
        Return My.Resources.Ribbon
    End Function


    ''' <summary>
    ''' The manifest name is "TurabianComments4." followed by imageName, so imageName must include
    ''' any folder prefix and the file extension. An unknown name makes GetManifestResourceStream
    ''' return Nothing, and the Bitmap constructor then throws.
    ''' </summary>
    Public Function LoadImage(ByVal imageName As String) As Bitmap

        Dim myAssembly = System.Reflection.Assembly.GetExecutingAssembly
        Dim stream = myAssembly.GetManifestResourceStream("TurabianComments4." & imageName)
        ' The stream is left open because a Bitmap created from a stream needs that stream for the
        ' image's lifetime.
        Return New Bitmap(stream)

    End Function

    '----------------------------------------------------------------------------
    '           Title Page Comments
    '----------------------------------------------------------------------------

    Public Sub TitlePageRequirements(ByVal control As Office.IRibbonControl)
        ' Every handler from here to the end repeats the three steps of Comment and differs only
        ' in the text literal. They use the IRibbonControl callback signature that Office resolves
        ' by name, so renaming one requires the same change wherever the ribbon markup refers to
        ' it.
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        ' The literal becomes the comment text verbatim; section and page references are plain
        ' text, not links.
        comment.Add(range, "Unless otherwise specified by the professor, the title page is typically the first page of the paper and includes the title and subtitle centered on the upper half of the page. The student's name, course title, and date should be centered on the bottom half of the page (Turabian A.2.1, p. 376-377; see figure A.1).")
    End Sub

    Public Sub PageNUmbersTitle(ByVal control As Office.IRibbonControl)
        ' Because VB names are case-insensitive, the local named comment hides the Comment method
        ' inside this Sub, which does not call it.
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "Don't number the first page unless there are several pages of front-matter before the main text. Number all of the body pages and end-matter pages (Turabian A.1.4, p. 373-374).")
    End Sub

    Public Sub TitleCentered(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "The title should be centered on the upper half of the page. For titles with main and subtitles, place the main title with colon on one line and the subtitle on a separate line, with a line space between them (Turabian Chapter 2, 2.1.2, p. 376; see figure A.1).")
    End Sub

    Public Sub NameTitlepage(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "The title page/section should include your full name.")
    End Sub

    Public Sub CourseTitle(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "The title page should include the course title (with department and course number) (Chapter 2, 2.1.2, p. 376).")
    End Sub

    Public Sub DatePaper(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "The title page should include the date (Chapter 2, 2.1.2, p. 376).")
    End Sub

    Public Sub NameCourseDateCentered(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "The student's name, course title, and date should be centered on the bottom half of the page (Turabian A.2.1, p. 376-377; see figure A.1).")
    End Sub

    Public Sub TitleContent(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "The title should be both accurate and specific to the content of the paper (Turabian Chapter 10, 10.3, p. 110).")
    End Sub

    Public Sub TitletooLong(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        ' The fifteen-word limit appears only in the message; nothing counts the words in the
        ' selection.
        comment.Add(range, "The title is too long. A good title is typically no longer than 15 words.")
    End Sub

    Public Sub TitleTooShort(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "The title is too short. The title is not sufficiently descriptive of the paper.")
    End Sub

    Public Sub KeyConcepts(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        ' The selected text is never inspected, so the reviewer chooses where each comment
        ' applies.
        comment.Add(range, "The key concepts from your paper should be included in the title of your paper.")
    End Sub

    Public Sub TitleAbbreviations(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "Titles with abbreviations and acronyms can reduce title clarity.")
    End Sub

    Public Sub Subtitle(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "Appropriate use of subtitles can prepare the reader for the paper content. A good subtitle would work well here.")
    End Sub

    Public Sub BoringTitle(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "The title needs to be more compelling to encourage potential readers to move beyond the first page.")
    End Sub

    Public Sub CatchyTitle(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        ' Praise comments use the same mechanism as criticism; all that changes is the text added
        ' to the range.
        comment.Add(range, "Really great title. It describes the content of your paper in a compelling way.")
    End Sub

    Public Sub NiceTitlepage(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "Nice work on the title page!")
    End Sub

    '----------------------------------------------------------------------------
    '           Introduction Comments
    '----------------------------------------------------------------------------

    Public Sub IntroductionPosition(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        ' The literal ends with a trailing space, which is carried into the comment as typed.
        comment.Add(range, "The introduction should position your paper relative to others' previous work (Chapter 10, 10.1, p. 105). ")
    End Sub

    Public Sub IntroductionImportance(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        ' This literal also ends with a space, like the one above.
        comment.Add(range, "The introduction needs to make a case for the importance of your paper (Chapter 10, 10.1.3, p. 107). ")
    End Sub

    Public Sub IntorductionCompelling(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "The introduction should help readers understand why they should read your paper.")
    End Sub

    Public Sub IntroductionAUdience(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "Assume an intelligent, but uninformed, audience in writing an introduction.")
    End Sub

    Public Sub IntroductionIContext2(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        ' The anchor is whatever the reviewer selected, usually a passage in the introduction this
        ' text refers to.
        comment.Add(range, "Establish a context here in your introduction, so that your reader may better understand your paper's body and conclusion.")
    End Sub

    Public Sub IntorductionSTructure(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "The structure and content of your paper must be indicated in your introduction.")
    End Sub

    Public Sub IntroductionFramework(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "The introduction should provide readers a framework for understanding the rest of the paper.")
    End Sub

    Public Sub IntrroductionTooLong(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "The introduction is too long. Focus on the main points of the paper. This will help guide readers through your paper.")
    End Sub

    Public Sub IntrroductionTooShort(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "The introduction is too short. Be sure to include the main points of your paper in the introduction. This will help guide readers through your paper.")
    End Sub

    Public Sub Opening(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "Really nice opening to your introduction!")
    End Sub

    Public Sub GoodOrganization(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "Good organization.")
    End Sub

    Public Sub GreatIntroduction(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "Great introduction!")
    End Sub

    '----------------------------------------------------------------------------
    '           Thesis Comments
    '----------------------------------------------------------------------------

    Public Sub ThesisPurpose(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        ' Some literals cite the style manual and others do not; the text is shown exactly as
        ' written either way.
        comment.Add(range, "Your claim should clearly articulate the purpose of your paper (e.g., persuade, assess, describe, explain, etc.) (Turabian Chapter 5, 5.3 and 5.4, p. 51-52).")
    End Sub

    Public Sub Rationale(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "Each thesis should have clearly developed rationale in the literature (Chapter 5, 5.4.2, p. 53).")
    End Sub

    Public Sub Location(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "The thesis statement should be located very early in your paper (Chapter 10, 10.1.4, p. 107-108).")
    End Sub

    Public Sub ThesisMissing(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        ' A missing-thesis comment still needs an anchor; a collapsed insertion point is enough
        ' for Word.Comments.Add.
        comment.Add(range, "The thesis or thesis statement is missing.")
    End Sub

    Public Sub Unclear(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "The thesis needs to be clearer and more concise.")
    End Sub

    Public Sub ThesisSingleSentence(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "The thesis should be clearly stated in a single sentence.")
    End Sub

    Public Sub OperationallyDefineTerms(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        ' Each Sub reads Selection afresh, so the comment follows the reviewer's current selection
        ' even after switching documents.
        comment.Add(range, "If a thesis statement contains words or concepts that would be considered operational definitions, these definitions need to be explained as well.")
    End Sub

    '----------------------------------------------------------------------------
    '           Organization Comments
    '----------------------------------------------------------------------------

    Public Sub OrganizationLogically(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        ' Organization comments begin here and follow the same pattern.
        comment.Add(range, "Order the sections of your paper logically to help a reader understand the flow of your text.")
    End Sub

    Public Sub IntroductoryParagraph(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "This section needs an introductory paragraph to help guide the reader. Introduce the key terms of this section to the reader.")
    End Sub

    Public Sub ClearHeadings(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "Use clear, concise, and compelling language for names of section headings.")
    End Sub

    Public Sub VisualConsistency(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "Order the sections of your paper visually by using consistent font faces, font sizes, and font formatting (e.g., bold) to help readers easily notice the differences between section headings, subsection headings, etc.")
    End Sub

    Public Sub LessisMore(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        ' The literal contains a typographic apostrophe, while other literals use straight ones;
        ' either character reaches Word unchanged.
        comment.Add(range, "Less is more. Excessive or flowery language can obscure an author’s arguments or help a reader lose interest.")
    End Sub

    Public Sub TwoSubjects(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "You are dealing with two different subjects/claims. Separate these into distinct sections or papers, each with a clearer focus.")
    End Sub

    '----------------------------------------------------------------------------
    '           Conclusion Comments
    '----------------------------------------------------------------------------

    Public Sub RestateThesis(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        ' Conclusion comments start here; each has its own Sub rather than a shared table lookup.
        comment.Add(range, "Begin your conclusion by restating in more detail the central claim or thesis of your paper (Turabian Chapter 10, 10.2.1, p. 109).")
    End Sub

    Public Sub PointOutSignificance(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "After restating your paper's central claim or thesis, frame the importance of your paper for your readers; highlight why the topic is traditionally significant, new contexts in which the topic is or may be important, or new applications for the ideas, approaches, or findings in your paper (Chapter 10, 10.2.2, p. 109).")
    End Sub

    Public Sub FurtherResearch(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "A single paper is rarely the definitive word on any particular topic. Identify and suggest to readers future avenues of exploration or research that would complement or extend the ideas or research in your paper (Chapter 10, 10.2.2, p. 109).")
    End Sub

    Public Sub UnsupportedConclusion(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "The conclusion is not sufficiently supported by what is written in the paper.")
    End Sub

    Public Sub WeakConclusion(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        comment.Add(range, "The conclusion is too weak. Revisit the main points of the paper and revise the conclusions to be relevant, focused, and supported by the rest of the paper.")
    End Sub

    '----------------------------------------------------------------------------
    '           End Matter Comments
    '----------------------------------------------------------------------------

    Public Sub Appendix(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        ' Long literals are passed whole; no splitting or trimming happens before Add.
        comment.Add(range, "Include supplemental materials in appendices. Appendices might include brief information that is easily printed, a discussion of any complicated tools used, and any article lists that were not previously mentioned but bear source data for the paper (Turabian A.2.3.2, p. 398-399).")
    End Sub

    '----------------------------------------------------------------------------
    '           Punctuation Comments
    '----------------------------------------------------------------------------

    Public Sub PunctPeriods(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        ' The parenthesised period inside the literal is part of the message text.
        comment.Add(range, "Periods ( . ) are most frequently used to end declarative sentences. They are also used in many abbreviations (e.g., Ph.D., Dr., Mrs.) and when noting initials in a name, such as D. B. Cooper.")
    End Sub

    Public Sub PunctCommas(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        ' Commas inside the literal are ordinary text.
        comment.Add(range, "When presenting lists of three or more items, be sure to separate each item with a comma (e.g., milk, bread, and butter). Commas may also be used to assist the reader in making sense of long passages or compound sentences by indicating opportunities for brief pauses.")
    End Sub

    Public Sub PunctExclmationMark(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        ' Punctuation comments keep the same three steps as every handler above.
        comment.Add(range, "Use an exclamation point ( ! ) to convey emphasis of a particular point or an outburst/outcry in dialogue, but use it sparingly to avoid undermining the strength of your text. This mark should appear within quotes, brackets, and parentheses only when it is part of the original text.")
    End Sub

    Public Sub PunctColons(ByVal control As Office.IRibbonControl)
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim range As Word.Range = applicationObject.Selection.Range
        ' Adding another comment type means another Sub of this shape plus a matching ribbon entry
        ' that names it.
        comment.Add(range, "Add a colon ( : ) after a key phrase/clause in order to add subsequent text that emphasizes or elaborates upon the meaning of the key phrase/clause.")
    End Sub

End Class
