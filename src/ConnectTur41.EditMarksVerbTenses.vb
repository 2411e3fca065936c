' Adds canned writing feedback to a Word document in one click. Each public Sub takes the ribbon
' control that invoked it, builds one fixed sentence of advice, and adds it as a new Word comment
' on whatever the current selection covers. The Subs keep no state of their own and do not call
' each other, so they can run in any order. They only need the class's applicationObject field to
' already expose Word's Selection when a button is clicked. Regions group the handlers by topic:
' punctuation, formatting, verb voice and tense, spelling, and word usage.
Imports System
Imports System.Runtime.InteropServices
Imports Extensibility
Imports Microsoft.Office.Interop.Word
Imports Microsoft.Office.Core

Imports CustomComments

Partial Public Class ConnectTur41

#Region "Comments"

    ' PUNCTUATION COMMENTS START HERE
#Region "Punctuation"
    ''' <summary>
    ''' Every handler below has this shape. The single IRibbonControl parameter matches the Office
    ''' ribbon onAction callback signature, and the ribbon finds such callbacks by their public
    ''' name, so renaming a Sub means renaming the callback that refers to it.
    ''' </summary>
    Public Sub EditExclmationMark(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The string is the whole comment body and goes into the document verbatim, so any
        ' spelling, spacing or punctuation in it appears exactly as typed.
        Dim com As String = "Use an exclamation mark here."

        ' Selection.Range is read at the moment of the click, so the comment marks exactly what
        ' the user has selected. Comments.Add creates a new comment on every call, so clicking the
        ' same button twice on the same text leaves two identical comments. Word sets the
        ' comment's author from its own user settings, not from this code.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    ''' <summary>
    ''' Only the text differs from the handler above, so a new canned remark is added by copying one
    ''' of these Subs with a new public name and string.
    ''' </summary>
    Public Sub EditColon(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use a colon here."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub EditSemicolon(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use a semicolon here."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    ''' <summary>
    ''' Single quotation mark, double quotation mark and apostrophe each get their own handler and
    ''' text, so the writer is told which of these similar marks is meant.
    ''' </summary>
    Public Sub EditSingleQuote(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use a single quotation mark here."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub EditDoubleQuotation(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The message names the double quotation mark in words instead of containing one, which
        ' avoids doubling quote characters inside the VB string literal.
        Dim com As String = "Use a double quotation mark here."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub EditApostrophe(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use an apostrophe here."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub EditParentheses(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use parentheses here."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub EditBrackets(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' This message and the braces one below show the actual characters "[ ]" and "{ }" to tell
        ' the two kinds of bracket apart.
        Dim com As String = "Use brackets [ ] here."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub EditBraces(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use braces { } here."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub EditHyphen(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use a hyphen here."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    ''' <summary>
    ''' The en dash and em dash are separate handlers with separate texts, so the reader sees which
    ''' dash length is expected.
    ''' </summary>
    Public Sub EditEnDash(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use an en dash here."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub EditEmDash(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use an em dash here."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    ''' <summary>
    ''' The handlers from here to the end of the region follow the same pattern, each naming a
    ''' single symbol in its text.
    ''' </summary>
    Public Sub EditAmpersand2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use an ampersand here."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub EditPercent2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use the percent symbol here."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub EditSlash2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use a slash here."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub EditBackslash2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use a backslash here."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub EditAtSymbol2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use the at symbol here."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub EditDollarSign2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use a dollar sign here."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub EditAsterisk2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use an asterisk here."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub EditPound2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use the pound sign here."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    ''' <summary>
    ''' Unlike most handlers in this region, this message uses a plural ("angle brackets"), so it
    ''' reads as asking for a pair.
    ''' </summary>
    Public Sub EditAngleBracket2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use angle brackets here."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub EditCaret2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use a caret here."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
#End Region

    'FORMATTING COMMENTS START HERE
#Region "Formatting"

    ''' <summary>
    ''' The handler never looks at the selected text or its formatting, so "Indent this line." is
    ''' added whether or not the line is already indented.
    ''' </summary>
    Public Sub LineIndent(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Indent this line."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    ''' <summary>
    ''' This and QuoteIndent differ from LineIndent only in the scope named in the text: paragraph
    ''' or quote instead of line.
    ''' </summary>
    Public Sub ParagraphIndent(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Indent this paragraph."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub QuoteIndent(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Indent this quote."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    ''' <summary>
    ''' Single- and double-spacing remarks say "this section of text", so the selection should cover
    ''' the whole passage meant, since that range is all the comment marks.
    ''' </summary>
    Public Sub SingleLineSpacing(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "This section of text should be single-spaced."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub DoubleLineSpacing(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "This section of text should be double-spaced."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub InsertLine(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Insert a line here."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    ''' <summary>
    ''' InsertLine and this handler ask for opposite changes, and nothing stops both being attached
    ''' to the same range.
    ''' </summary>
    Public Sub Removeextraline(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "There is an unnecessary line here; delete it."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub

    ''' <summary>
    ''' This and ReReadSpacing send the writer back to the assignment instructions instead of naming
    ''' a value, because no margin or spacing is measured here.
    ''' </summary>
    Public Sub IncorrectMargins(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Your margins appear to be incorrect. Please re-read the assignment instructions to correct this error."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub ReReadSpacing(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Your line spacing appears to be incorrect. Please re-read the assignment instructions to correct this error."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub

#End Region

    'VERB USE AND VOICE COMMENTS START HERE
#Region "Verb Use and Voice"

    ''' <summary>
    ''' ActiveVoice advises against passive voice, while the four handlers after it advise using
    ''' passive voice for specific reasons; the grader picks the matching one, since the code does
    ''' not check the sentence.
    ''' </summary>
    Public Sub ActiveVoice(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use verbs in the active rather than passive voice."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub DrawAttention(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "In this instance, use passive voice to draw attention to the object of the sentence."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub AvoidNaming(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use passive voice to avoid naming the actor in this sentence."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub Continuity(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use of passive voice here will help maintain the continuity of the passage."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub EmphasizeReceiver(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' This is the only voice message with two sentences: the reason, then the rewrite of
        ' putting the receiver in subject position.
        Dim com As String = "Use passive voice to emphasize the receiver of the action. Place the receiver of the action in the subject position of the sentence."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    ''' <summary>
    ''' The tense-consistency remark applies to a passage, so it is best attached to a range
    ''' spanning the mixed tenses.
    ''' </summary>
    Public Sub UseConsistentTense(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use consistent verb tense throughout this passage."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)

    End Sub
#End Region

    'VERB TENSE ERRORS COMMENTS START HERE
#Region "Verb Tense Errors"
#Region "Present Tense"
    ''' <summary>
    ''' The tense handlers run from a bare instruction ("Use present tense.") to narrower rule
    ''' explanations, so the grader can choose how much detail to give.
    ''' </summary>
    Public Sub UsePresentTense(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use present tense."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub PresentPerfecthaveorhas(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use a helping verb (e.g., have) with a past participle to show that something began in the past and affects the present (present perfect tense)."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub PresentProgressive(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Single quotes can sit inside a VB string literal unescaped; a double quote inside the
        ' text would have to be written as "" to keep the literal intact.
        Dim com As String = "Use present progressive tense (indicates that an action is happening now or for a period of time) here. It is associated with words like now or currently and phrases like 'this moment', 'this week', 'this month', or 'this year'."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub Progressiveonaregularbasis(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Present progressive tense is intended for use when an action is ongoing. Do not use it for situations where something occurs on a regular basis. Use present tense."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    ''' <summary>
    ''' This and the four spelling-rule handlers that follow each state one -ing formation rule with
    ''' an example word pair, such as run-running for a doubled final consonant.
    ''' </summary>
    Public Sub AddingforPresentParticiples(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Add an -ing to the base form of the word to form the present participle."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub endine(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "If the regular verb ends in -e remove the -e and add -ing to from the present participle (e.g., make-making)."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub vowelconsvowel(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "If the regular verb ends in consonant-vowel-consonant combination double the last consonant and add -ing to form the present participle (e.g., run-running)."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub endsinie(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "If the regular verb ends in -ie remove the -ie and add -ying to from the present participle (e.g., die-dying)."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub vowelconsvowelstressed(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The stressed and unstressed two-syllable cases give opposite advice, refer-referring
        ' doubling the consonant and visit-visiting not, so the grader must pick by the word's
        ' stress.
        Dim com As String = "If the regular verb of two or more syllables ends in a stressed consonant-vowel-consonant combination double the last consonant and add -ing to form the present participle (e.g., refer-referring)."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub vowelconsvowelunstressed(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "If the regular verb of two or more syllables ends in an unstressed consonant-vowel-consonant combination add -ing to form the present participle (e.g., visit-visiting). "

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub PresentPerfectProgressive(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use present perfect progressive tense to indicate that an action has been in progress and continues to continue at present (e.g., has been riding)."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub PresentorPossibleFuture(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' This and UnlikelyPresent cover conditional sentences. The first covers the likely case
        ' and the second the unlikely case, using would or could.
        Dim com As String = "If your if clause (conditional clause) verb form is in the present tense then your dependent clause must be in the present or future tense. "

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub UnlikelyPresent(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The text contains a single ellipsis character rather than three periods, and it is
        ' stored and inserted as that character.
        Dim com As String = "If the present conditional phrase is unlikely (e.g., If I could fly…) you should use would (to express a condition) or could (to express a possibility) preceding the dependent clause verb."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
#End Region

#Region "Past Tense"
    Public Sub UsePastTense(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use past tense."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub PastTenseAdded(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = " For simple past tense all verbs only have a single form. Add -ed to the end of the verb."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub PastTensewas(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' This and PastTensewere split the past forms of "be" by number, singular to "was" and
        ' plural to "were", so each message quotes one word.
        Dim com As String = " For the singular simple past tense form of be use 'was.'"

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub PastTensewere(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "For the plural simple past tense form of be use 'were.'"

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub PastTenseQuestions(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use 'did' before the subject and change the verb to its base form to create a past tense question."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub PastTensePastPerfectTense(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = " For past perfect tense use the standard verb with an ending of -ed preceded by the word 'had.' The subject and verb of a sentence must agree in number (i.e., singular or plural)."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub PastTenseImpossiblePast(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Unlike UnlikelyPresent, this message writes its ellipsis as spaced periods (". . ."),
        ' and the text keeps those periods as typed.
        Dim com As String = "In order to use impossible past conditional verb form use past perfect tense (e.g., If you had asked me . . .) in the if clause use a past participle preceded by would have in the dependent clause."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub PastTensePastProgressive(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use past progressive tense to indicate that an action was taken at a time in the past (e.g., was riding)."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub PastTenseNeedHelpingVerb(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' This message and PresentPerfecthaveorhas both name "have" as the helping verb, so the
        ' two remarks can overlap on the same error.
        Dim com As String = "The verb form in use (i.e., past participle) needs a helping verb (e.g., have)."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub PastTenseModalVerbFormsPast(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use a modal helping verb (indicates ability (e.g., could), obligation (e.g., had to), possibility (e.g., might have), or advice (e.g., should have) here."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub

#End Region

#Region "Future Tense"
    ''' <summary>
    ''' The future tense region has three handlers: the bare instruction, the "will" formation rule,
    ''' and future progressive.
    ''' </summary>
    Public Sub UseFutureTense(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use future tense."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub FutureTense(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "The subject and verb of a sentence must agree in number (i.e., singular or plural). For future tense use the standard verb form preceded by the word 'will.'"

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    ''' <summary>
    ''' Progressive messages exist for present, past and future, and each gives a "riding" example
    ''' with the matching helper ("has been", "was", "will be").
    ''' </summary>
    Public Sub FutureProgressive(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "Use future progressive tense to indicate that an action will be in progress in the future (e.g., will be riding)."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
#End Region
#End Region

    ' SPELLING ERRORS COMMENTS START HERE
#Region "Spelling Errors"
    ''' <summary>
    ''' The handler does not check spelling itself. The remark is added to whatever is selected, so
    ''' the selection should be the misspelled word.
    ''' </summary>
    Public Sub Spelling(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "This word is misspelled."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
#End Region

    ' WORD USAGE COMMENTS START HERE
#Region "Word Usage"
    ''' <summary>
    ''' This and EditTwoWords give opposite advice about word joining, chosen by the grader for the
    ''' selected text.
    ''' </summary>
    Public Sub EditOneWord(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "This should be one word."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub EditTwoWords(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim com As String = "This should be two words."

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
    Public Sub WrongWord(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The apostrophe in "isn’t" is a typographic (non-ASCII) character, so the source file's
        ' encoding must keep it intact for the comment to display correctly.
        Dim com As String = "Based on the context of the sentence, this isn’t the right word."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, com)
    End Sub
#End Region

#End Region
End Class
