' Attaches fixed feedback messages about citations, notes, quotations, headings, page formatting
' and numbers to whatever the user has selected in Word, one ribbon button handler per message.
' Every handler follows the same two steps. First it reads the Comments collection and the Range
' of the Selection reached through applicationObject. Then it calls Comments.Add with that range
' and a constant string. No state is kept between calls and no handler calls another, so the
' handlers can run in any order and any number of times, and the IRibbonControl argument is never
' read.
Imports Extensibility
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop.Word

Partial Public Class ConnectTur41

    '*******************************Part: CITATION*******************************
    '-----Theme: Guidelines-----
    'Citation Comments
    Public Sub CitationWithinText(ByVal control As IRibbonControl)
        ' The variable holds the whole Comments collection, not a single comment. Adding through
        ' the selection's collection puts the new comment in the document that owns the selection,
        ' so the target is whichever document the user is working in at click time.
        Dim comment As Comments = applicationObject.Selection.Comments
        ' Captures the selection's extent at the moment of the click. A selection covering several
        ' words or paragraphs makes the comment span all of them. A collapsed selection gives a
        ' zero-length range, so the comment is anchored at the insertion point.
        Dim range As Range = applicationObject.Selection.Range
        ' The message is one string literal carried onto the next line with " _", so the comment
        ' body contains no line breaks. The Comment object returned by Add is discarded, so no
        ' other property of the new comment is set here.
        comment.Add(range, _
           "When citing a single work by a single author with the author named within the text, the year of the work should immediately follow author name (e.g., Martin (2004, 22-23)) In-text citations of an author group should be treated the same in citation as a single author (Chapter 18, 18.3.1, p. 226) and (Chapter 25, 25.2.1.1, p. 348-349).")

    End Sub

    '-----Theme: First Names-----
    'Citation Comments
    Public Sub CitationNOFirstNames(ByVal control As IRibbonControl)
        ' Both values are read fresh on every click rather than cached in a field, because the
        ' selection, and even the active document, can change between clicks.
        Dim comment As Comments = applicationObject.Selection.Comments
        ' VB is case-insensitive, so the local range and the type Range share a spelling. In the
        ' As clause the name still resolves to the Word interop Range type brought in by the
        ' Imports.
        Dim range As Range = applicationObject.Selection.Range
        ' Nothing checks whether the same text is already attached to this range, so each click
        ' adds another identical comment.
        comment.Add(range, _
           "Only include the authors' surname in a citation unless further identification of the author is necessary for clarity (Chapter 18, 18.3.2.1, p. 227).")

    End Sub

    '-----Theme: Multiple Authors-----
    'Citation Comments
    Public Sub TwoAuthors(ByVal control As IRibbonControl)
        ' The two reads run back to back with nothing in between, so the collection and the range
        ' describe the same selection.
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range
        ' When editing these messages, single quotation marks inside the literal need no escaping,
        ' but a double quotation mark would have to be written as two in a row.
        comment.Add(range, _
           "For a single work by three authors, cite all authors every time (Turabian Chapter 18, see Figure 18.1, p. 218).")

    End Sub

    '-----Theme: Multiple Authors-----
    'Citation Comments
    Public Sub SixorMore(ByVal control As IRibbonControl)
        ' The control argument tells which ribbon element fired. It is ignored because each button
        ' is bound to its own handler.
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range
        ' The handler does not inspect the selected text for authors or "et al."; it only
        ' annotates whatever range the user picked.
        comment.Add(range, _
           "For four or more authors, cite the primary author followed by 'et al.' for the first and all following mentions of the work (Turabian Chapter 18, see Figure 18.1, p. 219).")

    End Sub

    '-----Theme: Punctuaction-----
    'Citation Comments
    Public Sub CiteInsidePunctuation(ByVal control As IRibbonControl)
        ' The range is exactly what the user highlighted. No attempt is made to find the citation
        ' or the sentence punctuation in the document.
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range
        ' There is no error handling, so any exception raised by Comments.Add propagates out of
        ' this callback unhandled.
        comment.Add(range, _
           "Be sure to include the citation within the sentence that is being cited, i.e., before the end of sentence punctuation (., ?, or !) (Chapter 18, 18.3.1, p. 226) and (Chapter 25, 25.2.1.1, p. 348).")

    End Sub

    '-----Theme: Order-----
    'Citation Comments
    Public Sub AlphabeticalbySurname(ByVal control As IRibbonControl)
        ' The comment is an ordinary Word edit, so the user can remove it with Undo or delete it
        ' like any other comment.
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range
        ' Only an annotation is added. The document's own text and formatting are left unchanged
        ' by this and every other handler here.
        comment.Add(range, _
           "Two or more separate citations in the same parentheses should be ordered alphabetically by the first author's surname, chronologically, or by importance separated by semicolons (Chapter 18, 18.3.2.5, p. 227).")

    End Sub

    '-----Theme: First Names-----
    'Citation Comments
    Public Sub SameSurname(ByVal control As IRibbonControl)
        ' Comments and Range are Word interop types, so each value here is a COM object owned by
        ' Word rather than data copied into the add-in.
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range
        ' The message is attached as written. The handler does not look for matching surnames
        ' elsewhere in the document.
        comment.Add(range, _
           "Authors with the same surname should also have their initials included in every in-text citation (Chapter 18, 18.3.2.1, p. 227).")

    End Sub

    '-----Theme: Errors-----
    ' Citation Comment
    Public Sub CitationNeeded(ByVal control As IRibbonControl)
        ' This shortest message shows the bare form of the call. The longer handlers differ only
        ' in the string they pass.
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range
        ' A one-line literal needs no " _" continuation; the resulting comment is the same kind as
        ' the multi-line calls produce.
        comment.Add(range, "Citation needed.")

    End Sub

    ''' <summary>
    ''' The Sub is Public and takes a single IRibbonControl, the shape a ribbon onAction callback
    ''' requires. Ribbon XML binds such callbacks by method name, so renaming this Sub would break
    ''' any button that names it.
    ''' </summary>
    Public Sub CitationMismatch(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range
        ' The message is generic. It neither names the citation nor reads the reference list to
        ' confirm that an entry is missing.
        comment.Add(range, _
           "This citation does not have a corresponding entry on the reference page. This may be due to oversight or you may have not included all of the authors in the citation or reference listing.")

    End Sub

    '-----Theme: Unknown Author-----
    Public Sub UnknownAuthor(ByVal control As IRibbonControl)
        ' Handlers without a preceding theme comment work the same way as the rest; the theme
        ' lines are labels only.
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range
        ' The range may hold any text at all. Nothing verifies that it is a citation before the
        ' comment is attached.
        comment.Add(range, _
           "For a work that has an unknown author cite the title and year of the work (Chapter 17, 17.1.1.5, p. 168-169).")

    End Sub

    '*******************************Part: NOTES*******************************
    '-----Theme: Guidelines-----
    'Notes Comments
    Public Sub NotesRequired2(ByVal control As IRibbonControl)
        ' The trailing 2 keeps this name distinct from NotesRequired further down. Both handlers
        ' add different text, and each needs a unique name because callbacks are looked up by
        ' name.
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range
        ' The string is passed whole, however long it is. Nothing here truncates or wraps it.
        comment.Add(range, _
           "In a notes-bibliography style paper, a superscript number should be placed at the end of the sentence when something is directly quoted or paraphrased and when any idea or method from another source is used (Chapter 15, 15.3.1, p. 138) and (Chapter 15, 15.2.1, p. 136).")

    End Sub

    '-----Theme: Guidelines-----
    'Notes Comments
    Public Sub NoteArabicNumeral(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range
        ' No footnote, endnote or superscript is inserted or altered. Only the comment is added.
        comment.Add(range, _
           "When using bibliography style for citing in the text of the paper, a superscript number that corresponds to the numbered footnote (at the bottom of the page) or endnote (at the end of the paper or the end of every chapter) should immediately follow the sentence or subject (Chapter 15, 15.3.1, p. 138).")

    End Sub

    '-----Theme: Guidelines-----
    'Notes Comments
    Public Sub NotesTooMany(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range
        ' The same selection-based lookup means a comment can be placed inside footnote text only
        ' if Word's selection is there when the button is clicked.
        comment.Add(range, _
           "Do not create so many footnotes and endnotes that it is exhausting or distracting to the reader and takes away from the main content of the paper (Turabian Chapter 7, 7.6, p. 77).")

    End Sub

    '-----Theme: Guidelines-----
    'Notes Comments
    Public Sub NotesRequired(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range
        ' The advice covers two alternatives in one message. There is no logic here that chooses
        ' between footnotes and endnotes for the user.
        comment.Add(range, _
           "If you cite very frequently throughout your paper or your notes are going to be very lengthy, it is best to cite the notes in an endnote at the end of the paper so as not to distract the reader. If the citations in your paper are used sparingly and the notes contain significant sources, include them in a footnote (Turabian Chapter 16, 16.3.1, p. 155).")

    End Sub

    '-----Theme: Guidelines-----
    'Notes Comments
    Public Sub NotesSeveral(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range
        ' The handler does not count or merge superscripts. It attaches the guidance to the
        ' selected passage and returns.
        comment.Add(range, _
           "When several sources are cited in text together in one or a few sentences, rather than place several superscript numbers together in the text, signify the entire passage by one superscript number. Then in the note where the corresponding number appears list all of the citations in the passage in the order that they were cited in text. Separate one citation from another with semicolons (Turabian Chapter 16, 16.3.5, p. 157).")

    End Sub

    '-----Theme: Guidelines-----
    'Notes Comments
    Public Sub NotesIndent(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range
        ' Indentation of existing notes is not measured or changed by this call.
        comment.Add(range, _
           "Note citations should be indented in paragraph format (Turabian Chapter 16, 16.1.7, p. 150).")

    End Sub

    '-----Theme: Guidelines-----
    'Notes Comments
    Public Sub NotesCommas(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range
        ' The commas mentioned in the text are advice only; no punctuation is inserted into the
        ' selection.
        comment.Add(range, _
           "When writing citations in endnotes or footnotes, the different parts of the citation need to be separated by commas (Turabian Chapter 16, 16.1.2, p. 149).")

    End Sub

    '-----Theme: Guidelines-----
    'Notes Comments
    Public Sub NotesNumberConsecutively(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range
        ' Note numbering in the document is not read, so the handler cannot tell whether the
        ' numbers actually match.
        comment.Add(range, _
           "The superscript in text and number in the note should always match each other and should be consecutively numbered (first source is 1, second source in text is 2)  (Turabian Chapter 16, 16.3.3, p. 156).")

    End Sub

    '-----Theme: Guidelines-----
    'Notes Comments
    Public Sub NotesParenthetical(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range
        ' This is one of the longest literals in the class, and it is still added as a single
        ' comment in one call.
        comment.Add(range, _
           "If the course instructor permits, parenthetical citations can be used in text in a bibliography-style paper instead of a superscript if the source is a religious text, a newspaper article, a visual artistic piece, etc., or if the paper consists of only a few sources repeatedly referenced throughout the paper. When citing parenthetically, make sure the sentence or parentheses includes the author name and shortened source title, and always include a page number in parentheses (Turabian, Chapter 16, 16.4.3, p. 161-163).")

    End Sub

    '-----Theme: Guidelines-----
    'Notes Comments
    Public Sub Footnotes(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range
        ' The continuation line is indented further than its neighbours. The extra leading spaces
        ' sit outside the string and have no effect on the comment text.
        comment.Add(range, _
                "Footnotes are used to strengthen the text and should not be overly elaborate or express any unnecessary information. A footnote should relay one simple thought not several complex thoughts.")

    End Sub


    '-----Theme: GuidelinesO-----
    'Notes Comment
    Public Sub Required(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range
        ' The Sub name is generic, but ribbon binding depends only on the exact name, so it must
        ' stay unique within the partial class.
        comment.Add(range, _
           "When quoting another work within the paper include author, year, and page citation or paragraph number (Chapter 15, 15.3, p. 138-139).")

    End Sub

    '*******************************Part: QUOTATIONS*******************************
    '-----Theme: Guidelines-----
    'IntextQuotation Comments
    Public Sub InTextQuotations(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range
        ' Selection.Range covers the quotation only if the user selected it. With an insertion
        ' point, the comment marks a single position.
        comment.Add(range, _
                 "An in-text quotation should integrate effectively into the sentence and/or paragraph structure of your paper and should appear within double quotation marks (Chapter 25, 25.2, p. 347).")

    End Sub

    '-----Theme: Guidelines-----
    'IntextQuotation Comments
    Public Sub LessThanFiveLines(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range
        ' The four-line threshold lives only in the message. The handler does not measure the
        ' length of the quotation.
        comment.Add(range, _
                 "If a quote is less than or equal to four lines in your paper then integrate it into the text using quotation marks (Turabian Chapter 7, 7.5, p. 75-76; Chapter 25, 25.2.1, p. 347).")

    End Sub

    '-----Theme: Guidelines-----
    '-----Theme: Punctuation Marks-----
    'IntextQuotation Comments
    Public Sub MoreThanFourLines(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range
        ' No block-quote formatting or indent is applied. The handler only annotates.
        comment.Add(range, _
                 "When a quote is more than four lines it should be in block-quotation format (each line set apart from the normal text of the paper by an extra indent) (Turabian Chapter 7, 7.5, p. 75-76; Chapter 25, 25.2.2, p. 349).")

    End Sub

    '-----Theme: Quotation located-----
    'Quotation comments
    Public Sub InsidePunctuation(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range
        ' The message text is the only thing that distinguishes this handler from AfterPunctuation
        ' below; the code paths are identical.
        comment.Add(range, _
                 "For quotes less than five lines the citation should appear after the quotation mark and before the punctuation (Turabian Chapter 25, 25.2.1.1, p. 348).")

    End Sub

    '-----Theme: Quotation located-----
    'Quotation comments
    Public Sub AfterPunctuation(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range
        ' The parentheses and abbreviation in the text are literal characters and need no escaping
        ' in a VB string.
        comment.Add(range, _
                 "For block quotes cite the source (surname and p. # or the superscript Arabic numeral) in parentheses following the quote punctuation (Turabian Chapter 25, 25.2.2, p. 350).")

    End Sub

    '-----Theme: Quotation changed-----
    'Quotation comments
    Public Sub QuoteChanges(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range
        ' The full string becomes one comment, so a reader sees the whole rule in one balloon.
        comment.Add(range, _
             "All direct quotations must be quoted exactly as written in original source, with the exception of changing the case of the first letter of the first word quoted to a capital letter or if there is a minor typographical error in the original source. All other changes or omissions from the exact original source when quoting must be indicated, except when there is a citation within the original material you are quoting, in which case you may omit the citation unless doing so would alter the meaning of the quote (Turabian Chapter 25, 25.3, p. 351).")

    End Sub

    '-----Theme: Punctuaction-----
    'Quotation comments
    Public Sub QuotationwithinaQuote(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range
        ' The single quotation marks shown in the message appear in the comment as typed, since
        ' single quotes are plain characters inside a VB string literal.
        comment.Add(range, _
                 "Single quotation marks are used when something is quoted within a quote. The outer-most quotation is indicated by double quote marks and a quote within the quote is indicated by single quote marks (i.e. ' ') (Turabian Chapter 25, 25.2.1.2, p. 349).")

    End Sub

    '-----Theme: Punctuaction-----
    'Quotation comments
    Public Sub IntegrateQuote(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range
        ' This message carries no source reference, unlike many above. The call is otherwise the
        ' same.
        comment.Add(range, _
                 "Integrate this quote into the sentence so that it makes sense and is grammatically correct.")

    End Sub

    '-----Theme: Punctuaction-----
    'Quotation comments
    Public Sub IntroPhraseComma(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range
        ' IntroPhraseComma and IntroClauseColon below form a pair. The user picks the one that
        ' fits, since the code cannot tell a phrase from a clause.
        comment.Add(range, _
                 "A phrase that introduces a quote should be followed by a comma.")

    End Sub

    '-----Theme: Punctuaction-----
    'Quotation comments
    Public Sub IntroClauseColon(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range
        ' No colon is inserted. The selection's text is left exactly as it was.
        comment.Add(range, _
                 "A clause that introduces a quote should be followed by a colon.")

    End Sub

    '-----Theme: Punctuaction-----
    'Quotation comments
    Public Sub NoPrecedingPunctuation(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range

        ' The blank line above only separates setup from the Add call. It is layout and has no
        ' effect on behaviour.
        comment.Add(range, _
                 "This quotation does not need any preceding punctuation.")

    End Sub

    '*******************************Part: HEADINGS*******************************
    '-----Theme: Guidelines-----
    '-----Theme: Consistent-----
    'Generic Comment
    Public Sub TwoSubheadings(ByVal control As IRibbonControl)
        ' From here on the handlers keep the same blank-line layout. The sequence of reading the
        ' collection, reading the range and then calling Add is unchanged.
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range

        ' The handler does not count the subheadings in the section; the message applies to
        ' wherever the user placed the selection.
        comment.Add(range, _
                 "Avoid the use of single subheadings in a section.")

    End Sub

    '-----Theme: Guidelines-----
    '-----Theme: Consistent-----
    'Generic Comment
    Public Sub Missing(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range

        ' The comment marks the selected spot. No heading or heading style is inserted.
        comment.Add(range, _
                 "Headings help guide the reader. A heading would go well here.")

    End Sub

    '-----Theme: Guidelines-----
    '-----Theme: Placement-----
    'Generic Comment
    Public Sub NewPage(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range

        ' No page break is inserted, despite what the message recommends. The user has to add it.
        comment.Add(range, _
                 "This heading should start a new page. Insert a page break here.")

    End Sub

    '-----Theme: Guidelines-----
    'Generic Comment
    Public Sub UseHeadings(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range

        ' With nothing selected, this general advice lands at the insertion point, which suits
        ' whole-document remarks.
        comment.Add(range, _
                 "Use section headings and subheadings to guide the reader.")

    End Sub

    '-----Theme: Guidelines-----
    '-----Theme: Consistent-----
    'Generic Comment
    Public Sub HeadingsConsistent(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range

        ' Heading styles are not compared. Consistency is left for the user to judge.
        comment.Add(range, _
                 "Use consistent formatting for headings of the same level.")

    End Sub

    '-----Theme: Guidelines-----
    Public Sub HeadingLevels(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range

        ' Heading levels in the document are not read by this handler.
        comment.Add(range, _
                 "Use level of heading to communicate the relationship of passages to one another.")

    End Sub

    '-----Theme: Helpful-----
    Public Sub NiceHeadings(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range

        ' This message is praise rather than a correction. The mechanics are identical to the
        ' other handlers.
        comment.Add(range, _
                 "Nice use of headings.")

    End Sub

    '*******************************Part: FORMATTING*******************************
    '-----Theme: Guidelines-----
    'Formatting Comments
    Public Sub OneSpace(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range

        ' Sentence spacing in the selection is not checked or changed. The comment is the only
        ' effect.
        comment.Add(range, _
                 "Use only one space between punctuation separating sentences (Turabian, A.1.3, p. 373).")

    End Sub

    '-----Theme: Guidelines-----
    'Formatting Comments
    Public Sub DoubleSpaceGeneral(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range

        ' Line spacing of the document is not modified. Only advice is attached.
        comment.Add(range, _
                "The paper should be double-spaced throughout except when using block quotations, tables and graphs in text, or in footnotes and references/bibliographies (Turabian, A.1.3, p. 373).")

    End Sub

    '-----Theme: Guidelines-----
    'Formatting Comments
    Public Sub ParagraphIndent2(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range

        ' Paragraph indents are neither read nor set by this call.
        comment.Add(range, _
                "All paragraphs should be indented using tabs except block quotations, which have their own format (Turabian, A.1.3, p. 373).")

    End Sub

    '-----Theme: Guidelines-----
    'Formatting Comments
    Public Sub Margins(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range

        ' The page setup margins are not inspected. The comment is attached regardless of the
        ' actual values.
        comment.Add(range, _
           "A paper in Turabian style should have 1 inch margins on all sides (Turabian, A.1.1, p. 372).")

    End Sub

    '*******************************Part: NUMBERS*******************************
    '-----Theme: Guidelines-----
    'Numbers Comments
    Public Sub ZeroToNine(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range

        ' The curly quotation marks are non-ASCII characters stored in the source. The file's
        ' encoding must preserve them, or the comment shows different characters.
        comment.Add(range, _
                 "Spell out all single-digit numbers from zero to nine (e.g., ‘two’ instead of ‘2’).")

    End Sub

    '-----Theme: Guidelines-----
    'Numbers Comments
    Public Sub TenorAbove(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range

        ' The handler leaves the choice between the ZeroToNine, TenorAbove and ZeroTo100 messages
        ' to the user; no number in the selection is examined.
        comment.Add(range, _
                 "For a text that has more numerical data, express number(s) that are 10 or above in a paper as numerals (e.g., 10) (Turabian Chapter 23, 23.1.1, p. 318-319).")

    End Sub

    '-----Theme: Guidelines-----
    'Numbers Comments
    Public Sub ZeroTo100(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range

        ' This literal also contains curly quotes, so the same encoding rule applies.
        comment.Add(range, _
                 "For a text that has less numerical data spell out whole numbers (e.g., ‘one or twenty’ instead of ‘1 or 20’) from zero to one hundred (Turabian Chapter 23, 23.1.1, p. 318-319).")

    End Sub

    '-----Theme: Beginning sentences-----
    'Numbers Comments
    Public Sub BeginningaSentence(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range

        ' This message uses straight single quotes, which need no special handling in the source
        ' file.
        comment.Add(range, _
                 "The word format of a number (e.g., 'Ten' instead of '10') should be used with any numbers that begin a sentence or title/heading (Chapter 23, 23.1.2.1, p. 319).")

    End Sub

    '-----Theme: Numbers in coditional Ranges-----
    'Numbers Comments
    Public Sub MathematicalExpression(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range

        ' The percent sign is an ordinary character in a VB string and appears in the comment as
        ' written.
        comment.Add(range, _
                 "When a number is cited in statistical/mathematical format as a percentage or a fraction, it should be expressed as a numeral (e.g., 16%) (Turabian Chapter 23, 23.1.3, p. 320-321).")

    End Sub

    '-----Theme: Numbers in coditional Ranges-----
    'Numbers Comments

    Public Sub MeasurementExpression(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range

        ' The handler never converts words to numerals or back. It only comments.
        comment.Add(range, _
                 "When a number is stated directly before a unit of measurement it should be expressed as a numeral (e.g., 10mg) (Chapter 23, 23.1.1, p. 319).")

    End Sub

    '-----Theme: Numbers in coditional Ranges-----
    'Numbers Comments

    Public Sub TimeDateandAge(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range

        ' TimeDateandAge and TimeDateandAge2 are separate callbacks with distinct names, and each
        ' adds its own text.
        comment.Add(range, _
               "When a number is expressed as a time or date, then it is typically written as a numeral (e.g., 20 years) (Turabian Chapter 23, 23.1.5, p. 322; Turabian Chapter 23, 23.3.1, p. 326).")

    End Sub

    '-----Theme: Numbers in coditional Ranges-----
    'Numbers Comments
    Public Sub TimeDateandAge2(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range

        ' The hyphenated example is part of the literal. Nothing in the document is hyphenated.
        comment.Add(range, _
                 "When time is being presented in the increment of an hour, a half-hour, or quarter-hour, present the time in the word format with appropriate hyphenation (e.g., three-thirty) (Turabian Chapter 23, 23.1.5, p. 322).")

    End Sub

    '-----Theme: Numbers in coditional Ranges-----
    'Numbers Comments
    Public Sub PluralNoApostrophe(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range

        ' Apostrophes in the selected text are not detected or removed.
        comment.Add(range, _
                 "Whenever numbers are written in plural form they should not contain an apostrophe (e.g., 50s, sixties) (Chapter 23, 23.2.1, p. 324).")

    End Sub

    '-----Theme: Numbers in coditional Ranges-----
    'Numbers Comments
    Public Sub CommaUse(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range

        ' Digit grouping in the document is not checked. The message is attached as-is.
        comment.Add(range, _
                 "Commas are typically inserted for every three digits in a number unless commas do not commonly break up the number, such as in the instance of page numbers, temperature, serial numbers, etc. (Chapter 23, 23.2.2, p. 324-325).")

    End Sub


    '-----Theme: Numbers in coditional Ranges-----
    'Numbers Comments
    Public Sub RomanNumerals(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range

        ' This message carries no source reference. The call pattern is otherwise unchanged.
        comment.Add(range, _
                 "If it is the norm to use Roman Numerals within a specific frame (e.g., Super Bowl), then it is best to not change to Arabic Numerals. If, however, it is an instance of seriation used throughout the paper, then Arabic Numerals are more commonly used.")

    End Sub

    '-----Theme: Numbers in coditional Ranges-----
    'Numbers Comments
    Public Sub Decimals(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range

        ' Decimal values in the selection are not parsed.
        comment.Add(range, _
                 "Decimals should have a zero before the decimal point if the number is less than one (Chapter 23, 23.1.3, p. 320-321).")

    End Sub

    '-----Theme: Numbers in coditional Ranges-----
    'Numbers Comments
    Public Sub CommonandAcceptedNumbers(ByVal control As IRibbonControl)
        Dim comment As Comments = applicationObject.Selection.Comments
        Dim range As Range = applicationObject.Selection.Range

        ' Like every handler here, this one returns without a value and keeps no reference to the
        ' added comment.
        comment.Add(range, _
                 "When expressing common fractions and commonly recognized numbers write out the number as a word (e.g., one-sixth, or Ten Commandments) (Chapter 23, 23.1.3, p. 320-321).")

    End Sub

End Class
