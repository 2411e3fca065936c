' Supplies ribbon button handlers that put ready-made writing feedback into a Word document as
' review comments. Every handler reads the current Selection through the class's
' applicationObject, takes its Range, and passes that range with one fixed string to Comments.Add,
' so the remark is anchored to whatever the user had selected at the moment of the click. The
' handlers keep no state of their own and need no call order; applicationObject is the only thing
' they share with the rest of the class. They are grouped by paragraph type (narrative,
' descriptive, process, definition, argument, classification, compare-contrast, cause-effect), and
' one more handler gives a citation remark.
Imports System
Imports Extensibility
Imports System.Runtime.InteropServices
Imports office = Microsoft.Office.Core
Imports Microsoft.Office.Interop.Word
Imports CustomComments


Partial Public Class ConnectTur41

    ''' <summary>
    ''' Office resolves ribbon onAction callbacks by method name, with a single IRibbonControl
    ''' argument, so renaming this Sub or changing its parameter list cuts it off from any ribbon
    ''' control whose markup names it; the same holds for every handler below.
    ''' </summary>
    Public Sub ParagraphTypeNarrativePointinTime(ByVal control As Microsoft.Office.Core.IRibbonControl)

        ' Selection.Range is read when the button is pressed, so the comment spans exactly the
        ' text selected then. Nothing looks for existing comments, so pressing the button twice on
        ' the same selection adds two identical comments.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use short-duration punctiliar (point-in-time) verbs in the main clauses that record the primary plot line.")

    End Sub

    ''' <summary>
    ''' This is the umbrella remark for the six handlers that follow (Who, What, When, Where, Why,
    ''' How). Each of those raises one of these questions on its own, so a reviewer can flag the
    ''' whole set here or point at a single missing element with one of them.
    ''' </summary>
    Public Sub ParagraphTypeNarrativeComponents(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "A narrative paragraph should answer most of the following: who, what, when, where, why, and how?")

    End Sub

    Public Sub ParagraphTypeNarrativeWho(ByVal control As Microsoft.Office.Core.IRibbonControl)

        ' The text goes into the comment verbatim, so editing this literal changes what every
        ' later comment from this button says; comments already in documents keep their old
        ' wording.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Who is this about?")

    End Sub

    Public Sub ParagraphTypeNarrativeWhat(ByVal control As Microsoft.Office.Core.IRibbonControl)

        ' Unlike its sibling handlers, this one gives an instruction rather than asking a
        ' question. The anchored range is the only pointer to which event needs more detail.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Add more detail about what happened.")

    End Sub

    Public Sub ParagraphTypeNarrativeWhen(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When did this take place?")

    End Sub

    Public Sub ParagraphTypeNarrativeWhere(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Where did this happen?")

    End Sub

    Public Sub ParagraphTypeNarrativeWhy(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Why did this happen?")

    End Sub

    Public Sub ParagraphTypeNarrativeHow(ByVal control As Microsoft.Office.Core.IRibbonControl)

        ' Under the How name, the inserted text asks about the events that led to the outcome.
        ' This is the form in which the how question from ParagraphTypeNarrativeComponents reaches
        ' the writer.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "What were the events that caused this to take place?")

    End Sub

    ''' <summary>
    ''' Opens the descriptive group (TopicSentence, Impression, Unclear, ConcreteDetails, Vivid,
    ''' Specific, Senses); the group works the same way as the narrative handlers above and differs
    ''' only in the strings it inserts.
    ''' </summary>
    Public Sub ParagraphTypeDescriptiveTopicSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The topic sentence of a descriptive paragraph needs to create an overall impression of the subject.")

    End Sub

    Public Sub ParagraphTypeDescriptiveImpression(ByVal control As Microsoft.Office.Core.IRibbonControl)

        ' Impression and Unclear sit close together but say different things: this one says the
        ' passage leaves no impression at all, while ParagraphTypeDescriptiveUnclear says an
        ' impression exists but its intended takeaway is not clear.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This passage does not leave an impression on the reader. Be more descriptive.")

    End Sub

    Public Sub ParagraphTypeDescriptiveUnclear(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "It is unclear what overall impression the reader should take away from this passage.")

    End Sub

    Public Sub ParagraphTypeDescriptiveConcreteDetails(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Include concrete details in your description.")

    End Sub

    Public Sub ParagraphTypeDescriptiveVivid(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use more vivid language here.")

    End Sub

    Public Sub ParagraphTypeDescriptiveSpecific(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use more specific language here.")

    End Sub

    Public Sub ParagraphTypeDescriptiveSenses(ByVal control As Microsoft.Office.Core.IRibbonControl)

        ' The parentheses, e.g. and commas are literal text. VB string literals have no escape
        ' sequences, so only a doubled quote mark would need special handling inside this string.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Good descriptive writing takes advantage of the physical senses or sensory details (e.g., sight, sound, smell, touch, or taste) to describe the subject.")

    End Sub

    Public Sub ParagraphTypeProcessTopicSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)

        ' The literal ends with a space, and Comments.Add stores it as part of the comment text.
        ' It does not affect the anchor range.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The topic sentence of a process paragraph needs to indicate the process and what the reader will understand or be able to do. ")

    End Sub

    Public Sub ParagraphTypeProcessSteps(ByVal control As Microsoft.Office.Core.IRibbonControl)

        ' VB treats the backslash as an ordinary character, so and\or shows up in the comment
        ' exactly as typed here.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "A process paragraph should emphasize the steps of the process rather than examples and\or illustrations.")

    End Sub

    Public Sub ParagraphTypeProcessStepMissing(ByVal control As Microsoft.Office.Core.IRibbonControl)

        ' The remark does not name the missing step. The only hint at where the gap lies is the
        ' range the comment is anchored to.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "You left out a step in the process.")

    End Sub

    Public Sub ParagraphTypeProcessOtherMaterials(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Be sure to include all the materials necessary for the reader to understand and\or complete the process.")

    End Sub

    Public Sub ParagraphTypeProcessTransitions(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Make use of transitional phrases to communicate order.")

    End Sub

    ''' <summary>
    ''' Opens the definition group. Synonym, Category and Negation below offer three different ways
    ''' of defining the term, and Time and Place give two matching cautions.
    ''' </summary>
    Public Sub ParagraphTypeDefinitionTopicSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The topic sentence for a definition paragraph should introduce and provide a clear definition of the term of interest.")

    End Sub

    Public Sub ParagraphTypeDefinitionOrder(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use emphatic order in a definition paragraph.")

    End Sub

    Public Sub ParagraphTypeDefinitionSynonym(ByVal control As Microsoft.Office.Core.IRibbonControl)

        ' Synonym, Category and Negation use parallel wording that ends in "to define this term".
        ' Applying several of them to one selection gives separate comments, one per strategy.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Make use of synonyms (i.e.., what is this term like) to define this term.")

    End Sub

    Public Sub ParagraphTypeDefinitionCategory(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Make use of category (i.e., what group is the subject a larger part of) to define this term.")

    End Sub

    Public Sub ParagraphTypeDefinitionNegation(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Make use of negation (i.e., what is the subject NOT like) to define this term.")

    End Sub

    Public Sub ParagraphTypeDefinitionRightWord(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a more specifically descriptive word here.")

    End Sub

    Public Sub ParagraphTypeDefinitionTime(ByVal control As Microsoft.Office.Core.IRibbonControl)

        ' Pairs with ParagraphTypeDefinitionPlace. This literal also ends with a trailing space
        ' that carries into the comment.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Avoid the use of time in your definition. ")

    End Sub

    Public Sub ParagraphTypeDefinitionPlace(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Avoid the use of place in your definition.")

    End Sub

    Public Sub ParagraphTypeDefinitionExamples(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use examples to clarify your definition.")

    End Sub

    Public Sub ParagraphTypeDefinitionVariedEvidence(ByVal control As Microsoft.Office.Core.IRibbonControl)

        ' Goes with ParagraphTypeDefinitionExamples: that handler asks for examples, while this
        ' one judges examples already present against the definition they are meant to clarify.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Examples should vary in their evidence. That is, examples should not be repetitive or simply a restatement of the definition.")

    End Sub

    ''' <summary>
    ''' Opens the argument group. Its ten handlers cover the stated position, knowledge of the topic
    ''' and of the readers, evidence, tone, and two kinds of transition words.
    ''' </summary>
    Public Sub ParagraphTypeArgumentTopicSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The topic sentence of an argument paragraph should state the position that the writer is advocating.")

    End Sub

    Public Sub ParagraphTypeArgumentKnowSomething(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Make sure you are making an argument on a topic that you know something about.")

    End Sub

    Public Sub ParagraphTypeArgumentKnowYourReaders(ByVal control As Microsoft.Office.Core.IRibbonControl)

        ' This is the longest argument remark. It still goes through a single Add call with one
        ' string, so its two sentences appear in one comment rather than two.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "It is important that you understand the intended audience of your argument. This includes understanding what the readers are likely to know, what is important to them, and what evidence they would be most convincing.")

    End Sub

    Public Sub ParagraphTypeArgumentPosition(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "If you are making an argument for something then take a strong position.")

    End Sub

    Public Sub ParagraphTypeArgumentSupportingEvidence(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Provide more evidence for your argument.")

    End Sub

    Public Sub ParagraphTypeArgumentGeneralizations(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Do not overgeneralize with your language (e.g., all reasonable people think). ")

    End Sub

    Public Sub ParagraphTypeArgumentEmotion(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Overuse of emotional arguments diminishes their impact and brings the objectivity of the writer into question.")

    End Sub

    Public Sub ParagraphTypeArgumentExaggeration(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Do not use exaggeration to support your argument.")

    End Sub

    ''' <summary>
    ''' Opposition and support transitions form a pair that differ only in their example words.
    ''' Using both on one passage adds two comments side by side.
    ''' </summary>
    Public Sub ParagraphTypeArgumentTransitionOpposition(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use transitional phrases or words to introduce opposition in argument paragraphs (e.g., admittedly, nevertheless, and of course).")

    End Sub

    Public Sub ParagraphTypeArgumentTransitionSupport(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use transitional phrases or words to introduce support in argument paragraphs (e.g., certainly, consequently, and furthermore).")

    End Sub

    ''' <summary>
    ''' Opens the classification group, where the topic sentence, the categories, the principle,
    ''' distinctness, purpose and two transition remarks each get their own button.
    ''' </summary>
    Public Sub ParagraphTypeClassificationTopicSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The topic sentence of a classification paragraph should include both the target of your classification (e.g., people) and the principle of classification.")

    End Sub

    Public Sub ParagraphTypeClassificationCategories(ByVal control As Microsoft.Office.Core.IRibbonControl)

        ' The remark about categories sits apart from the topic-sentence remark, so a reviewer can
        ' flag categories left out of an otherwise adequate topic sentence.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Include your categories in your topic sentence.")

    End Sub

    Public Sub ParagraphTypeClassificationClassificationPrinciple(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Describe the your method or rationale of your classification.")

    End Sub

    Public Sub ParagraphTypeClassificationDistinctCategories(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Make sure that your categories are distinct.")

    End Sub

    Public Sub ParagraphTypeClassificationPurpose(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Include the overall purpose of the classification in your paragraph. What is the point?")

    End Sub

    Public Sub ParagraphTypeClassificationTransitionImportance(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Transitional phrases or words that emphasize importance (e.g., clearly) are effective in classification paragraphs.")

    End Sub

    Public Sub ParagraphTypeClassificationTransitionCategory(ByVal control As Microsoft.Office.Core.IRibbonControl)

        ' The spaced dots inside the example are literal characters and are kept exactly as
        ' written in the comment.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Transitional phrases that make categories distinct (e.g., one type . . . another type) are effective for use in classification paragraphs.")

    End Sub

    ''' <summary>
    ''' Opens the compare-contrast group. The PointbyPoint and TopicbyTopic handlers below describe
    ''' the two ways of organizing such a paragraph, and a reviewer would normally attach only the
    ''' one that fits.
    ''' </summary>
    Public Sub ParagraphTypeCompareContrastTopicSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "A the topic sentence of a compare-contrast paragraph clearly indicates what you are re comparing and for what purpose (i.e.., to make judgments about two things or to better understand familiar things).")

    End Sub

    Public Sub ParagraphTypeCompareContrastPointbyPoint(ByVal control As Microsoft.Office.Core.IRibbonControl)

        ' Point-by-point describes comparing the subjects sentence by sentence; its counterpart
        ' below describes presenting one subject fully before the other.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use point-by-point organization when you want to make an immediate comparison of features or characteristics of your two subjects. Point-by-point organization compares the subjects sentence by sentence.")

    End Sub

    Public Sub ParagraphTypeCompareContrastTopicbyTopic(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use topic-by-topic organization when you want to present a complete picture of both subjects. Topic0by-topic organization completely presents one subject; then the other. ")

    End Sub

    Public Sub ParagraphTypeCompareContrastSimilarities(ByVal control As Microsoft.Office.Core.IRibbonControl)

        ' Similarities and Differences are short prompts that mirror each other. The transition
        ' handlers after them give example words for each side.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Highlight more similarities.")

    End Sub

    Public Sub ParagraphTypeCompareContrastDifferences(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Highlight more points of contrast.")

    End Sub

    Public Sub ParagraphTypeCompareContrastTransitionSimilarities(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Transitional phrases or words that emphasize similarities (e.g., at the same time, in the same way, and similarly) are effective in compare-contrast paragraphs.")

    End Sub

    Public Sub ParagraphTypeCompareContrastTransitionDifferences(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Transitional phrases that emphasize differences (e.g., conversely, on the contrary, and however) are effective for use in compare-contrast paragraphs.")

    End Sub

    Public Sub ParagraphTypeCompareContrastConcludingSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)

        ' Closes the compare-contrast group with a remark about the concluding sentence. It is the
        ' only handler in this file that addresses a paragraph's ending.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The concluding sentence of a compare-contrast paragraph should emphasize should offer some meaningful conclusion of the compare-contrast exercise (i.e., so what).")

    End Sub

    ''' <summary>
    ''' Opens the cause-effect group. The topic-sentence remark asks the writer to say whether the
    ''' focus is causes, effects or both, and the two transition handlers at the end give example
    ''' words for each side.
    ''' </summary>
    Public Sub ParagraphTypeCauseEffectTopicSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The topic sentence for a cause-effect paragraph should indicate whether the focus will be on causes, effects, or both.")

    End Sub

    Public Sub ParagraphTypeCauseEffectValidCauses(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Ensure that the causes-effect relationship is valid.")

    End Sub

    Public Sub ParagraphTypeCauseEffectOversimplification(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Avoid overly simple conclusions. That is, do not make conclusive statements that are unsupported.")

    End Sub

    Public Sub ParagraphTypeCauseEffectMoreSupport(ByVal control As Microsoft.Office.Core.IRibbonControl)

        ' Like ParagraphTypeArgumentSupportingEvidence, this asks for support, but it speaks of
        ' "this point", tying the request to the selected range rather than to the argument as a
        ' whole.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Add more support for this point.")

    End Sub

    Public Sub ParagraphTypeCauseEffectTransitionCauses(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Transitional phrases or words that show causes should be used in cause-effect paragraphs (e.g., for this reason, the first cause, and the most important cause).")

    End Sub

    Public Sub ParagraphTypeCauseEffectTransitionEffects(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Transitional phrases or words that show effects should be used in cause-effect paragraphs (e.g., accordingly, as a result, and consequently).")

    End Sub

    ''' <summary>
    ''' Takes no paragraph type, unlike the handlers above. Its literal carries a sample citation
    ''' and a section and page reference, and both appear in the comment verbatim.
    ''' </summary>
    Public Sub CitationsParenthetical(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "A common parenthetical citation includes the author surname and the year of publication, followed by page numbers (e.g., (Martin 2000, 22-23)) (Chapter 15, 15.3.2, p. 139).")

    End Sub

End Class
