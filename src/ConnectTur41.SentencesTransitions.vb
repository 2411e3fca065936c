' Supplies Word ribbon button handlers that attach fixed writing feedback to a student's text.
' Each handler reads the current selection in the running Word session and adds a review comment
' with a canned message over that range. The handlers share one piece of state, the class's
' applicationObject field, which must already hold the Word Application before any button is
' clicked. No handler reads its control argument, inspects the selected text or keeps state
' between clicks, so buttons can be pressed in any order and repeatedly, each click adding another
' comment.
Option Strict On
Imports System
Imports Extensibility
Imports System.Runtime.InteropServices
Imports CustomComments
Imports Microsoft.Office
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Word
Partial Public Class ConnectTur41
#Region "Report Writing Ribbon Buttons"
    ''' <summary>
    ''' The comment is anchored to Selection.Range, so it spans whatever the user highlighted. The
    ''' Comment object that Comments.Add returns is not used.
    ''' </summary>
    Public Sub verbformGerunds(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
            "This verb should be followed by a second verb with -ing added. ")
    End Sub
    ''' <summary>
    ''' The control argument is required by the ribbon callback signature. It would identify which
    ''' button fired, but it is ignored here because each button has its own handler.
    ''' </summary>
    Public Sub verbformPrepositions(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
            "If the object of a preposition is a verb and that preposition immediately follows a verb add -ing to the prepositional verb.")
    End Sub

    ''' <summary>
    ''' Public visibility and the exact method name matter, because the ribbon binds button actions
    ''' to handlers by name. Renaming this method means changing the button's action entry as well.
    ''' </summary>
    Public Sub Flow(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
            "This passage is choppy. Rewrite to improve the flow for clarity.")
    End Sub

    ''' <summary>
    ''' Selection is read fresh on every click, so the comment lands wherever the cursor or
    ''' highlight sits in the active document at that moment.
    ''' </summary>
    Public Sub SentenceUnclear(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
            "Unclear. Rewrite so that your intended meaning is more apparent to the reader.")
    End Sub
    ''' <summary>
    ''' Any selection length works. With nothing highlighted, the range is just the insertion point,
    ''' and Word attaches the comment there.
    ''' </summary>
    Public Sub Filler(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
            "The selected text is filler that adds to the length of your paper without adding sufficient value. Remove it and/or rewrite this portion of your paper.")
    End Sub
    ''' <summary>
    ''' The message is passed as a String. Under Option Strict it widens implicitly to the Object
    ''' parameter that the interop Add method declares, so no cast is needed.
    ''' </summary>
    Public Sub Redundant(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
            "This text is repetitive, as you have previously made this point.")
    End Sub
    ''' <summary>
    ''' The wording lives only in this literal. Editing it changes what future clicks insert, but
    ''' comments already saved in documents keep their old text.
    ''' </summary>
    Public Sub VarySentence(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
            "Using the same sentence structure over and over throughout a paper makes it a chore to read and can weaken the effectiveness of the text.")
    End Sub
    ''' <summary>
    ''' Nothing counts repeated words. The button only labels whatever span the user chose.
    ''' </summary>
    Public Sub VaryVocabulary(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
            "Frequent repetition of similar words weakens prose and discourages people from reading to the end of an essay. Use a wider variety of words to effectively convey intent and increase the readability of the text.")
    End Sub
    ''' <summary>
    ''' Both sentence-opening suggestions (this adverb handler and the prepositional-phrase handler
    ''' after it) begin with the same "Vary sentence structure." lead. Keep the two in step if that
    ''' phrasing changes.
    ''' </summary>
    Public Sub VaryUseAdverb(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
            "Vary sentence structure. Begin this sentence with an adverb and set it off with a comma (e.g., Eventually).")
    End Sub
    ''' <summary>
    ''' The example ends with a single non-ASCII ellipsis character. The source must stay in an
    ''' encoding that preserves it, or the inserted comment shows a garbled symbol.
    ''' </summary>
    Public Sub VaryPrepositionalPhrase(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
            "Vary sentence structure. Begin this sentence with an prepositional phrase and set it off with a comma (e.g., In the last year, …).")
    End Sub
    ''' <summary>
    ''' This is the shortest message in the group and carries no example. Sentence length is flagged
    ''' by the user, never measured by the code.
    ''' </summary>
    Public Sub VarySentenceLength(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
            "Vary sentence length.")
    End Sub
    ''' <summary>
    ''' Like the other handlers, this one does not check whether a selection exists first. It relies
    ''' on Word always exposing a Selection with a Range.
    ''' </summary>
    Public Sub ConfusingLongSentence(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
            "Make sure when writing that the sentence is not so long and wordy that the main point is lost. Complex sentences often strengthen a paper, but only when they convey the point clearly.")
    End Sub
    ''' <summary>
    ''' The note addresses subject–verb connection only as text. No grammar analysis of the selected
    ''' range happens.
    ''' </summary>
    Public Sub ConfusingSubject(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
            "The subject of your sentence should be easy to understand and clearly connected to the verb. It may help to reorganize the sentence in such a way that relationship between the subjects and verbs is clear.")
    End Sub
    ''' <summary>
    ''' Handlers are independent. Adding this comment and then another from a different button on
    ''' the same range produces two separate comments.
    ''' </summary>
    Public Sub InterruptingThought(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
            "When a sentence contains an interrupting thought that separates the subject and the verb it can be hard for the reader to grasp the main point of the sentence. Try rearranging the sentence so the interrupting thought is at the beginning or end of the sentence.")
    End Sub
    ''' <summary>
    ''' This literal is long, but Word comments accept text of this size, so it is passed whole
    ''' rather than split.
    ''' </summary>
    Public Sub MissingStrongVerbs(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
            "When a sentence is worded in such a way that the verbs are weak it makes the sentence weak. To strengthen the sentence, erase weak verbs and use the nouns in the sentence to create new strong verbs. Strong verbs are common verbs that change their stem spelling (i.e. do not end in -ed) in the simple past tense and past participle forms (e.g., sing-sang-sung or arise-arose-arisen).")
    End Sub
    ''' <summary>
    ''' Flags unsupported claims. The message is fixed and does not refer to any citation in the
    ''' document.
    ''' </summary>
    Public Sub Evidence(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
            "You have yet to discuss the evidence or cite any works that support this assertion.")
    End Sub
    ''' <summary>
    ''' The example lists are wrapped in single quotes inside the double-quoted literal. That needs
    ''' no escaping in Visual Basic, unlike embedded double quotes, which would have to be doubled.
    ''' </summary>
    Public Sub Parallel(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
            "Use parallel grammatical structure in this list, such that each item is a verb or a noun or a phrase, e.g., 'eggs, bacon and toast' or 'jumping, riding and sitting.'")
    End Sub

    ''' <summary>
    ''' This is a general "combine sentences" note. The coordinating-conjunction handlers that
    ''' follow are specific variants naming the joining word.
    ''' </summary>
    Public Sub Combine(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
            "It would be more effective to combine these sentences. Combine and rewrite.")
    End Sub
    ''' <summary>
    ''' One handler per joining mark keeps every button parameter-free. The trailing space inside
    ''' the literal is stored in the comment as is.
    ''' </summary>
    Public Sub coordinatingconjsemicolon(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
                "Combine these two ideas into a single sentence using ';.' ")
    End Sub
    ''' <summary>
    ''' The and, but, for, nor, or, so and yet handlers share one message pattern and differ only in
    ''' the conjunction named. A wording change to the pattern has to be repeated in each.
    ''' </summary>
    Public Sub coordinatingconjand(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
                "Join these two ideas by combining them into a single sentence using 'and.' ")
    End Sub
    ''' <summary>
    ''' Same anchoring as its siblings: the comment covers the selected span, ideally the two ideas
    ''' to be joined.
    ''' </summary>
    Public Sub coordinatingconjbut(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
                           "Contrast these two ideas by combining them into a single sentence using 'but.' ")
    End Sub
    ''' <summary>
    ''' From this handler on, the conjunction messages add a second sentence explaining what the
    ''' word signals, here a reason.
    ''' </summary>
    Public Sub coordinatingconjfor(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
                "Combine these two ideas into a single sentence using 'for.' This will strengthen the relationship between the two ideas. The conjunction 'for' is used when one idea gives the reason for the other idea.")
    End Sub
    ''' <summary>
    ''' Uses the same three-sentence structure as the for handler, with the explanation describing a
    ''' negative idea.
    ''' </summary>
    Public Sub coordinatingconjnor(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
               "Combine these two ideas into a single sentence using 'nor.' This will strengthen the relationship between the two ideas. The conjunction 'nor' is used to indicate a negative idea.")
    End Sub
    ''' <summary>
    ''' Explains the conjunction as offering a choice or alternative.
    ''' </summary>
    Public Sub coordinatingconjor(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
               "Combine these two ideas into a single sentence using 'or.' This will strengthen the relationship between the two ideas. The conjunction 'or' is used to provide a choice or offer an alternative.")
    End Sub
    ''' <summary>
    ''' Explains the conjunction as showing a causal link.
    ''' </summary>
    Public Sub coordinatingconjso(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
                "Combine these two ideas into a single sentence using 'so.' This will strengthen the relationship between the two ideas. The conjunction 'so' is used to show a causal relationship between two ideas.")
    End Sub
    ''' <summary>
    ''' This is the last of the coordinating-conjunction set. It explains the word as introducing a
    ''' surprising idea.
    ''' </summary>
    Public Sub coordinatingconjyet(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
                 "Combine these two ideas into a single sentence using 'yet.' This will strengthen the relationship between the two ideas. The conjunction 'yet' is used to introduce a surprising idea.")
    End Sub
    ''' <summary>
    ''' Opens the complex-sentence group. This one suggests relative pronouns rather than a
    ''' subordinating conjunction.
    ''' </summary>
    Public Sub ComplexRelativePronouns(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
                                    "Relative pronouns that introduce dependent clauses can be used to create complex sentences. Use 'who, whom, whoever, whomever, that, which, or whose' to provide additional information about a person.)")
    End Sub
    ''' <summary>
    ''' This is a one-sentence placement hint, unlike the longer definitional messages that follow.
    ''' </summary>
    Public Sub ComplexSubject(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
               "In a complex sentence it is common to put the subject of the sentence after the subordinator.")
    End Sub
    ''' <summary>
    ''' The complex-sentence handlers from here to the time variant repeat the same opening
    ''' definition of independent and dependent clauses verbatim. Edits to that definition must be
    ''' made in every literal.
    ''' </summary>
    Public Sub complexSubordinatingConjunction(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
               "A complex sentence has a complete (i.e., can stand alone (subject, verb, and complete idea)) independent clause and an incomplete (i.e., subject and verb only) dependent clause connected by a subordinating conjunction. Use a subordinating conjunction to create a complex sentence here.")
    End Sub
    ''' <summary>
    ''' Differs from its neighbours only in the final sentence, which names the result-type
    ''' subordinators.
    ''' </summary>
    Public Sub complexResult(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
               "A complex sentence has a complete (i.e., can stand alone (subject, verb, and complete idea)) independent clause and an incomplete (i.e., subject and verb only) dependent clause. Use a subordinating conjunction that suggests enabling a result (e.g., 'as, because, since, so that') to create a complex sentence here.")
    End Sub
    ''' <summary>
    ''' The final sentence names the subordinators that express conditions.
    ''' </summary>
    Public Sub complexDependency(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
               "A complex sentence has a complete (i.e., can stand alone (subject, verb, and complete idea)) independent clause and an incomplete (i.e., subject and verb only) dependent clause. Use a subordinating conjunction that suggests dependency of conditions (e.g., 'as long as, even if, if, so that, unless, etc.') to create a complex sentence here.")
    End Sub
    ''' <summary>
    ''' The final sentence names the contrast subordinators.
    ''' </summary>
    Public Sub complexContrast(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
               "A complex sentence has a complete (i.e., can stand alone (subject, verb, and complete idea)) independent clause and an incomplete (i.e., subject and verb only) dependent clause. Use a subordinating conjunction that suggests contrast (e.g., 'although, though, even though, where as, etc.,') to create a complex sentence here.")
    End Sub
    ''' <summary>
    ''' The final sentence names the conclusion words.
    ''' </summary>
    Public Sub complexConclusion(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
              "A complex sentence has a complete (i.e., can stand alone (subject, verb, and complete idea)) independent clause and an incomplete (i.e., subject and verb only) dependent clause. Use a subordinating conjunction that suggests conclusion (e.g., 'finally or eventually) to create a complex sentence here.")
    End Sub
    ''' <summary>
    ''' This is the last complex-sentence variant. Its final sentence names the time subordinators.
    ''' </summary>
    Public Sub complexTime(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
              "A complex sentence has a complete (i.e., can stand alone (subject, verb, and complete idea)) independent clause and an incomplete (i.e., subject and verb only) dependent clause. Use a subordinating conjunction that suggests timing (e.g., 'after, before, since, until, when, whenever, while, etc.') to create a complex sentence here.")
    End Sub
    ''' <summary>
    ''' This bare run-on label is the base message. The next four handlers extend it with a specific
    ''' remedy.
    ''' </summary>
    Public Sub Runon(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
              "This is a run-on sentence.")
    End Sub
    ''' <summary>
    ''' Each run-on variant repeats the base sentence first, so a reader of a single comment still
    ''' sees the diagnosis.
    ''' </summary>
    Public Sub RunOnTwoSentences(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
             "This is a run-on sentence. Break up into two or more sentences.")
    End Sub
    ''' <summary>
    ''' Offers the subordinator remedy. The coordinator handler below lists the matching
    ''' coordinating words.
    ''' </summary>
    Public Sub RunonAddSubordinator(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
             "This is a run-on sentence. Rewrite by adding a subordinator (e.g., after, although, as, because, before, since, when, while, whereas, etc.).")
    End Sub

    ''' <summary>
    ''' This list covers the seven coordinating conjunctions, with the same words as the
    ''' coordinatingconj handlers above.
    ''' </summary>
    Public Sub RunonAddCoordinator(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
             "This is a run-on sentence. Rewrite by adding a coordinator (e.g., for, and, nor, but, or, yet, so, etc.).")
    End Sub
    ''' <summary>
    ''' This is the shortest remedy variant. It pairs with the semicolon handler in the coordination
    ''' group.
    ''' </summary>
    Public Sub RunonAddSemicolon(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
             "This is a run-on sentence. Rewrite by adding a semicolon.")
    End Sub
    ''' <summary>
    ''' This general fragment note is followed by variants keyed to what is missing (subject, verb,
    ''' or independence) and to the remedy (combine or add).
    ''' </summary>
    Public Sub SentenceFragment(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
             "This is a sentence fragment. Rewrite to ensure that the sentence has both a subject and verb and is a complete thought.")
    End Sub
    ''' <summary>
    ''' Combine variant for a missing subject. The next handler is the add-subject alternative.
    ''' </summary>
    Public Sub SentenceFragmentMissingSubjectCombine(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
             "This sentence is missing a subject. Combine with a related sentence.")
    End Sub
    ''' <summary>
    ''' Only the second sentence differs from the combine variant above.
    ''' </summary>
    Public Sub SentenceFragmentMissingSubjectAddSubject(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
                        "This sentence is missing a subject. Add a subject to make a complete sentence.")
    End Sub
    ''' <summary>
    ''' Verb counterpart of the missing-subject pair, following the same combine-then-add order.
    ''' </summary>
    Public Sub SentenceFragmentMissingVerbCombine(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
                       "This sentence is missing a verb. Combine with a related sentence.")
    End Sub
    ''' <summary>
    ''' Add-verb alternative to the previous handler.
    ''' </summary>
    Public Sub SentenceFragmentMissingVerbAddVerb(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
                       "This sentence is missing a verb. Add a verb to make a complete sentence.")
    End Sub
    ''' <summary>
    ''' Despite the handler's name, the message does not mention dependent clauses. It only says the
    ''' text is incomplete.
    ''' </summary>
    Public Sub SentenceFragmentDependentClauseCombine(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
            "This is not a complete sentence. Combine with a related sentence.")
    End Sub
    ''' <summary>
    ''' This is the rewrite counterpart to the combine variant above, the last of the fragment set.
    ''' </summary>
    Public Sub SentenceFragmentDependentClauseRewrite(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
            "This is not a complete sentence. Rewrite to ensure that it is a complete idea.")
    End Sub
    ''' <summary>
    ''' This general transition prompt is followed by a weak-transition note and then one handler
    ''' per transition category.
    ''' </summary>
    Public Sub Transition(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
            "Include a transition for greater clarity (e.g. likewise, for example, in contrast, accordingly).")
    End Sub

    ''' <summary>
    ''' This message names no specific transition words, unlike the category handlers after it.
    ''' </summary>
    Public Sub TransitionWeak(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
            "Your transitional statement is missing or is too weak.")
    End Sub
    ''' <summary>
    ''' The category handlers share the lead "Use a transitional expression that communicates…" and
    ''' differ in the category and example list.
    ''' </summary>
    Public Sub transitionAddition(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
                  "Use a transitional expression that communicates addition here (e.g., also, further, furthermore, moreover, in addition, additionally, besides, again, equally important, first, finally).")
    End Sub
    ''' <summary>
    ''' The method name is used exactly as the ribbon binding requires, so its spelling must stay
    ''' matched to the button definition.
    ''' </summary>
    Public Sub transitionComparsion(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
                        "Use a transitional expression that communicates comparison here (e.g., 'likewise, similarly, in the same way, in a like manner, etc.'). ")
    End Sub
    ''' <summary>
    ''' The example list repeats "otherwise". The literal is inserted exactly as written.
    ''' </summary>
    Public Sub transitionContrast(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
                          "Use a transitional expression that communicates contrast or abrupt change here (e.g., 'although, yet, however, in contrast, instead, nevertheless, otherwise, notwithstanding, still, otherwise, etc.'). ")
    End Sub
    ''' <summary>
    ''' Offers time transitions. The trailing space after the closing parenthesis becomes part of
    ''' the comment.
    ''' </summary>
    Public Sub transitionTime(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
                        "Use a transitional expression that communicates time here (e.g., 'after a few days, afterward, at last, at length, before, between, finally, immediately, in the meantime, later, meanwhile, next, soon, then, while, etc.'). ")
    End Sub
    ''' <summary>
    ''' Same pattern as the other category handlers, here for purpose.
    ''' </summary>
    Public Sub transitionPurpose(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
                        "Use a transitional expression that communicates purpose here (e.g., 'all things considered, for this purpose, to this end, with this in mind, with this object, etc.'). ")
    End Sub
    ''' <summary>
    ''' Same pattern as the other category handlers, here for place.
    ''' </summary>
    Public Sub transitionPlace(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
                                    "Use a transitional expression that communicates place here (e.g., 'adjacent to, below, beneath, beside, between, beyond, farther, here, nearby, nearer, on the opposite side, etc.'). ")
    End Sub
    ''' <summary>
    ''' Same pattern as the other category handlers, here for result.
    ''' </summary>
    Public Sub transitionResult(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
                                    "Use a transitional expression that communicates result here (e.g., 'accordingly, as a result, because, consequently, for this reason, hence, so then, therefore, thereupon, thus, etc.'). ")
    End Sub
    ''' <summary>
    ''' Same pattern as the other category handlers, here for example.
    ''' </summary>
    Public Sub transitionExample(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
                                    "Use a transitional expression that communicates example here (e.g., 'for example, for instance, an instance of this, this can be seen in, etc.'). ")
    End Sub
    ''' <summary>
    ''' Same pattern as the other category handlers, here for summary.
    ''' </summary>
    Public Sub transitionSummary(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
                                    "Use a transitional expression that communicates summary here (e.g., 'as has been noted, finally, in brief, in closing, in conclusion, in essence, in other words, in short, in summary, on the whole, to conclude, to sum up). ")
    End Sub
    ''' <summary>
    ''' This is the last transition category, covering emphasis.
    ''' </summary>
    Public Sub transitionEmphasis(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
                                    "Use a transitional expression that communicates emphasis here (e.g., 'basically, essentially, indeed, truly, undeniably, etc.). ")
    End Sub

    ''' <summary>
    ''' This is the only modifier-placement handler in this region. Like every handler here, it adds
    ''' one comment per click and leaves the document text itself unchanged.
    ''' </summary>
    Public Sub ModifierAdjectivebeforethenoun(ByVal control As IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, _
            "Place the adjective(s) before the noun that it is meant to describe.")
    End Sub
#End Region
End Class
