' Each public sub in this part of ConnectTur41 is a Word ribbon button handler that attaches one
' fixed grammar-feedback note to whatever the user has selected, as a Word comment. The notes
' cover pronouns, subjects, prepositions and verb forms. Every handler follows the same three
' steps: it reads the Comments collection and the Range of applicationObject.Selection, builds a
' literal message string, and calls Comments.Add with that range and text. The handlers keep no
' state between calls and do not call one another, so they can run in any order and any number of
' times. Each click adds a new comment.
Option Strict Off
Option Explicit On

Imports Extensibility
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Core

Partial Public Class ConnectTur41


    ''' <summary>
    ''' Ribbon onAction callbacks are resolved by name and need this public signature, so renaming
    ''' the sub or changing its IRibbonControl parameter detaches the button. The control argument
    ''' is never read, so the message depends only on which sub the button names.
    ''' </summary>
    Public Sub PronounAgreementthey(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        ' str is typed Object to match the Object text parameter of Comments.Add, so the string
        ' literal passes in without a conversion step.
        Dim str As Object

        ' Both the comments collection and the anchor range come from the same Selection and are
        ' read before Add, so the comment lands on what was selected when the button was clicked.
        ' With nothing selected, the range is the collapsed insertion point.
        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        ' The message is split with & and line continuation, and each continued fragment starts
        ' with a space. So "...antecedent nouns" & " (e.g., they)..." joins as "nouns (e.g.,
        ' they)" with exactly one space between the words.
        str = "Use indefinite pronouns when referring to plural indefinite antecedent nouns" & _
        " (e.g., they). The noun and pronoun should be in agreement."
        ' Nothing checks for an existing comment, so clicking twice adds two identical comments.
        ' No error handling wraps the call, so a COM failure from Word propagates out of the
        ' handler.
        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Same flow as PronounAgreementthey; only the example pronouns in the text differ (their or
    ''' them). A change to the shared opening sentence has to be made in all three PronounAgreement
    ''' subs.
    ''' </summary>
    Public Sub PronounAgreementtheir(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use indefinite pronouns when referring to plural indefinite antecedent nouns" & _
        " (e.g., their or them). The noun and pronoun should be in agreement."
        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Third member of the indefinite-pronoun group; its text cites it as the example pronoun and
    ''' keeps the same plural-antecedent sentence as the other two.
    ''' </summary>
    Public Sub PronounAgreementitplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use indefinite pronouns when referring to plural indefinite antecedent nouns" & _
        " (e.g., it). The noun and pronoun should be in agreement."
        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' The gender-agreement handlers come in four variants: a feminine or masculine pronoun against
    ''' a masculine, feminine or indefinite noun. Each builds its text from two fragments and adds
    ''' it to the selected range unchanged.
    ''' </summary>
    Public Sub PronounisFemininemasculine(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "The pronoun is feminine and refers to a masculine noun. The noun and" & _
        " pronoun should be in agreement."

        Comments.Add(Range, str)
    End Sub


    ''' <summary>
    ''' Differs from PronounisFemininemasculine only in the noun kind named in the first sentence.
    ''' The closing agreement sentence is shared word for word across the four gender subs.
    ''' </summary>
    Public Sub PronounisFeminineindefinite(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "The pronoun is feminine and refers to a indefinite noun. The noun and" & _
        " pronoun should be in agreement."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Mirror of PronounisFemininemasculine with the genders swapped. The handler does not inspect
    ''' the selected text, so the user has to pick the button that matches the error.
    ''' </summary>
    Public Sub PronounisMasculinefeminine(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "The pronoun is masculine and refers to a feminine noun. The noun and" & _
        " pronoun should be in agreement."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Like every handler here, it reads applicationObject.Selection fresh on each click, so it
    ''' acts on the selection in whichever Word window is active at that moment.
    ''' </summary>
    Public Sub PronounisMasculineindefinite(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "The pronoun is masculine and refers to a indefinite noun. The noun and" & _
        " pronoun should be in agreement."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' The three compound-antecedent messages each run over three continued fragments. Here the
    ''' first fragment ends with a trailing space and the next starts without one, so the join reads
    ''' "antecedent) plural".
    ''' </summary>
    Public Sub PronounAgrrementCompundPlural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "This pronoun is singular and it refers to two (i.e., compound antecedent) " & _
        "plural nouns joined by an or an and. Use a plural pronoun when referring" & _
        " to a compound antecedent that contains two plural nouns joined by an or."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' The spacing convention is the reverse of PronounAgrrementCompundPlural: the fragments start
    ''' with the space, giving "antecedent) singular". Either style works as long as exactly one
    ''' side of each join carries the space.
    ''' </summary>
    Public Sub PronounAGreementCompundSingularor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "This pronoun is plural and it refers to two (i.e., compound antecedent)" & _
        " singular nouns joined by an or. Use a singular pronoun when referring to" & _
        " a compound antecedent that contains two singular nouns joined by an or."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Covers two singular nouns joined by and. A button reaching this sub must name it with this
    ''' exact spelling, Compund and AGreement included, because callbacks are matched by name.
    ''' </summary>
    Public Sub PronounAGreementCompundSingularand(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "This pronoun is singular and it refers to two (i.e., compound antecedent)" & _
        " singular nouns joined by an and. Use a plural pronoun when referring to" & _
        " a compound antecedent that contains two singular nouns joined by an and."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Six subjective-case handlers follow, one per person and number. Each message names the
    ''' required pronoun in the closing parenthesis, here I.
    ''' </summary>
    Public Sub SUbjectivePronounFirstPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use first person subjective (pronoun is the subject of the sentence)" & _
        " here (i.e., I)."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' The second person singular and plural subjective handlers produce identical text, since both
    ''' point to you. Editing one does not change the other.
    ''' </summary>
    Public Sub SubjectivePronounSecondPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use second person subjective (pronoun is the subject of the sentence)" & _
        " here (i.e., you)."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' The only subjective handler that lists several pronouns, five in all: he, she, it, who and
    ''' whoever.
    ''' </summary>
    Public Sub SubjectivePronounThirdPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use third person subjective (pronoun is the subject of the sentence)" & _
        " here (i.e., he, she, it, who, or whoever)."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Same text as the first person singular subjective handler except for the closing pronoun,
    ''' we.
    ''' </summary>
    Public Sub SubjectivePronounFirstPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use first person subjective (pronoun is the subject of the sentence)" & _
        " here (i.e., we)."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Returns the same comment as SubjectivePronounSecondPersonsingular, so a reader seeing the
    ''' note in Word cannot tell which of the two buttons produced it.
    ''' </summary>
    Public Sub SubjectivePronounSecondPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use second person subjective (pronoun is the subject of the sentence)" & _
        " here (i.e., you)."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Closes the subjective group with they. The opening sentence is the same across all six
    ''' subjective subs, so any wording change must be repeated in each.
    ''' </summary>
    Public Sub SubjectivePronounThirdPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use third person subjective (pronoun is the subject of the sentence)" & _
        " here (i.e., they)."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' The objective-case handlers parallel the subjective ones person by person. They differ in
    ''' the words objective and object, plus the example pronoun, here me.
    ''' </summary>
    Public Sub ObjectivePronounFirstPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        ' The break here falls after "here", so the second fragment begins " (i.e.,", and the
        ' joined text reads "...sentence) here (i.e., me).".
        str = "Use first person objective (pronoun is the object of the sentence) here" & _
        " (i.e., me)."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Produces the same text as ObjectivePronounSecondPersonplural; both end with you.
    ''' </summary>
    Public Sub ObjectivePronounSecondPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use second person objective (pronoun is the object of the sentence)" & _
        " here (i.e., you)."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Lists five object forms (him, her, it, whom and whomever), matching the five forms listed by
    ''' the third person singular subjective handler.
    ''' </summary>
    Public Sub ObjectivePronounThirdPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use third person objective (pronoun is the object of the sentence)" & _
        " here (i.e., him, her, it, whom, or whomever)."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Ends with us. Its fragments are split after "here", the same layout as the first person
    ''' singular objective handler.
    ''' </summary>
    Public Sub ObjectivePronounFirstPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use first person objective (pronoun is the object of the sentence) here" & _
        " (i.e., us)."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' The text matches ObjectivePronounSecondPersonsingular exactly, so a check on the comment
    ''' text cannot distinguish the two buttons.
    ''' </summary>
    Public Sub ObjectivePronounSecondPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use second person objective (pronoun is the object of the sentence)" & _
        " here (i.e., you)."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Ends the objective group with them and splits after "here", as the first person objective
    ''' handlers do.
    ''' </summary>
    Public Sub ObjectivePronounThirdPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use third person objective (pronoun is the object of the sentence) here" & _
        " (i.e., them)."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' First of six possessive-adjective handlers (names spelled Adjectiv), which describe a
    ''' possessive placed before a noun; this one suggests my.
    ''' </summary>
    Public Sub PossessiveAdjectivFirstPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use a first person possessive pronoun as an adjective (describes the ownership" & _
        " of the object of the sentence) here (i.e., my)."
        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' The first fragment ends with a space after "describes" and the second starts with "the
    ''' ownership", so the joined text reads "(describes the ownership...".
    ''' </summary>
    Public Sub PossessiveAdjectivSecondPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use a second person possessive pronoun as an adjective (describes " & _
        "the ownership of the object of the sentence) here (i.e., your)."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Suggests four forms: his, her, its or whose. The whole parenthetical after "here" sits in
    ''' the second fragment.
    ''' </summary>
    Public Sub PossessiveAdjectivThirdPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use a third person possessive pronoun as an adjective (describes the " & _
        "ownership of the object of the sentence) here (i.e., his, her, its, or whose)."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Same two-fragment layout as the third person singular possessive-adjective handler, ending
    ''' with our.
    ''' </summary>
    Public Sub PossessiveAdjectivFirstPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use a first person possessive pronoun as an adjective (describes the " & _
        "ownership of the object of the sentence) here (i.e., our)."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' The only possessive-adjective handler built from three fragments. The concatenation still
    ''' yields exactly the same string as PossessiveAdjectivSecondPersonsingular.
    ''' </summary>
    Public Sub PossessiveAdjectivSecondPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use a second person possessive pronoun as an adjective (describes " & _
        "the ownership of the object of the sentence) here " & _
        "(i.e., your)."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Ends with their. The comment is added once for the whole selection, so a selection spanning
    ''' several words still receives a single comment.
    ''' </summary>
    Public Sub PossessiveAdjectivThirdPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use a third person possessive pronoun as an adjective (describes the " & _
        "ownership of the object of the sentence) here (i.e., their)."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Starts the standalone possessive-pronoun handlers. Unlike its five siblings, its name omits
    ''' Pronoun, and any button calling it has to use the name as written.
    ''' </summary>
    Public Sub PossessiveFirstPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use a first person possessive pronoun (takes the place of the possessive" & _
        " adjective and noun) here (i.e., mine)."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Suggests yours and produces the same text as PossessivePronounSecondPersonplural.
    ''' </summary>
    Public Sub PossessivePronounSecondPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use a second person possessive pronoun (takes the place of the possessive" & _
        " adjective and noun) here (i.e., yours)."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Third person singular standalone forms. Its text lists two choices, while the matching
    ''' possessive-adjective handler lists four.
    ''' </summary>
    Public Sub PossessivePronounThirdPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use a third person possessive pronoun (takes the place of the possessive" & _
        " adjective and noun) here (i.e., his, or hers)."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Suggests ours. Its parenthetical speaks of ownership of an object or prepositional phrase
    ''' instead of the "takes the place" wording, so its first fragment differs from the other five
    ''' in this group.
    ''' </summary>
    Public Sub PossessivePronounFirstPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use a first person possessive pronoun (describes the ownership of the " & _
        "object of the sentence or prepositional phrase) here (i.e., ours)."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Same text as PossessivePronounSecondPersonsingular; both share the "takes the place of the
    ''' possessive adjective and noun" wording.
    ''' </summary>
    Public Sub PossessivePronounSecondPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use a second person possessive pronoun (takes the place of the possessive" & _
        " adjective and noun) here (i.e., yours)."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Ends the possessive group with theirs. Like the rest, it returns nothing and signals nothing
    ''' back to the ribbon once the comment is added.
    ''' </summary>
    Public Sub PossessivePronounThirdPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use a third person possessive pronoun (takes the place of the possessive" & _
        " adjective and noun) here (i.e., theirs)."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' The eight reflexive handlers share one opening sentence and the closing agreement sentence.
    ''' They vary only in the person label and the pronoun pair in the middle, here I-myself.
    ''' </summary>
    Public Sub ReflexiveFirstPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        ' Three fragments join with leading spaces. The person label ends the second fragment and
        ' the pronoun pair starts the third, so changing one variant touches two fragments.
        str = "Use reflexive pronouns when you want to emphasize that the subject of" & _
        " the sentence does an action to him- or herself. For first person singular" & _
        " use I-myself. The noun and pronoun should be in agreement."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Second person singular label with the pair you-yourself; otherwise identical to the first
    ''' person singular reflexive text.
    ''' </summary>
    Public Sub ReflexiveSecondPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use reflexive pronouns when you want to emphasize that the subject of" & _
        " the sentence does an action to him- or herself. For second person singular" & _
        " use you-yourself. The noun and pronoun should be in agreement."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' The three third person singular reflexive handlers carry the same label and differ only in
    ''' the pair; this one uses he-himself. The label alone therefore does not identify the button.
    ''' </summary>
    Public Sub ReflexiveThirdPersonMasculinesingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use reflexive pronouns when you want to emphasize that the subject of" & _
        " the sentence does an action to him- or herself. For third person singular" & _
        " use he-himself. The noun and pronoun should be in agreement."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Same label as the masculine variant; the pair she-herself is the only difference in its
    ''' text.
    ''' </summary>
    Public Sub ReflexiveThirdPersonFemininesingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use reflexive pronouns when you want to emphasize that the subject of" & _
        " the sentence does an action to him- or herself. For third person singular" & _
        " use she-herself. The noun and pronoun should be in agreement."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Completes the third person singular trio with it-itself, keeping the same label and
    ''' surrounding sentences.
    ''' </summary>
    Public Sub ReflexiveThirdPersonUnidentifiedsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use reflexive pronouns when you want to emphasize that the subject of" & _
        " the sentence does an action to him- or herself. For third person singular" & _
        " use it-itself. The noun and pronoun should be in agreement."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Switches the label to first person plural with we-ourselves. The opening sentence still
    ''' reads "him- or herself", as in every reflexive handler.
    ''' </summary>
    Public Sub ReflexiveFirstPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use reflexive pronouns when you want to emphasize that the subject of" & _
        " the sentence does an action to him- or herself. For first person plural" & _
        " use we-ourselves. The noun and pronoun should be in agreement."


        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Uses you-yourselves, so its text differs from the singular you-yourself. The subjective,
    ''' objective and possessive second person pairs, by contrast, produce identical text.
    ''' </summary>
    Public Sub ReflexiveSecondPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use reflexive pronouns when you want to emphasize that the subject of" & _
        " the sentence does an action to him- or herself. For second person plural" & _
        " use you-yourselves. The noun and pronoun should be in agreement."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Last reflexive variant, they-themselves. All eight anchor the comment to the selection the
    ''' same way, so their behavior differs only in the text.
    ''' </summary>
    Public Sub ReflexiveThirdPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use reflexive pronouns when you want to emphasize that the subject of" & _
        " the sentence does an action to him- or herself. For third person plural" & _
        " use they-themselves. The noun and pronoun should be in agreement."


        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' A single-literal message; the trailing space inside the quotes is part of the text passed to
    ''' Comments.Add.
    ''' </summary>
    Public Sub SubjectVerbAgreement(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "The subject and verb of a sentence must agree in number (i.e., singular or plural). "

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Extends the SubjectVerbAgreement sentence with a note on interrupting phrases. Of its four
    ''' fragments, every one but the first starts with a space.
    ''' </summary>
    Public Sub SubjectVerbAgreementINteruptingPhrase(ByVal control As Microsoft.Office.Core.IRibbonControl)

        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        ' Joined, the first two fragments give "...agree in number (i.e., singular or plural).",
        ' matching the SubjectVerbAgreement literal apart from its trailing space, so the two
        ' comments begin identically.
        str = "The subject and verb of a sentence must agree in number" & _
        " (i.e., singular or plural). Your verb agrees with the noun in the interrupting" & _
        " phrase rather than the subject of the sentence. Rewrite so that the subject" & _
        " and the verb of the sentence agree."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Its examples in parentheses, including full sentences such as "To err is human.", are
    ''' embedded in the literal and go into the comment verbatim.
    ''' </summary>
    Public Sub SubjectsSubjects(ByVal control As Microsoft.Office.Core.IRibbonControl)

        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "The subject of a sentence must be a noun (e.g., student, I, or a verb" & _
        " with -ing added (e.g., learning), verb phrase (e.g., To err is human.)," & _
        " or clause (e.g., What I like is pizza.)."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Two-fragment message on complete subjects. The break after "and" relies on the leading space
    ''' of " all of the descriptors".
    ''' </summary>
    Public Sub CompleteSubject(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "The complete subject of a sentence includes the noun or pronoun and" & _
        " all of the descriptors of that noun."

        Comments.Add(Range, str)
    End Sub



    ''' <summary>
    ''' A short positional rule in two fragments. The handler cannot check where the subject
    ''' actually is; it only annotates the selection.
    ''' </summary>
    Public Sub SubjectsSubjectPosition(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "The subject of a sentence typically appears prior to the main verb or" & _
        " verb phrase."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Explains compound subjects, with the conjunction example "and" inside parentheses in the
    ''' literal.
    ''' </summary>
    Public Sub SubjectsCompoundSubjects(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "More than one noun can be joined by a conjunction (e.g., and) to form" & _
        " a compound subject."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' A single literal ending in a trailing space, like SubjectVerbAgreement, written without line
    ''' continuation.
    ''' </summary>
    Public Sub SubjectsUnstatedSubjects(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Commands sometimes have an implied subject (i.e., the subject is not spelled out within the sentence). "

        Comments.Add(Range, str)
    End Sub
    

    ''' <summary>
    ''' Three-fragment definition of a preposition, the longer of the two Prep handlers; both anchor
    ''' to the selection the same way.
    ''' </summary>
    Public Sub PrepPrepositions(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "A preposition is a word that links nouns and pronouns to other phrases" & _
        " in the sentence. These prepositional phrases provide further information" & _
        " (i.e., movement or position) about the subject and verb."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' A one-sentence rule held in a single literal, so no fragment joins are involved.
    ''' </summary>
    Public Sub PrepNounsinPrepositionalPhrases(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Nouns in prepositional phrases are never the subject of the sentence."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' First of the verb-form handlers. Its message is a single literal and, like all of them, is
    ''' added as a new comment on each click.
    ''' </summary>
    Public Sub ActionVerb(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use an action verb (describes the action the subject performs) here."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Its two fragments split the example list after "is,", so the join reads "am, are, is, was,
    ''' or were".
    ''' </summary>
    Public Sub verbformsLinkingVerbstateofbeing(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use an linking verb (describes a state of being) here (i.e., am, are, is," & _
        " was, or were)."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Three fragments carry an eleven-verb example list. The second fragment ends with a space
    ''' after "smell," and the third begins with "sound", so the join reads "smell, sound".
    ''' </summary>
    Public Sub verbformLinkingVerblinksubjectwithdescriptives(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use a linking verb (link the subject to descriptive words) here (e.g.," & _
         " a form of act, appear, become, feel, get, look, remain, seem, smell, " & _
         "sound, or taste)."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' The break falls inside the example "has been"; the trailing space on the first fragment
    ''' gives "has been".
    ''' </summary>
    Public Sub verbformHelpingVerbtense(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use a helping verb that communicates tense here (e.g., have, had, has " & _
        "been, etc.)."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Same layout as the tense handler: the join "do " &amp; "not" yields "do not".
    ''' </summary>
    Public Sub verbformHelpingVerbnegativestructure(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use a helping verb that communicates negative structure here (e.g., do " & _
        "not, is not, are not, etc.)."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Examples are do, does or did. The space before the parenthesis sits at the end of the first
    ''' fragment.
    ''' </summary>
    Public Sub verbformHelpingVerbquestionstructure(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use a helping verb that communicates question structure here " & _
        "(e.g., do, does, or did)."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Lists four modal meanings with examples in nested parentheses; the outer parenthesis closes
    ''' after "should", just before "here".
    ''' </summary>
    Public Sub verbformModalVerbFormsPresent(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use a modal helping verb (indicates ability (e.g., can), obligation (e.g.," & _
        " must), possibility (e.g., may, might, or could), or advice (e.g., should)) here."

        Comments.Add(Range, str)
    End Sub

    ''' <summary>
    ''' Its literal puts single quotes around "to", which need no escaping inside a VB double-quoted
    ''' string.
    ''' </summary>
    Public Sub Iverbformnfinitives(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim Comments As Microsoft.Office.Interop.Word.Comments
        Dim Range As Microsoft.Office.Interop.Word.Range
        Dim str As Object

        Comments = applicationObject.Selection.Comments
        Range = applicationObject.Selection.Range

        str = "Use an infinitive (i.e., 'to' plus a bare form of the verb) following this verb."

        Comments.Add(Range, str)
    End Sub

End Class
