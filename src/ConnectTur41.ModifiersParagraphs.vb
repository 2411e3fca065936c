' Ribbon button handlers for a Word add-in, each attaching one fixed piece of writing feedback to
' the text the user has selected. The feedback covers modifiers, topic and concluding sentences,
' paragraph breaks, organization, support, and illustration or narrative paragraphs. Every handler
' takes the same path: it reads the Comments collection and the Range from the current Selection,
' then passes that range and a hard-coded message to Comments.Add. No handler keeps state or calls
' another, so they can run in any order. Each click adds a new, separate comment, even when an
' identical remark already sits on the same text.
Imports Extensibility
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop
Imports CustomComments
Imports Microsoft.Office.Interop.Word


Partial Public Class ConnectTur41


    ''' <summary>
    ''' Matches the signature Office uses for ribbon button callbacks: one IRibbonControl argument
    ''' and no return value. Ribbon callbacks are resolved by method name, so the methods must stay
    ''' Public. Any rename must be matched wherever the button names its callback.
    ''' </summary>
    Public Sub ModifierAdjectiveafteralinkingverb(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Selection.Comments is only the entry point for Add here. The new comment goes into the
        ' document that holds the selection, not into a separate list owned by the add-in.
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        ' The range is read before Add runs, so the comment is anchored to exactly the text
        ' selected at the moment of the click.
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' Add returns the new Comment, which is not kept. Nothing here sets the author or
        ' initials, so Word fills them in from its own user settings.
        cmt.Add(rng, "Place the adjective(s) after the linking verb that is related to the noun.")
    End Sub

    Public Sub ModifierAdjectivesorder(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' The seven categories appear in the order the writer is told to follow (number first,
        ' type last). Rearranging them changes the advice itself, not just the wording.
        cmt.Add(rng, "When using two or more adjectives they should be ordered by: number, quality, size or shape, age, color, origin, and type.")
    End Sub

    ''' <summary>
    ''' The handler never inspects the selected word. The adverb advice is attached whether or not
    ''' the selection is actually a verb.
    ''' </summary>
    Public Sub ModifierAdverbly(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        cmt.Add(rng, "Modify this verb with an adverb. Adverbs can be created for most adjectives by simply adding -ly to the end.")
    End Sub

    ''' <summary>
    ''' Five handlers, from here through the dependent-clause one, share one message template and
    ''' differ in the grammatical unit they name. This word-level one says "the intended meaning",
    ''' while the other four say "your intended meaning". Edits meant to keep them parallel must
    ''' touch each string.
    ''' </summary>
    Public Sub ModifierMisplacedModiferword(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        cmt.Add(rng, "It is uncertain what this word is intended to describe (or modify). Rewrite the sentence so that the intended meaning is more clear.")
    End Sub

    ''' <summary>
    ''' Prepositional-phrase variant of the shared template. Only the noun phrase differs from the
    ''' handlers around it.
    ''' </summary>
    Public Sub ModifierMisplacedModiferprepositionalphrase(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        cmt.Add(rng, "It is uncertain what this prepositional phrase is intended to describe (or modify). Rewrite the sentence so that your intended meaning is more clear.")
    End Sub

    ''' <summary>
    ''' Present-participle variant. Its string differs from the past-participle handler below by a
    ''' single word, so keep the two in step when rewording either.
    ''' </summary>
    Public Sub ModifierMisplacedModiferpresentparticiple(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        cmt.Add(rng, "It is uncertain what this present participle phrase is intended to describe (or modify). Rewrite the sentence so that your intended meaning is more clear.")
    End Sub

    Public Sub ModifierMisplacedModiferpastparticiple(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        cmt.Add(rng, "It is uncertain what this past participle phrase is intended to describe (or modify). Rewrite the sentence so that your intended meaning is more clear.")
    End Sub

    ''' <summary>
    ''' Last of the misplaced-modifier set. A dependent clause is flagged with the same range-based
    ''' call, whether the selection spans the clause or just one word of it.
    ''' </summary>
    Public Sub ModifierMisplacedModiferdependentclause(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        cmt.Add(rng, "It is uncertain what this dependent clause is intended to describe (or modify). Rewrite the sentence so that your intended meaning is more clear.")
    End Sub

    ''' <summary>
    ''' Unlike the misplaced-modifier messages above, this text names the error type in parentheses.
    ''' The comment therefore stays understandable when read away from the button that created it.
    ''' </summary>
    Public Sub ModifierDanglingModifier(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        cmt.Add(rng, "This modifying phrase (i.e., dangling modifier) is not clearly connected with the rest of the sentence. Rewrite so that your intended meaning is more clear.")
    End Sub

    ''' <summary>
    ''' Start of the topic-sentence handlers. Each one posts a single sentence about the topic
    ''' sentence, whatever text is selected.
    ''' </summary>
    Public Sub ParagraphTopicSentenceIntroduce(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        cmt.Add(rng, "The topic sentence should introduce the topic of the paragraph.")
    End Sub

    Public Sub ParagraphTopicSentenceNeedControllingIdea(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' The literal ends with a space, and that space is passed to Add as part of the comment
        ' text.
        cmt.Add(rng, "The topic sentence should have a controlling idea. ")
    End Sub


    ''' <summary>
    ''' Paragraph-level remark that does not carry the Paragraph prefix used by nearby handlers. The
    ''' name is the binding key, so it must be used as spelled.
    ''' </summary>
    Public Sub MissingOrganizingSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        cmt.Add(rng, "This paragraph is missing an introductory/organizing sentence or two.")
    End Sub

    Public Sub SentenceOrder(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' The e.g. list is illustrative only. No ordering is checked; the handler just anchors the
        ' remark to the selection.
        cmt.Add(rng, "Sentences in a paragraph should be ordered systematically (e.g., compare and contrast, chronological, simple to complex, less important to more important, etc.).")
    End Sub

    Public Sub CommunicateOrder(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' Complements the sentence-order handler above. That one asks for an order; this one asks
        ' the writer to signal the order with transitional words.
        cmt.Add(rng, "Inform the reader of sentence organization with the use of transitional words (e.g., first or more important).")
    End Sub

    Public Sub ParagraphTopicSentenceMostGeneral(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' Together with the next handler, this covers two separate properties of a topic sentence:
        ' generality here, theme there.
        cmt.Add(rng, "The topic sentence should be the most general sentence in the paragraph.")
    End Sub

    Public Sub ParagraphTopicSentenceProvideParagraphTheme(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        cmt.Add(rng, "The controlling idea in the topic sentence should inform the user of the theme of the paragraph.")
    End Sub

    Public Sub RelateTopicSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' The one-idea rule is stated to the writer, not enforced. The comment is attached to
        ' whatever range is selected, whether one sentence or several paragraphs.
        cmt.Add(rng, "Each paragraph should address only one idea. The topic sentence and all other sentences within the paragraph should relate and address the same idea.")
    End Sub

    ''' <summary>
    ''' Posts the missing-topic-sentence remark. The selection marks where the writer should look,
    ''' since there is no existing sentence to highlight.
    ''' </summary>
    Public Sub ParagraphTopicSentenceNeedOne(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        cmt.Add(rng, "The paragraph is missing a topic sentence.")
    End Sub

    Public Sub ParagraphTopicSentenceIncomplete(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' Incomplete and unclear, in the next handler, are kept as separate buttons, so the writer
        ' gets one specific diagnosis per comment.
        cmt.Add(rng, "The topic sentence is incomplete.")
    End Sub

    Public Sub ParagraphTopicSentenceClarify(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        cmt.Add(rng, "The topic sentence is unclear.")
    End Sub

    ''' <summary>
    ''' This handler and the Broaden handler below give opposite advice. Callers choose the advice
    ''' only by which method they invoke, so each name must stay paired with its own text.
    ''' </summary>
    Public Sub ParagraphTopicSentenceNarrow(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        cmt.Add(rng, "Your controlling idea needs to be more specific.")
    End Sub

    Public Sub ParagraphTopicSentenceExpand(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' Asks for more content on the controlling idea. It differs from Narrow, which asks for a
        ' more specific idea rather than a longer one.
        cmt.Add(rng, "Expand on the controlling idea in the topic sentence.")
    End Sub

    Public Sub ParagraphTopicSentenceBroaden(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' Inverse of Narrow: tells the writer the controlling idea is too specific.
        cmt.Add(rng, "Your controlling idea is too specific.")
    End Sub

    ''' <summary>
    ''' Start of the concluding-sentence handlers. Like the topic-sentence set, each posts one fixed
    ''' sentence and nothing else.
    ''' </summary>
    Public Sub ParagraphConcludingSentenceNeedOne(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        cmt.Add(rng, "You need a concluding sentence here.")
    End Sub

    Public Sub ParagraphConcludingSentenceFinalObservation(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' The next two handlers offer different ways to end a paragraph: a prediction or a path
        ' forward. They are alternatives to this final-observation remark.
        cmt.Add(rng, "Conclude with an interesting final observation here.")
    End Sub

    Public Sub ParagraphConcludingSentencePrediction(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        cmt.Add(rng, "Conclude by suggesting an outcome that is supported by your paragraph.")
    End Sub

    Public Sub ParagraphConcludingSentencePathForward(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        cmt.Add(rng, "Conclude by suggesting a path forward.")
    End Sub

    Public Sub ParagraphConcludingSentenceFlow(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' Concerns the link to the following paragraph or section, which makes it fit a selection
        ' at a paragraph's end. The code anchors it wherever the selection is.
        cmt.Add(rng, "This last sentence should logically lead the reader to the next paragraph or section.")
    End Sub

    Public Sub ParagraphConcludingSentenceRestate(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' The message text is inserted exactly as written, so any punctuation change here shows
        ' directly in new comments.
        cmt.Add(rng, "The concluding sentence should restate the main idea of the paragraph")
    End Sub

    Public Sub ParagraphConcludingSentenceInterpretation(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        cmt.Add(rng, "The concluding sentence should summarize the significance of your interpretation.")
    End Sub

    ''' <summary>
    ''' The method name is the binding key and is used as spelled. The message starts with a
    ''' two-word label before explaining the rule.
    ''' </summary>
    Public Sub ParagraphConcludingNothinNew(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        cmt.Add(rng, "New information. A conclusion should not present data that is not introduced and discussed in the paper's introduction and body.")
    End Sub

    Public Sub NewParagraph(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' Opposite of the next handler. One asks for a paragraph break at the selection, the other
        ' asks to merge into the previous paragraph.
        cmt.Add(rng, "This sentence should be a new paragraph.")
    End Sub

    Public Sub NoNewParagraph(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' Asks the writer to join the selected sentence to the preceding paragraph, instead of
        ' only removing a break.
        cmt.Add(rng, "This sentence should not begin a new paragraph. Combine and integrate this into the previous paragraph to make the organization clearer and more logical.")
    End Sub

    Public Sub ParagraphTooLong(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' "Excessively long" is left to the writer's judgement. Nothing here measures paragraph
        ' length.
        cmt.Add(rng, "In most writing, excessively long paragraphs should be avoided.")
    End Sub

    Public Sub ParagraphTooShort(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' The four-sentence threshold exists only in the message text. No sentence counting
        ' happens, so a two-sentence and a six-sentence selection get the same comment.
        cmt.Add(rng, "Avoid short paragraphs (i.e., less than four sentences). Reserve the use of short paragraphs for introductions, conclusions, and lists.")
    End Sub


    Public Sub OffFocus(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' The apostrophe in "isn’t" is a typographic character, not plain ASCII. The source
        ' encoding has to preserve it for the comment to display correctly.
        cmt.Add(rng, "This part of the paper isn’t clearly related to your stated topic. Revise or remove this section to increase the clarity and strength of the text.")
    End Sub

    Public Sub StateEarlier(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' Paired with StateLater below. The two give opposite placement advice and differ by one
        ' word.
        cmt.Add(rng, "This should be introduced earlier in the paper.")
    End Sub

    Public Sub StateLater(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' The direction of the advice is fixed by which handler is called. The selection's
        ' position in the document is never examined.
        cmt.Add(rng, "This should be introduced later in the paper.")
    End Sub

    Public Sub ConnectionUnclear(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' The shortest organization remark. It points at a gap between ideas without prescribing a
        ' remedy.
        cmt.Add(rng, "The connection between these ideas is unclear.")
    End Sub

    Public Sub AbruptChange(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' Offers two remedies, a new paragraph or a transition, so it overlaps the NewParagraph
        ' and CommunicateOrder messages. It is still a distinct button.
        cmt.Add(rng, "Abrupt change of focus or topic. Need to start a new paragraph or insert transitional word, phrase or clause.")
    End Sub

    Public Sub Sequencing(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' Concerns order between paragraphs, where SentenceOrder concerns order within one.
        cmt.Add(rng, "This paragraph does not logically follow from the previous one.")
    End Sub

    Public Sub NotReallyNew(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' Flags repetition presented as new information. The earlier mention is not located or
        ' linked; only the selected text gets the comment.
        cmt.Add(rng, "This information is presented here as if it were new, which it is not (it was mentioned previously).")
    End Sub

    Public Sub MoreDetail(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' The first of several requests for more material. MoreSupport and BetterSupport below
        ' concern evidence rather than explanation.
        cmt.Add(rng, "Add additional detail to more fully explain or support this line of thought.")
    End Sub

    Public Sub EaseIntoDifficult(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' The longest message here, with three sentences posted as one comment. All of it lands on
        ' the single selected range.
        cmt.Add(rng, "Allow the reader to ease into new information and tough subject matter within the paper. Start the paragraph with familiar information and then slowly introduce the detail and unfamiliar information. Always assume the reader is not as familiar with the subject as the writer.")
    End Sub

    ''' <summary>
    ''' The method name is used exactly as spelled. Any ribbon binding must match this spelling, not
    ''' a corrected one.
    ''' </summary>
    Public Sub InrodcutoryParagraph(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        cmt.Add(rng, "This section needs an introductory paragraph to help guide the reader. Introduce the key terms of this section to the reader.")
    End Sub

    Public Sub OrganizeTime(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' First of three organizing-scheme handlers: by time, by space, and by importance. They
        ' are alternatives, and the code does not check which one fits.
        cmt.Add(rng, "Organize your ideas in paragraph chronologically (i.e., in the order that they occurred).")
    End Sub

    Public Sub Organizespatially(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' Spatial variant of the organizing trio. It uses e.g. where the chronological one uses
        ' i.e.
        cmt.Add(rng, "Organize your ideas in this paragraph spatially (e.g., lowest to highest).")
    End Sub

    Public Sub OrganizeImportance(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' Importance variant. Its example runs from most to least important, the reverse of the
        ' less-to-more example in SentenceOrder.
        cmt.Add(rng, "Organize your ideas in order of importance (e.g., most important to least important).")
    End Sub

    Public Sub SupportMainPoints(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' Asks for support from the literature for every main point. MoreSupport below asks only
        ' for more support within the paragraph.
        cmt.Add(rng, "Every main point should have direct support from the literature.")
    End Sub

    Public Sub MoreSupport(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        cmt.Add(rng, "The paragraph needs more support for your point.")
    End Sub

    Public Sub BetterSupport(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' The literal ends with a trailing space, which becomes part of the stored comment text.
        cmt.Add(rng, "There are better supports for your argument. ")
    End Sub

    Public Sub Revise(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' The most general remark in the set. It names no specific problem and suits any
        ' section-level selection.
        cmt.Add(rng, "This section should be revised further.")
    End Sub

    ''' <summary>
    ''' Start of the five illustration-paragraph handlers. Each one posts a single rule about
    ''' examples.
    ''' </summary>
    Public Sub ParagraphTypeIllustrationTopicSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        cmt.Add(rng, "The topic sentence of an illustration paragraph either makes a statement or introduces the illustration(s).")
    End Sub

    Public Sub ParagraphTypeIllustrationSeries(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' Series versus single example. This handler asks for several examples, while the next one
        ' asks for just one.
        cmt.Add(rng, "You should use a series of examples to support your topic.")
    End Sub

    Public Sub ParagraphTypeIllustrationNeed(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        cmt.Add(rng, "You should use an example here to illustrate your point.")
    End Sub

    Public Sub ParagraphTypeIllustrationExtendedExample(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' Asks for one example to be extended, as distinct from adding more examples as in the
        ' series handler.
        cmt.Add(rng, "Extend this example to help illustrate your point.")
    End Sub

    Public Sub ParagraphTypeIllustrationLogicalOrder(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' The i.e. list matches the three schemes offered by the OrganizeTime, Organizespatially
        ' and OrganizeImportance handlers.
        cmt.Add(rng, "Arrange your examples in logical order (i.e., time, importance, or space).")
    End Sub

    ''' <summary>
    ''' Start of the seven narrative-paragraph handlers, which share the same anchoring call as
    ''' every other handler.
    ''' </summary>
    Public Sub ParagraphTypeNarrativeTopicSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        cmt.Add(rng, "The topic sentence of the first paragraph of a story should introduce that story.")
    End Sub

    Public Sub ParagraphTypeNarrativeFirstPerson(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' First-person and third-person advice live in separate handlers, so the writer gets only
        ' the one that applies.
        cmt.Add(rng, "Use first person (I or we) when telling an autobiographical story.")
    End Sub

    Public Sub ParagraphTypeNarrativeThirdPerson(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        cmt.Add(rng, "Use third person (he, she, it or they) when you are telling a story that does not pertain to your own experience.")
    End Sub

    Public Sub ParagraphTypeNarrativeChronological(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' Repeats the chronological rule of OrganizeTime, but scoped to narrative paragraphs.
        cmt.Add(rng, "A narrative paragraph should be arranged chronologically within context (i.e. the order the events occurred).")
    End Sub

    Public Sub ParagraphTypeNarrativeInteresting(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' Visual Basic string literals have no backslash escapes, so "and\or" reaches the comment
        ' exactly as typed, backslash included.
        cmt.Add(rng, "A narrative paragraph should be meaningful and\or interesting to the reader.")
    End Sub

    Public Sub ParagraphTypeNarrativeStayFocused(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' Focus rule for narrative episodes: one place, and the same participants throughout.
        cmt.Add(rng, "Generally, keep a single episode in one geographical location, with a consistent participant, or set of participants.")
    End Sub

    Public Sub ParagraphTypeNarrativeDramatic(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim cmt As Microsoft.Office.Interop.Word.Comments = Me.applicationObject.Selection.Comments
        Dim rng As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' Last handler in the class. It posts the longest narrative remark, with two suggested
        ' techniques, as a single comment.
        cmt.Add(rng, "Use effective grammatical ways to signal a story climax or rising tension, such as the historical present (i.e., using present tense in a historical event) and shorter clauses.")
    End Sub
End Class
