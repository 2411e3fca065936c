Imports Extensibility
Imports Microsoft.Office.Core
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop.Word
Imports System.Windows.Forms

Partial Public Class ConnectTur41

    ''' <summary>
    ''' Ribbon onAction callbacks are resolved by name at run time, so each must stay Public with
    ''' exactly one IRibbonControl parameter. Renaming one or changing its signature breaks its
    ''' button with no compile error. The control argument is ignored because every button has its
    ''' own method and a fixed text. Each click adds a new comment anchored to the current
    ''' selection. Nothing checks for an existing identical comment, so two clicks leave two
    ''' comments. The comment's author comes from Word's user name setting, not from this code.
    ''' </summary>
    Public Sub PunctSemicolons(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Selection.Range is read when the click runs, so the comment is tied to the span selected
        ' at that moment and stays there if the selection later moves. Both reads of Selection
        ' happen inside one call with no user input between them, so the collection and the range
        ' describe the same selection.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "A semicolon ( ; ) should be used to separate independent clauses within a sentence.")
    End Sub
    Public Sub PunctSingleQuote(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Nothing here checks that text is selected or that the selection can hold a comment. Word
        ' decides that, and any COM exception raised by Comments.Add is not caught in this Sub, so
        ' it passes back out of the ribbon callback.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Single quotation marks ( ‘ ) can be used within double quotation marks to denote text that was originally contained within double quotes in the original passage or source material.")
    End Sub

    Public Sub PunctDoubleQuote(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The literal shows the mark with the character ″ rather than a plain double quote. A
        ' plain double quote inside a Visual Basic string must be written twice so it does not end
        ' the literal, so putting one in means doubling it.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Double quotation marks ( ″ ) are used at the beginning and ending of a (non-block) direct quotation. They can also be used to convey the ironic or slang nature of a word or phrase or to identify article or chapter titles within text.")
    End Sub

    Public Sub PunctApostrophe(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Comments.Add returns the new Comment object, but the result is dropped. The handler
        ' makes no later change to it, so the comment holds exactly this literal and takes nothing
        ' from the selected text.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "An apostrophe ( ‘ ) can be used to indicate the possessive form of nouns and to indicate the omission of letters in a contraction. To make a singular noun possessive, add an apostrophe followed by an S (e.g., the cat’s toy). To make a plural noun possessive, add an S followed by an apostrophe (e.g., the teachers’ salaries). An apostrophe is never used to make a singular word plural. An apostrophe can also be used to create contractions (e.g., can’t, won’t, shouldn’t).")
    End Sub

    Public Sub PunctParentheses(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Example: with the eight characters of "Table 12" selected, one click adds one comment
        ' whose scope is those eight characters. Its text is this fixed string no matter what was
        ' selected.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Parentheses ( ) are most often used to identify independent elements within a sentence or paragraph, such as reference citations (See Table 12). They are also used to denote items appearing in a series (e.g., (a) Apples, (b) Pears, (c) Oranges), and to enclose certain numerical or statistical data, such as formulas, equations, and statistical information.")
    End Sub

    Public Sub PunctBrackets(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The literal is passed unchanged with no placeholder, so the wording is the same in every
        ' document where the button is used. Editing it affects only comments added after the
        ' change, not those already stored in documents.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Brackets ( [ ] ) are used highlight changes to quotations added by someone other than the author of the source material. Brackets can also be used to insert parenthetical material within text already enclosed within parentheses, or to denote certain types of statistical data, such as confidence intervals.")
    End Sub

    ''' <summary>
    ''' The punctuation group runs from PunctSemicolons to PunctEmDash, and its members differ only
    ''' in name and literal. A new button of this kind is a copied Sub with a new name and text that
    ''' keeps the single IRibbonControl parameter.
    ''' </summary>
    Public Sub PunctHyphen(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The mark shown here is the ASCII hyphen-minus, unlike the en dash and em dash characters
        ' in the next two handlers, so the encoding note below does not concern this literal.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a hyphen ( - ) when creating compound terms from more than one word.")
    End Sub

    ''' <summary>
    ''' The en dash, em dash and curly quotes in these literals are non-ASCII characters. Keep the
    ''' file saved as Unicode so they reach the comment unchanged.
    ''' </summary>
    Public Sub PunctEnDash(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use an en dash ( – ) to join words of similar weight in a compound adjective, such as heart–lung transplant or blackberry–rhubarb pie.")
    End Sub

    Public Sub PunctEmDash(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The spaces inside the parentheses only set the dash apart for display in the comment.
        ' The advice itself asks for no spaces around an em dash in the student's text.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use an em dash ( — ) to add text to a sentence that supplements or diverges from the main clause. No spaces should appear to either side of the em dash.")
    End Sub

    ''' <summary>
    ''' From here through Plagiarism the handlers give usage and style advice rather than
    ''' punctuation rules. They have the same one-line body, so the naming and signature rule in the
    ''' first summary applies to each of them.
    ''' </summary>
    Public Sub FirstPerson(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Avoid using first person in formal writing.")
    End Sub

    Public Sub SecondPerson(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' This wording differs from FirstPerson only in the word second. The two literals are
        ' separate strings, so a change to one does not reach the other.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Avoid using second person in formal writing.")
    End Sub

    Public Sub ThirdPerson(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Unlike its two neighbors, this advice does not discourage third person in general, only
        ' referring to yourself in the third person. Keep that distinction if the group is
        ' reworded together.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Do not refer to yourself in the third person.")
    End Sub

    Public Sub EditorialWe(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The single quotes around we need no escaping inside a Visual Basic string literal; only
        ' the double-quote character does.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use 'we' only when referring to yourself and your coauthors.")
    End Sub

    Public Sub Anthropomorphism(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Expression of human qualities should not be used when referring to animals or things.")
    End Sub

    Public Sub Contractions(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Avoid using contractions in formal writing.")
    End Sub

    Public Sub PronounAmbiguity(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Do not use a pronoun to represent the ideas in a clause, sentence, or passage, unless there is no room for ambiguity.")
    End Sub

    Public Sub WeakLanguage(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' WeakLanguage and StrongLanguage give opposite advice. Nothing stops both from being
        ' attached to the same range, in which case they appear as two separate comments.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The language in this passage is too weak. Do not use qualifying language (e.g., seems or tends) when definitive language is appropriate.")
    End Sub

    Public Sub StrongLanguage(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The paired ꞌꞌ marks around truth, proven and unquestionable are not the double-quote
        ' character, so they do not end the literal. Replacing them with plain double quotes would
        ' require writing each one twice.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Be careful in the use of overly strong, definitive language. Rarely are current or historical events, research, or peoples' behaviors easily defined by a single perspective. Be cautious in over-stating points as ꞌꞌtruthꞌꞌ or ꞌꞌprovenꞌꞌ or ꞌꞌunquestionable,ꞌꞌ as they may not only be untrue, unproven, and questionable, but may also undermine the strength of the paper.")
    End Sub

    Public Sub Drama(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Colorful and dramatic language or overly creative writing undermines the strength of the paper and distracts the reader from the paper's key message. Revise this section to better support the arguments or points being made.")
    End Sub

    Public Sub Vagueness(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Vague language can diminish the overall quality of a paper and allow a reader to misunderstand key themes, points, or arguments. Revise this section to increase its clarity.")
    End Sub

    Public Sub Casual(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' This text is identical to Vagueness apart from the first word. Change both together if
        ' the shared wording is revised.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Casual language can diminish the overall quality of a paper and allow a reader to misunderstand key themes, points, or arguments. Revise this section to increase its clarity.")
    End Sub

    Public Sub QuoteOveruse(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Direct quotes should be used sparingly. Paraphrase and integrate this passage.")
    End Sub

    Public Sub RhetoricalQuestions(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Avoid using rhetorical questions in formal writing as they rarely add any value.")
    End Sub

    Public Sub UnfamiliarTerm(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The text speaks of the first time the term is used, but the comment lands wherever the
        ' selection is. The code does not search for earlier occurrences of the selected term.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This term is not familiar enough to use without definition. Define this term the first time you use it in text so that the reader understands the use of the term throughout the paper.")
    End Sub

    Public Sub TermOveruse(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' No count is taken of how often the selected term occurs. The overuse judgment is the
        ' reviewer's, and the handler only attaches this text.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The overuse of technical terms (i.e., jargon) that are unnecessary or irrelevant weakens the paper. Try to be creative in word expression and not use the same term repeatedly.")
    End Sub

    Public Sub Labelling(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Spaced hyphens mark the aside and single quotes wrap the example phrases, so the literal
        ' needs no doubled double quotes and uses only ASCII punctuation.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Make sure when identifying people - especially living persons - that sensitivity is given in how they are labeled. For example, an appropriate way to address a group of people within a paper would be 'individuals who have been diagnosed with a personality disorder' rather than addressing the group as 'the personality disorder group.'")
    End Sub

    Public Sub RaceandEthnicitySensitivity(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Specific appropriate terms should be used in reference to ethnicity and race consistently throughout the paper.")
    End Sub

    Public Sub GenderBias(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The ellipses are written as three spaced periods, not as a single ellipsis character, so
        ' they are plain ASCII and need no encoding care.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Rewrite this passage to remove the masculine pronoun that refers to both sexes. This can be done through the use of articles (e.g., a police officer) or plural nouns (e.g., when police officers . . ., they . . .).")
    End Sub

    Public Sub Plagiarism(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Items a) to d) sit in one literal with no line breaks, so Word shows them run together
        ' in one paragraph of the comment rather than as a list. The curly apostrophes here are
        ' non-ASCII, like the dashes noted earlier.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This passage appears to be plagiarized. Plagiarism includes: a) failing to cite another’s work when you have used that person’s ideas; b) copying another’s work or just changing a word or two in a passage or phrase (even if you cite it); c) copying another’s work without appropriate quotation citation; or d) copying your own work without appropriate citation. Make sure that your paper does not contain plagiarism.")
    End Sub

    ''' <summary>
    ''' These handlers only annotate. None of them changes the case of the selected text.
    ''' </summary>
    Public Sub Capitalize(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Capitalize this word.")
    End Sub

    Public Sub DoNotCapitalize(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Do not use capital letters in this instance.")
    End Sub

    Public Sub AllCaps(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Capitalize all of these letters.")
    End Sub

    Public Sub LowerCase(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use lower case letters.")
    End Sub

    Public Sub SentenceCase(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use sentence case capitalization for this phrase (i.e., capitalize the first word and any proper nouns).")
    End Sub

    Public Sub TitleCase(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The parenthetical is itself written in title case as the example, so its capitals are
        ' deliberate.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use title case capitalization for this phrase (i.e., Capitalize the First Word and all Major Words in this Phrase).")
    End Sub

    ''' <summary>
    ''' Like Bold1, this name ends in 1 and is matched exactly as written, so the suffix must stay
    ''' unless the binding changes with it. The same holds for TitlesandHeadings1 below.
    ''' </summary>
    Public Sub ProperNounsTradeNames1(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Capitalization is required for major words in proper nouns and trade names.")
    End Sub

    Public Sub TitlesandHeadings1(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Capitalization is required in major words of titles and headings.")
    End Sub

    ''' <summary>
    ''' Like the capitalization group, these leave the paragraph alignment untouched. The student
    ''' makes the change.
    ''' </summary>
    Public Sub LeftAlign(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' None of the four alignment handlers reads the paragraph's current alignment, so the
        ' comment is added even when the text already has the alignment it asks for.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Ensure that text is left-aligned.")
    End Sub

    Public Sub Center(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Center this text.")
    End Sub

    Public Sub RightAlign(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Right-align this text.")
    End Sub

    Public Sub Justify(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Apply full justification to this text.")
    End Sub

    ''' <summary>
    ''' The formatting and font handlers that follow never apply bold, italics, underline, size or
    ''' font themselves. They only attach the instruction.
    ''' </summary>
    Public Sub ClearFormatting1(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' ClearFormatting1 carries the same numeric suffix rule described for Bold1 below, so
        ' renaming it breaks its button.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Please remove all formatting (different font faces, sized, bold, etc.) from this text.")
    End Sub

    ''' <summary>
    ''' Bound from the ribbon by this exact name, suffix included. It cannot be shortened to Bold
    ''' without changing the ribbon markup to match.
    ''' </summary>
    Public Sub Bold1(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Bold.")
    End Sub

    Public Sub Italicize(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Italicize.")
    End Sub

    Public Sub Underline1(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Underline1 keeps its suffix for the same exact-name binding reason as Bold1.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Underline.")
    End Sub

    Public Sub FontSizeBigger(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Neither size handler reads the current font size, so the comment is the same whether the
        ' selection is already larger than, smaller than or equal to the surrounding text.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Increase the size of this selection to differentiate it from the surrounding text.")
    End Sub

    Public Sub FontSizeSmaller(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Decrease the size of this selection to differentiate it from the surrounding text.")
    End Sub

    Public Sub FontFaceComplicated(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The range's font is not inspected, so the comment is added whatever font the selection
        ' uses. Choosing between this text and FontFaceReRead is left to the reviewer.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This font is too complicated or fancy for use in an academic paper. Please select a more appropriate font, such as Times New Roman.")
    End Sub

    Public Sub FontFaceReRead(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Your font appears to be incorrect. Please re-read the assignment instructions to correct this error.")
    End Sub

    ''' <summary>
    ''' The praise handlers use the same anchoring as the rest. Selecting a longer passage attaches
    ''' the praise to that whole range.
    ''' </summary>
    Public Sub Nice(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Nice.")
    End Sub

    Public Sub Good(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Good.")
    End Sub

    Public Sub Excellent(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Excellent!")
    End Sub

    Public Sub GreatPoint(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Great point!")
    End Sub

    Public Sub Ilike(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "I really like this!")
    End Sub

    Public Sub GoodRationale(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Good line of thinking.")
    End Sub

    Public Sub NiceSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Nice sentence.")
    End Sub

    Public Sub ReallyGoodWord(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Really good word choice!")
    End Sub
    Public Sub Elaborate(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Elaborate asks for more writing rather than giving praise, yet it anchors the same way
        ' and adds one comment per click, like its neighbors.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Elaborate on this a bit more.")
    End Sub

    ''' <summary>
    ''' Suggests a deletion only. The selected text stays in the document.
    ''' </summary>
    Public Sub EditDelete(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Delete.")
    End Sub
    ''' <summary>
    ''' For an insertion point rather than a span, the comment still anchors wherever the selection
    ''' currently sits.
    ''' </summary>
    Public Sub EditAddSpace(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Add a space here.")
    End Sub
    Public Sub EditRemoveextraspace(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Example: to flag two spaces between words, selecting both spaces gives the comment a
        ' two-character range. With only the caret between them, the range has zero length and the
        ' comment is placed at that point.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "There is an unnecessary space here; delete it.")
    End Sub
    Public Sub EditPeriod(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' EditPeriod, EditComma and EditQuestionMark differ only in the mark they name. None of
        ' them inserts the mark, so the selected text is left exactly as it was.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a period here.")
    End Sub
    Public Sub EditComma(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a comma here.")
    End Sub
    Public Sub EditQuestionMark(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a question mark here.")
    End Sub

End Class
