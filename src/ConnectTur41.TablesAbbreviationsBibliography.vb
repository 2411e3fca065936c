' Ribbon button handlers that each add one fixed feedback remark to the active Word document as a
' review comment. The remarks cover numbers, page numbering, tables and figures, abbreviations and
' bibliography style. Every handler follows the same path: it reads the Comments collection and
' the Range of applicationObject.Selection, then calls Comments.Add with that range as the anchor
' and a hard-coded string as the comment body. The handlers share no state besides
' applicationObject and keep no record of earlier clicks, so they can run in any order. Pressing
' the same button twice adds two identical comments.
Imports System.Runtime.InteropServices
Imports Extensibility
Imports CustomComments
Imports Office = Microsoft.Office.Core
Imports Word = Microsoft.Office.Interop.Word

Partial Public Class ConnectTur41

#Region "Numbers"

#Region "Ordinal and Cardinal"

    'Ordinal and Cardinal Numbers Comment
    Public Sub OrdinalandCardinal(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        ' Both objects come from the same live Selection, so the comment lands on whatever the
        ' user has highlighted when the button fires. The control argument identifies the ribbon
        ' button, and nothing below reads it.
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        ' Comments.Add(Range, Text) creates a new comment spanning the range. For example, with
        ' characters 40 to 52 selected, the comment is tied to those 12 characters and its body is
        ' exactly this literal, chapter and page reference included.
        mycomments.Add(selectionrange, "Ordinal numbers should be treated the same as cardinal (or standard) numbers (e.g., ordinal - sixth grade, cardinal- six grades) (Chapter 23, 23.1.1, p. 319).")
    End Sub

#End Region

#End Region 'Numbers

#Region "Page Numbering"

    ''' <summary>
    ''' This uses the same anchor-then-add pattern as the numbers handler. The string goes in
    ''' unchanged, so the section and page citation inside it are what the reader sees in the
    ''' comment pane.
    ''' </summary>
    Public Sub PageNumbersInclude(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        ' The comment only annotates the document. This call inserts no page number field, header
        ' or footer.
        mycomments.Add(selectionrange, "Include page numbers in your paper (Turabian A.1.4, p. 373-374).")
    End Sub

    ''' <summary>
    ''' This gives the placement rule for page numbers without inspecting where numbers currently
    ''' sit, so it behaves the same wherever the selection is.
    ''' </summary>
    Public Sub PageNumbersLocation(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        ' The four positions named in the text are advice only. The handler does not check which
        ' one the document uses.
        mycomments.Add(selectionrange, "The page number should appear centered or flush right in the footer, or centered or flush right in the header (Turabian A.1.4.2, p. 374).")
    End Sub

    ''' <summary>
    ''' The literal below ends with a space after the closing period, and Comments.Add keeps that
    ''' space as part of the comment body.
    ''' </summary>
    Public Sub PageNumbersStart(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        ' Apart from that trailing space, the body is stored exactly as written, including the
        ' page range citation.
        mycomments.Add(selectionrange, "Page numbers should begin on the first page of your paper, not counting the title page (Turabian A.1.4, p. 373-374). ")
    End Sub

    ''' <summary>
    ''' This adds the numeral-style remark. Like the other page numbering handlers, it relies only
    ''' on the selection and ignores document content.
    ''' </summary>
    Public Sub PageNumbersArabic(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "Page numbers should appear as Arabic numerals (e.g., 1, 2, 3) (Turabian A.1.4.1, p. 373-374).")
    End Sub

#End Region 'PageNumbers

#Region "Tables and Figures"

#Region "Data Displays"

    ''' <summary>
    ''' This opens the data display group. The text carries no chapter reference, so its comment
    ''' shows only the advice.
    ''' </summary>
    Public Sub DataDisplaysPurpose(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "Data displays are important to organize the material and relay the information to the reader, are mathematically efficient, and can lighten up an overwhelming amount of text heavy information in a manuscript by providing visual stimulation.")
    End Sub

    ''' <summary>
    ''' The Comments collection is read before the Range, but both come from one Selection with no
    ''' user action in between, so swapping these two reads would not change the anchor.
    ''' </summary>
    Public Sub TablesEfficiency(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        ' The citation spans pages 85 to 87 and is part of the literal, so changing the reference
        ' means editing this string.
        mycomments.Add(selectionrange, "To efficiently prepare a data display, make sure the design is organized, fulfills a primary purpose, and is flexible for use with different kinds of data (Chapter 8, 8.2, p. 85-87).")
    End Sub

    ''' <summary>
    ''' The apostrophe in the text is a typographic character stored as-is in the string, so Word
    ''' shows it exactly as written.
    ''' </summary>
    Public Sub TablesOverUse(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        ' There is no source reference here, unlike the design and numbering remarks around it.
        mycomments.Add(selectionrange, "Don’t overuse graphs and tables within your paper because it will disrupt the flow and layout of the paper.")
    End Sub

    ''' <summary>
    ''' This body holds two remarks: numbering with Arabic numerals, and the permission sentence
    ''' that TablesFiguresPermission adds on its own. Using both buttons on one spot therefore puts
    ''' that sentence in the document twice.
    ''' </summary>
    Public Sub TablesFiguresNumbering(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        ' The two parenthesised references at the end are joined with "and" inside the one string,
        ' so the comment contains one body, not two.
        mycomments.Add(selectionrange, "Arabic numerals should be used to number tables and figures in the order that they appear. Any reproduced data tables, figures, or displays must first have written permission from the copyright holder and then must cite proper credit within the table caption (Chapter 26, 26.2.2, p. 363) and (Chapter 26, 26.3.2, p. 369).")
    End Sub

    ''' <summary>
    ''' This is the standalone permission remark. Its citation differs from the one that follows the
    ''' same sentence in TablesFiguresNumbering, so the two comments point to different sections.
    ''' </summary>
    Public Sub TablesFiguresPermission(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "Any reproduced data tables, figures, or displays must first have written permission from the copyright holder and then must cite proper credit within the table caption (Chapter 26, 26.1.3, p. 360-361).")
    End Sub

#End Region 'Data Displays

#Region "Figures"

    ''' <summary>
    ''' This opens the figure remarks. Each figure handler adds exactly one comment per click and
    ''' returns nothing to the ribbon.
    ''' </summary>
    Public Sub FigureUse(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "A figure within the text of a paper should provide necessary information and add to, without repeating, what is already stated in the text.")
    End Sub

    ''' <summary>
    ''' This gives caption and labelling advice with two chapter references in one string. The
    ''' anchor is whatever is selected, so the figure itself need not be selected.
    ''' </summary>
    Public Sub FigureDesign(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "A figure should contain a caption (or legend) placed flush left beneath the figure. Utilize clear labels to describe figure information directly on the figure (Chapter 8, 8.3.1, p. 87) and (Chapter 8, 8.3.2, p. 89-90).")
    End Sub

    ''' <summary>
    ''' The second sentence of this text is the whole body of Figureconsistency, so this button
    ''' covers both points in one comment.
    ''' </summary>
    Public Sub FigureStandALone(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "Although discussed and referenced in the text, a figure should be able to stand alone without having read the text. Figures that are related and express similar priority in the text should be consistent in the amount of space that is used for each of them.")
    End Sub

    ''' <summary>
    ''' This adds only the consistency sentence, for use when the stand-alone point from
    ''' FigureStandALone is not wanted on the same spot.
    ''' </summary>
    Public Sub Figureconsistency(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "Figures that are related and express similar priority in the text should be consistent in the amount of space that is used for each of them.")
    End Sub

#End Region 'Figures

#Region "Tables"

    ''' <summary>
    ''' This is the longest table remark. It bundles the mention-in-text advice with the sentences
    ''' that TablesCombine and TablesFormat each add separately.
    ''' </summary>
    Public Sub TablesText(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        ' Pairing this button with TablesCombine or TablesFormat on the same range repeats their
        ' sentence, because the texts overlap.
        mycomments.Add(selectionrange, "Important highlights of tables should be mentioned in text and the reader should be directed to specific and important information. However, the table itself should not be a repeat of what the text has already explained. If two tables repeat the same data it is best to combine these tables into one. All tables should have the same format throughout the paper.")
    End Sub

    ''' <summary>
    ''' This is a one-sentence subset of TablesText for when only duplicated data between tables is
    ''' at issue.
    ''' </summary>
    Public Sub TablesCombine(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "If two tables repeat the same data it is best to combine these tables into one.")
    End Sub

    ''' <summary>
    ''' This is a one-sentence subset of TablesText limited to consistent table formatting across
    ''' the paper.
    ''' </summary>
    Public Sub TablesFormat(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "All tables should have the same format throughout the paper.")
    End Sub

    ''' <summary>
    ''' This gives table design advice with a chapter 8 reference. Like FigureDesign, it anchors to
    ''' the selection and leaves the table content untouched.
    ''' </summary>
    Public Sub TableDesign(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "The table should contain a limited amount of information and focus on only what is necessary and relevant to the primary purpose. A table should have a clear and intelligent design that is organized rationally (Chapter 8, 8.2, p. 85-86).")
    End Sub

    ''' <summary>
    ''' The titles remark has no source reference in its text.
    ''' </summary>
    Public Sub TableTitles(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "Table titles should be direct and concise with a balance between wordiness and vagueness.")
    End Sub

    ''' <summary>
    ''' Selection is read again on every call, so moving the cursor between clicks moves where the
    ''' next comment is anchored.
    ''' </summary>
    Public Sub TableHeadings(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "Headings within the table provide clarity and establish how the format is structured.")
    End Sub

    ''' <summary>
    ''' This is the decimal consistency remark and the shortest of the table comments.
    ''' </summary>
    Public Sub TableDecimals(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "Be consistent with decimal values within the table.")
    End Sub

#End Region 'Tables

#Region "General (Tables and Figures)"

    ''' <summary>
    ''' This is a general remark about overly complex presentation. It speaks to the writer directly
    ''' and suggests splitting data across several tables or graphs.
    ''' </summary>
    Public Sub TooComplicated(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "The way you are presenting this concept or data is too complicated or confusing for your readers. Consider separating your data/points into multiple tables or graphs and presenting in combination with text to increase clarity and readability.")
    End Sub

    ''' <summary>
    ''' PresentasText, PresentasGraph and PresentasTable share one sentence that differs only in the
    ''' medium named. Adding another medium means copying one of them and changing that word.
    ''' </summary>
    Public Sub PresentasText(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "By presenting this section as text, you may significantly increase its clarity or readability for your audience.")
    End Sub

    ''' <summary>
    ''' This is the graph variant of the shared "presenting this section as" sentence.
    ''' </summary>
    Public Sub PresentasGraph(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "By presenting this section as a graph, you may significantly increase its clarity or readability for your audience.")
    End Sub

    ''' <summary>
    ''' This is the table variant of the shared "presenting this section as" sentence.
    ''' </summary>
    Public Sub PresentasTable(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "By presenting this section as a table, you may significantly increase its clarity or readability for your audience.")
    End Sub

#End Region 'General

#End Region 'TablesAndFigures

#Region "Abbreviations"

#Region "General"

    ''' <summary>
    ''' This is the first abbreviation remark. The text describes the define-then-abbreviate pattern
    ''' for first use and cites chapter 24.
    ''' </summary>
    Public Sub GeneralUse(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "When using an unfamiliar abbreviation for the first time, write out the full word and follow it with the abbreviation in parentheses. Then use only the abbreviation in all successive contexts (Chapter 24, 24.1.2, p. 331).")
    End Sub

    ''' <summary>
    ''' The exception for dictionary words is stated in the text only. The handler does not look at
    ''' the selected word.
    ''' </summary>
    Public Sub CommonAbbreviations(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "Abbreviations must fully be explained with the exception of those that are found as words in the dictionary.")
    End Sub

    ''' <summary>
    ''' The hyphenated example inside the literal is plain text, and Word applies no formatting to
    ''' it when it becomes the comment body.
    ''' </summary>
    Public Sub AbbBeginningaSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "When beginning a sentence, always use the written form (as opposed to an abbreviated form) of a word. When writing out the written word of the abbreviation at the beginning of a sentence the first letter should be capitalized in every part of the replacing word (e.g., S-Adenosyl).")
    End Sub

    ''' <summary>
    ''' This gives the Latin abbreviation guidance. It has no citation, so only the advice appears.
    ''' </summary>
    Public Sub LatinAbbreviations(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "Latin abbreviations are acceptable for use within parenthetical notation in a paper, but in text, Latin abbreviations are typically not be used and should be written out so as not to take away from the professional manner of the writing.")
    End Sub

    ''' <summary>
    ''' This is the plural abbreviation remark. The citation at the end of the literal points to
    ''' chapter 20.
    ''' </summary>
    Public Sub AbbPlural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "When using the plural form of an abbreviation, do not use an apostrophe; only add an S (not in italics) to the end of the abbreviation M330 (Chapter 20, 20.1.2.3, p. 283).")
    End Sub

#End Region 'General

#Region "Over-Under Use"

    ''' <summary>
    ''' This is the shortest abbreviation remark and has no reference attached.
    ''' </summary>
    Public Sub OverUnderUse(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "Avoid overuse or underuse of abbreviations.")
    End Sub

    ''' <summary>
    ''' The rule in the text depends on whether a number precedes the unit. That condition is left
    ''' to the reader, because the handler only adds text.
    ''' </summary>
    Public Sub ScientificUnitofMeasurement(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "If a scientific unit of measurement is used following a numerical value, then abbreviations and symbols can be used; otherwise the units of measurements should be written out (Chapter 24, 24.5, p. 339).")
    End Sub

#End Region 'Over-Under Use

#Region "Journal Abbreviations"

    ''' <summary>
    ''' This is the only handler in the Journal Abbreviations region. It has no citation and advises
    ''' writing terms out at first appearance.
    ''' </summary>
    Public Sub CommonJournalAbbreviations(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "The best rule of thumb is to assume that the reader is not familiar with the abbreviation and to write the word out the first time it appears, regardless of what scientific journal recognizes it.")
    End Sub

#End Region 'Journal Abbreviations

#End Region 'Abbreviations

#Region "BibliographyGeneral"

    ''' <summary>
    ''' This opens the general bibliography remarks. The anchor is the current selection, so
    ''' selecting the first reference entry ties the note to it.
    ''' </summary>
    Public Sub RefNewPage(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "The list of references starts on a separate page.")
    End Sub

    Public Sub RefHeading(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        ' The heading names inside the string use single quotes, which keeps the VB literal from
        ' ending early without doubling double quotes.
        mycomments.Add(selectionrange, "The reference page should have a heading, (i.e., 'Bibliography' or 'Selected Bibliography' in notes-bibliography style and 'References' or 'Works Cited' in author-date style).")
    End Sub

    ''' <summary>
    ''' This is the hanging indent remark. The handler does not change paragraph indentation; it
    ''' only adds the comment.
    ''' </summary>
    Public Sub HangingIndent(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "The references should be in hanging indent format (Chapter 16, 16.1.7, p. 150).")
    End Sub

    ''' <summary>
    ''' The comment flags an uncited reference, but matching citations to references is left to the
    ''' reviewer. No document text is compared here.
    ''' </summary>
    Public Sub RefReferenceMismatch(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "This reference does not have a corresponding citation in your paper. This may be due to oversight or you may have not included all of the authors in the citation or reference listing.")
    End Sub

    ''' <summary>
    ''' This is the reference length remark and has no source reference.
    ''' </summary>
    Public Sub RefReferenceDetails(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "The references should be sufficient to back up the research but do not need to be tedious and unnecessarily lengthy.")
    End Sub

    ''' <summary>
    ''' This body is praise rather than correction. The anchor still follows the selection, so it
    ''' can sit on the whole bibliography or on a single entry.
    ''' </summary>
    Public Sub RefGreatReferencePage(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "Great bibliography!")
    End Sub

#End Region 'BibliographyGeneral

#Region "Bibliography Alphabetical Ordering"

    ''' <summary>
    ''' This opens the alphabetical ordering remarks. Each one cites chapter 16 except
    ''' OrganizationAuthor.
    ''' </summary>
    Public Sub Alphabetical(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "The order of the bibliography should be alphabetical by last name, letter by letter (Turabian Chapter 16, 16.2.2, p. 151-152).")
    End Sub

    ''' <summary>
    ''' This covers ordering by title when entries share an author. It points to the same pages as
    ''' Alphabetical.
    ''' </summary>
    Public Sub SameAuthor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "If there are multiple works by the same author(s), then order alphabetically by title (major words only) (Turabian Chapter 16, 16.2.2, p. 151-152).")
    End Sub

    ''' <summary>
    ''' The em dashes in this string are stored as the characters themselves, so the comment shows
    ''' the dash form the rule describes.
    ''' </summary>
    Public Sub RepeatedNames(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "When multiple works by the same author(s) are included in the bibliography, use 3-em dash (———) in place of the name for entries after the first (Turabian Chapter 16, 16.2.2, p. 151-152).")
    End Sub

    ''' <summary>
    ''' This covers single-author entries placed before co-authored ones. Its reference goes down to
    ''' a numbered subsection.
    ''' </summary>
    Public Sub SameAuthorwithCoauthors(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "Entries with one author should come before entries with that same author and multiple other authors (Turabian Chapter 16, 16.2.2.1, p. 151).")
    End Sub

    ''' <summary>
    ''' This gives the alphabetizing rule for works with no author. RefRefNoAuthor covers where the
    ''' title sits in the entry instead.
    ''' </summary>
    Public Sub RefNoAuthor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "Works with no author should be alphabetized by the first significant word in the title (Turabian Chapter 16, 16.2.2, p. 152).")
    End Sub

    ''' <summary>
    ''' The organization ordering rule has no citation, unlike the other handlers in this region.
    ''' </summary>
    Public Sub OrganizationAuthor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "Work with an organization listed as the author should be placed in alphabetical order by the first significant word in the organization name.")
    End Sub

#End Region 'Bibliography Alphabetical Ordering

#Region "Bibliography Other Content"

    ''' <summary>
    ''' This opens the remarks on entry content. This text gives element order and comma separation
    ''' for notes-bibliography style.
    ''' </summary>
    Public Sub RefOrderBibliogrphy(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "The order of elements for a note usually includes author (first name first), title (capitalized headline-style), and facts of publication, arranged in that order. Elements of the note are separated by commas (Chapter 16, 16.1.1-2, p. 149).")
    End Sub

    ''' <summary>
    ''' This covers reference list order in author-date style and adds the rule for parenthetical
    ''' citations, all in one comment.
    ''' </summary>
    Public Sub RefOrderReferenceList(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "The order of elements for reference list entries follows a similar pattern for all sources, including author, year of publication, title, and facts of publication, each separated by periods. Parenthetical citations include only author and year of publication, do not include punctuation between author and date, but do separate date from any page number(s) with a comma (Turabian Chapter 18, 18.1, p. 217).")
    End Sub

    ''' <summary>
    ''' This is a brief verdict on a source, with no guidance or reference attached.
    ''' </summary>
    Public Sub RefSourceInappropriate(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "This source is not appropriate for this paper.")
    End Sub

    ''' <summary>
    ''' This contrasts comma separation in notes-bibliography style with period separation in
    ''' reference lists.
    ''' </summary>
    Public Sub RefPunctuation(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "When writing citations in the notes-bibliography style, different parts of the citation are separated mainly by commas. When writing in reference list style, the elements of the reference entry are mainly separated by periods (Turabian Chapter 16, 16.1.2, p. 149).")
    End Sub

    ''' <summary>
    ''' This is the author name order for notes-bibliography style. RefAuthorName2 gives the same
    ''' rule for author-date style with different chapter references.
    ''' </summary>
    Public Sub RefAuthorName(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "In notes-bibliography style, the surname of the first author should appear first in the entry. All subsequent author names should appear as first name followed by the surname (Chapter 17, 17.1.1, p. 166) and (Chapter 17, 17.2.1, p. 182).")
    End Sub

    ''' <summary>
    ''' This gives the author-date counterpart of RefAuthorName. Only the style name and the cited
    ''' chapters differ.
    ''' </summary>
    Public Sub RefAuthorName2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "In author-date style, the surname of the first author should appear first in the entry. All subsequent author names should appear as first name followed by the surname (Chapter 19, 19.1.1, p. 231) and (Chapter 19, 19.2.1, p. 246).")
    End Sub

    ''' <summary>
    ''' This covers up to three authors. RefMorethan10 covers four or more, so the two texts split
    ''' the cases at three.
    ''' </summary>
    Public Sub RefMultipleAuthors(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "For up to three authors, include all authors’ names in the reference.")
    End Sub

    ''' <summary>
    ''' Despite its name, this text addresses four or more authors and cites a chapter 18 figure.
    ''' </summary>
    Public Sub RefMorethan10(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "For four or more authors, include only the names of the first three authors followed by et al. in the reference entry (Chapter 18, Figure 18.1, p. 219).")
    End Sub


    ''' <summary>
    ''' This gives organization-as-author advice for the entry itself. OrganizationAuthor covers its
    ''' alphabetical placement.
    ''' </summary>
    Public Sub RefOrganizationAuthor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "When an organization is the author, be sure to include the full name of the organization.")
    End Sub

    ''' <summary>
    ''' This gives the title-in-author-position rule for works with no author, citing chapter 17.
    ''' </summary>
    Public Sub RefRefNoAuthor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "In works with no author, the title takes the author position (Chapter 17, 17.1.1.5, p. 168).")
    End Sub

    ''' <summary>
    ''' Like PageNumbersStart, this literal ends with a trailing space, which becomes part of the
    ''' stored comment text.
    ''' </summary>
    Public Sub RefAuthorEditors(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "When referencing an edited book (not a chapter in an edited book), refer to the title page to determine whether to list the editors in addition to or in place of the author (Chapter 17, 17.1.1.1-2, p. 167-168). ")
    End Sub


    ''' <summary>
    ''' This gives editor placement for edited books. The example inside the string shows both the
    ''' author-date and the notes-bibliography wording.
    ''' </summary>
    Public Sub RefEditorName(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "When referencing an edited book the editors should be included immediately following the book title (e.g., in author-date style: 'Edited by Ashley Kennedy and James Atwood' or in notes-bibliography style 'ed. Ashley Kennedy and James Atwood') (Chapter 19, 19.1.1.1, p. 232) and (Chapter 17, 17.1.1.1, p. 167).")
    End Sub

    ''' <summary>
    ''' This is the publication date remark. It cites both chapter 17 and chapter 19, so it applies
    ''' to either citation style.
    ''' </summary>
    Public Sub RefDate(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim mycomments As Word.Comments
        Dim selectionrange As Word.Range
        mycomments = applicationObject.Selection.Comments
        selectionrange = applicationObject.Selection.Range

        mycomments.Add(selectionrange, "The publication date should be included in the reference (Chapter 17, 17.1.6.3, p. 176) and (Chapter 19, 19.1.2, p. 233-234).")
    End Sub

#End Region 'Bibliography Other Content

End Class
