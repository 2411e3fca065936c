Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices
Imports Microsoft.Office.Core
Imports Extensibility
Imports System.Resources
Imports Microsoft.Office.Interop

Partial Public Class ConnectTur41

#Region "Word Choice, Nouns and Spelling"

       ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
       ' Word Choice
       ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
       Public Sub BetterWord(ByVal control As Microsoft.Office.Core.IRibbonControl)
           ' Office finds ribbon callbacks by name through late binding, and each one must keep
           ' its single IRibbonControl parameter. Renaming any sub in this class or changing its
           ' signature therefore breaks the button that names it, and no compile error reports
           ' it. Each call anchors a new comment to the current selection and leaves the selected
           ' text unchanged. Nothing checks for an existing comment, so clicking the same button
           ' twice on the same range adds two identical comments.
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Choose a better word to more clearly or effectively convey this point.")
       End Sub

       ''' <summary>
       ''' Selection and its Range are read at the moment the button is clicked, so the comment
       ''' covers whatever the user has selected then in the active document window. FamiliarWord
       ''' and BetterWord both give general advice that names no particular word, so they fit a
       ''' selection of any length.
       ''' </summary>
       Public Sub FamiliarWord(ByVal control As Microsoft.Office.Core.IRibbonControl)
           ' No sub here catches exceptions. If Word refuses the comment, for example when no
           ' document is open and Selection is unavailable, the COM error goes back to Office.
           ' Office drops errors from ribbon callbacks unless the user has turned on the display
           ' of add-in user interface errors.
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Using words with which you are familiar will strengthen your writing and make it easier for your reader to understand.")
       End Sub

       ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
       ' Singular
       ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
       Public Sub SingularSingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
           ' Every sub in each section has the same shape: one Comments.Add on Selection.Range
           ' with fixed text. A new feedback button needs a public sub with this signature and
           ' its own text, and the ribbon must name the sub exactly.
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The word should be singular.")
       End Sub

       '' a
       Public Sub Singulara(ByVal control As Microsoft.Office.Core.IRibbonControl)
           ' In a Visual Basic string only a doubled double quote collapses to one character; two
           ' apostrophes stay two. So the five characters ''a'' reach the document as apostrophe,
           ' apostrophe, a, apostrophe, apostrophe. This holds for every doubled apostrophe in
           ' the feedback texts in this class.
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use ''a'' in front of singular count nouns that begin with a consonant except when a word begins with a silent ''h'' (then use ''an'' ).")
       End Sub
       '' an
       Public Sub Singularan(ByVal control As Microsoft.Office.Core.IRibbonControl)
           ' Parentheses, commas and periods inside the quotes are ordinary characters. Word
           ' stores the comment as the exact characters of the literal and gives no meaning to any
           ' of them.
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use ''an'' in front of singular count nouns that begin with a vowel except when the word begins with a ''u'' and sounds like you (e.g., union (then use ''a'' ).")
       End Sub
       '' the
       Public Sub Singularthe(ByVal control As Microsoft.Office.Core.IRibbonControl)
           ' The space before the closing quote is part of the literal, so this comment's text
           ' ends with a space. Several other texts in this class end the same way.
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use ''the'' in front of nouns that refer to a specific person, place, or thing. ")
       End Sub
       ''' <summary>
       ''' Singularnothe and Singularthe together cover when the article is and is not needed. They
       ''' are separate subs, so each needs its own button entry in the ribbon.
       ''' </summary>
       Public Sub Singularnothe(ByVal control As Microsoft.Office.Core.IRibbonControl)
           ' The capitals in THE are kept exactly as written, so the emphasis in the example
           ' reaches the reader as typed.
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Do not use ''the'' when referring to certain types of things (I am going to play baseball rather than I am going to play THE baseball).")
       End Sub
       ' much
       Public Sub Singularmuch(ByVal control As Microsoft.Office.Core.IRibbonControl)
           ' The much and little texts pair with the many and few texts under Plural: noncount
           ' nouns here, count nouns there. Nothing shares text between the pairs, so a wording
           ' change to one usually calls for the matching edit in the other.
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use ''much'' with noncount nouns (e.g., much money).")
       End Sub
       ' little
       Public Sub Singularlittle(ByVal control As Microsoft.Office.Core.IRibbonControl)
           ' Like every text in this class, this one is a string literal in the code. Changing or
           ' translating the advice means editing this string and rebuilding the add-in.
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use ''little'' with noncount nouns (e.g., little education).")
       End Sub
       'this
       Public Sub Singularthis(ByVal control As Microsoft.Office.Core.IRibbonControl)
           ' The this and that texts describe nearness and distance for singular nouns. The these
           ' and those texts under Plural repeat the same pattern for plural nouns.
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use ''this'' in front of singular nouns that are close in proximity (time or space) to the speaker. ")
       End Sub
       'that
       Public Sub Singularthat(ByVal control As Microsoft.Office.Core.IRibbonControl)
           ' Clicking the button leaves the selected word as it is. The user still replaces it by
           ' hand, and the comment stays in the document until someone deletes it.
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use ''that'' in front of singular nouns that are distant in proximity (time or space) to the speaker. ")
       End Sub

       ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
       ' Plural
       ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
       Public Sub PluralPlural(ByVal control As Microsoft.Office.Core.IRibbonControl)
           ' PluralPlural mirrors SingularSingular with the opposite advice. Both give only the
           ' bare instruction, while the subs after each one add a reason or an example.
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The word should be plural.")
       End Sub
       ''' <summary>
       ''' Pluralmany and Pluralfew each include one example noun in parentheses. The example is
       ''' part of the fixed text and has nothing to do with the word the user selected.
       ''' </summary>
       Public Sub Pluralmany(ByVal control As Microsoft.Office.Core.IRibbonControl)
           ' The selection is used only as the anchor range, and its content is never read. The
           ' same comment is added whether the user selected one word or a whole phrase.
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use ''many'' with count nouns (e.g., many dogs).")
       End Sub
       ''' <summary>
       ''' The text does not depend on control, so every ribbon button that names Pluralfew adds
       ''' this same comment, whatever that button's label or id.
       ''' </summary>
       Public Sub Pluralfew(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use ''few'' with count nouns (e.g., few reasons).")
       End Sub

       'nearby these
       Public Sub Pluralthese(ByVal control As Microsoft.Office.Core.IRibbonControl)
           ' The these and those texts match the this and that texts word for word except for
           ' singular and plural. Editing one pair usually means making the matching change in the
           ' other.
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use ''these'' in front of plural nouns that are close in proximity (time or space) to the speaker. ")
       End Sub
       'distant those
       Public Sub Pluralthose(ByVal control As Microsoft.Office.Core.IRibbonControl)
           ' Word fills in the author and time of each comment from its own settings. The add-in
           ' passes only the anchor range and the text.
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use ''those'' in front of plural nouns that are distant in proximity (time or space) to the speaker. ")
       End Sub

       ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
       ' More Nouns
       ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
       Public Sub Addes(ByVal control As Microsoft.Office.Core.IRibbonControl)
           ' Each sub in More Nouns names one spelling pattern for forming plurals. The hyphens
           ' before endings such as -es and -ch are plain characters in the text.
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Add -es to create the plural form of nouns that end in -s, -x, -ch, -sh, or -z.")
       End Sub
       ''' <summary>
       ''' The ribbon must repeat these sub names letter for letter, including their run-together
       ''' endings.
       ''' </summary>
       Public Sub Endinforfeves(ByVal control As Microsoft.Office.Core.IRibbonControl)
           ' The texts from here through Endinona begin with "For some nouns" because no sub
           ' checks the selected word against its rule. Which nouns the rule fits is left to the
           ' person who clicks the button.
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For some nouns that end in -f or -fe remove the ending (-f or -fe) and add -ves to create the plural form of the word.")
       End Sub
       Public Sub Endinoes(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For some nouns that end in -o, you have to add -es to create the plural form of the word.")
       End Sub
       ''' <summary>
       ''' Endinixorex, Endinises, Endinusi, Endinuma and Endinona share one sentence frame: the
       ''' noun ending, then what to remove, then what to add.
       ''' </summary>
       Public Sub Endinixorex(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For some nouns that end in -ix or -ex remove the ending and add -ices to create the plural form of the word.")
       End Sub
       Public Sub Endinises(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For some nouns that end in -is remove the ending and add -es to create the plural form of the word.")
       End Sub
       ''' <summary>
       ''' Endinae adds an e and keeps the ending. The -us, -um and -on subs that follow remove the
       ''' ending first.
       ''' </summary>
       Public Sub Endinae(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For some nouns that end in -a add an e to create the plural form of the word.")
       End Sub
       Public Sub Endinusi(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For some nouns that end in -us remove the ending and add -i to create the plural form of the word.")
       End Sub
       ''' <summary>
       ''' Endinuma and Endinona both end by adding -a. Their texts differ only in the ending they
       ''' name, -um or -on.
       ''' </summary>
       Public Sub Endinuma(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For some nouns that end in -um remove the ending and add -a to create the plural form of the word.")
       End Sub
       Public Sub Endinona(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For some nouns that end in -on remove the ending and add -a to create the plural form of the word.")
       End Sub
       ''' <summary>
       ''' PluralNounSound, PluralSameSame and PluralOnlyPlural cover plurals that follow no ending
       ''' rule. Their texts state the case without giving an example.
       ''' </summary>
       Public Sub PluralNounSound(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For some nouns, you have to change the noun sound to create the plural form of the word.")
       End Sub
       Public Sub PluralSameSame(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For some nouns, the plural form and the singular form are identical.")
       End Sub
       Public Sub PluralOnlyPlural(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Some nouns only occur in the plural form.")
       End Sub
       ''' <summary>
       ''' PluralNoncountNouns relates to the much and little texts under Singular, which also deal
       ''' with noncount nouns.
       ''' </summary>
       Public Sub PluralNoncountNouns(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Noncount (abstract) nouns must be referred to in types, varieties, or amounts to use the plural form.")
       End Sub

       ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
       ' Possessives
       ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
       Public Sub Posessive(ByVal control As Microsoft.Office.Core.IRibbonControl)
           ' The first two Possessives subs name the problem in general terms. Each sub after them
           ' contrasts words that sound alike.
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use the possessive noun form.")
       End Sub
       Public Sub NoApostrphe(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "An apostrophe is used to make a word possessive; this word should not have an apostrophe.")
       End Sub
       Public Sub ThereTheirTheyre(ByVal control As Microsoft.Office.Core.IRibbonControl)
           ' This text mixes doubled and single apostrophes. ''There'' reaches the document with
           ' two apostrophes on each side, 'they are' keeps one on each side, and the apostrophe
           ' inside They're stays single.
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''There'' refers to a place or direction (there was a dog crossing the road). ''Their'' is a plural possessive pronoun. ''They're'' is the contraction for 'they are'.")
       End Sub
       Public Sub WhosWhose(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''Who's'' is the contraction for who is. ''Whose'' is possessive that permits the reference to things as well as people.")
       End Sub
       Public Sub YoureYour(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''You're'' is the contraction for you are. ''Your'' is the possessive form of you.")
       End Sub
       Public Sub ItsItsIts(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''It's'' means it is. '' Its'' is a possessive pronoun, like my or hers. '' Its''' is not a word.")
       End Sub


       ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
       ' Spelling
       ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
       Public Sub AffectEffect(ByVal control As Microsoft.Office.Core.IRibbonControl)
           ' Each Spelling sub contrasts two or three words in one comment. The reader sees every
           ' choice at once, whichever of the words was selected.
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Most of the time, ''affect'' is a verb and ''effect'' is a noun. Exceptions are rare.")
       End Sub
       Public Sub CanCould(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''Could'' is used to express uncertainty of ability or commitment. ''Can'' is used to express confidence of ability. ")
       End Sub
       Public Sub CanMay(ByVal control As Microsoft.Office.Core.IRibbonControl)
           ' CanMay repeats the CanCould description of can. The sentence is typed twice rather
           ' than shared, so a change to one text may call for the same change in the other.
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''Can'' is used to express confidence of ability or in casual language a request for permission. ''May'' is used to express the probability of ability or event or a request for permission in formal writing. ")
       End Sub
       Public Sub WhoThatWhich(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''Who'' refers to a person, ''that'' and ''which'' refer to an animal or a thing.")
       End Sub
       Public Sub WhoWhom(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''Whom'' is used when the sentence refers to a person as a him or her (e.g., object of a preposition or a transitive verb), ''who'' is used when the sentence refers to a person as a he or she (i.e., everywhere you do not use ''whom.''")
       End Sub


#End Region

#Region "Usage Errors"
       ''' <summary>
       ''' Region markers only fold the code in the editor. Moving a sub between regions changes
       ''' neither the class nor the ribbon buttons.
       ''' </summary>
       Public Sub Alot(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This is two words, not one (a lot).")
       End Sub
       Public Sub AlreadyAllReady(ByVal control As Microsoft.Office.Core.IRibbonControl)
           ' The examples in parentheses are part of the text and appear in every comment this sub
           ' adds.
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''Already'' refers to time (e.g., I already cleaned my room); ''all ready'' is an indication of preparation (The students are all ready for the exam). ")
       End Sub
       Public Sub AlrightAllRight(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''All right'' means adequate or satisfactory. ''Alright'' is not a word.")
       End Sub
       Public Sub AnyoneAnyOne(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''Anyone'' is a singular pronoun that is typically used to ascribe an action or characteristic to all people (e.g., anyone would have opened that door). ''Any one'' is a more dramatic version of any that refers to a person or group.")
       End Sub
       Public Sub CapitalCapitol(ByVal control As Microsoft.Office.Core.IRibbonControl)
           ' The place name in the example is fixed text. It is the same in every document this
           ' comment is added to.
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''Capital'' refers to the seat of government (Raleigh is the capital of North Carolina). ''Capitol'' is used to refer to the building where legislators meet.")
       End Sub
       Public Sub ComplimentComplement(ByVal control As Microsoft.Office.Core.IRibbonControl)
           ' Visual Basic strings have no backslash escapes, so the \ in something\someone is
           ' inserted as a literal backslash.
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''Compliment'' means to praise (verb) or is a positive remark (noun). ''Complement'' means to complete or to add to in a different way (verb) or something\someone that completes or adds to in a different way (noun).")
       End Sub
       Public Sub DiscreetDiscrete(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''Discreet'' means prudent or circumspect. ''Discrete'' means separate or distinct.")
       End Sub
       ''' <summary>
       ''' The periods in e.g. and i.e. need no escaping. Inside a Visual Basic string, only the
       ''' double quote has to be doubled.
       ''' </summary>
       Public Sub egie(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use ''e.g.'' to clarify a preceding statement by citing an example. Use ''i.e.'' to clarify a preceding statement by expanding or restating the statement more specifically.")
       End Sub
       Public Sub ElicitIllicit(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''Elicit'' is a verb that means to draw out or encourage a response. ''Illicit'' is an adjective that means illegal, inappropriate, or immoral. ")
       End Sub
       Public Sub IngeniousIngeneous(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''Ingenious'' means clever, intelligent, creative. ''Ingenuous'' means simple, innocent, or unsuspecting.")
       End Sub
       Public Sub LoseLoose(ByVal control As Microsoft.Office.Core.IRibbonControl)
           ' As above, the backslash in something\someone is a literal character in the comment
           ' text.
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "To ''lose'' something is to misplace it (e.g., keys) or have it taken away (e.g., privileges). ''Loose'' is used to communicate something\someone is completely free.")
       End Sub
       ''' <summary>
       ''' PeakPeekPique and SiteSightCite each contrast three words, and their texts list the words
       ''' in the same order as the sub names.
       ''' </summary>
       Public Sub PeakPeekPique(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''Peak'' is an apex. ''Peek'' is a quick glance. ''Pique'' means to arouse interest or agitation.")
       End Sub
       ''' <summary>
       ''' The text explains principle before principal, the reverse of the order in the sub name.
       ''' The reader sees only the text, and the name matters only to the ribbon.
       ''' </summary>
       Public Sub PrincipalPrinciple(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "A ''principle'' is a rule of legal, moral, or natural origin. A ''principal'' is a person in a position of authority, such as the head of an elementary school.")
       End Sub
       Public Sub SiteSightCite(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "''Site'' is a place or website. ''Sight'' is a noun that refers to the capability of seeing, a device to aid the eye, or something worth seeing (the capitol is a sight worth seeing). ''Cite'' refers to the source of information (noun) or to refer to the source of information (verb).")
       End Sub
       Public Sub TenantTenet(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "A ''tenant'' is a person or organization that occupies a property rented from a landlord. A ''tenet'' is a principle or belief, such as in a religion.")
       End Sub
       ''' <summary>
       ''' ThenThan begins with a general statement of the problem, then gives the two explanations.
       ''' </summary>
       Public Sub ThenThan(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Improper use of then or than. ''Then'' is related to time. ''Than'' is used to make comparative statements.")
       End Sub


#End Region

#Region "Proof Reader Marks"
       ''' <summary>
       ''' All subs in this region deal with pronoun agreement. Each adds one fixed comment, like
       ''' the rest of the class.
       ''' </summary>
       Public Sub PronounAgreement1(ByVal control As Microsoft.Office.Core.IRibbonControl)
           ' This sub holds the general agreement rule. The subs after it each cover one case and
           ' end with the same agreement sentence.
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Pronouns are used to replace nouns and should agree with all other words in the sentence both in number and in gender.")
       End Sub


       ''' <summary>
       ''' This sub gives the indefinite antecedent rule without an example. The three subs after it
       ''' each add one example pronoun.
       ''' </summary>
       Public Sub PronounAgreementIndefiniteAntecedent(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use indefinite pronouns when referring to indefinite antecedent noun(s). The noun and pronoun should be in agreement.")
       End Sub
       ''' <summary>
       ''' The sheorhe, himorher and itsingular texts differ only in the example in parentheses:
       ''' subject pronouns, object pronouns, and it.
       ''' </summary>
       Public Sub PronounAgreementsheorhe(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use indefinite pronouns when referring to a singular indefinite antecedent nouns (e.g., she or he). The noun and pronoun should be in agreement.")
       End Sub
       Public Sub PronounAgreementhimorher(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use indefinite pronouns when referring to a singular indefinite antecedent nouns (e.g., him or her). The noun and pronoun should be in agreement.")
       End Sub
       Public Sub PronounAgreementitsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use indefinite pronouns when referring to a singular indefinite antecedent nouns (e.g., it). The noun and pronoun should be in agreement.")
       End Sub
       ''' <summary>
       ''' This text covers plural antecedents, while the three subs before it give singular
       ''' examples.
       ''' </summary>
       Public Sub PronounAgreementUnclearAntecedent(ByVal control As Microsoft.Office.Core.IRibbonControl)
           applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use indefinite pronouns when referring to plural indefinite antecedent nouns. The noun and pronoun should be in agreement.")
       End Sub
#End Region
   End Class
