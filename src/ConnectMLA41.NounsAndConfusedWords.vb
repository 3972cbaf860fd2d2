' Supplies ribbon button handlers that each attach one fixed piece of grammar or word-usage
' feedback to whatever is currently selected in a Word document. Every handler takes the same
' path: it reads the Word Selection from the shared applicationObject field, anchors a new comment
' to that selection's Range, and passes a literal message as the comment text. The handlers share
' no state apart from applicationObject, which must already refer to a running Word Application
' before any of them is called. None of them reads the document text, returns a value or depends
' on an earlier call, so they may run in any order. The IRibbonControl argument fits the ribbon
' callback signature but is never read.
Imports Microsoft.Office.Core
Imports Extensibility
Imports System.Runtime.InteropServices
Imports Word = Microsoft.Office.Interop.Word
Imports CustomComments
Imports System.Windows.Forms
Partial Public Class ConnectMLA41

#Region "Member Variables"

#End Region

#Region "Controls"
    ''' <summary>
    ''' Every handler in this file has this shape. The With block evaluates
    ''' applicationObject.Selection once, so the Comments collection being added to and the Range
    ''' used as the anchor come from the same Selection object. No Try block surrounds the call, so
    ''' an exception raised by Word during Comments.Add passes straight out of the handler to its
    ''' caller.
    ''' </summary>
    Public Sub Singularan(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            ' A doubled single quote is not an escape inside a VB double-quoted literal, so the
            ' Word comment shows two apostrophes on each side of an, u and a, exactly as typed.
            ' Editing the quoting here changes what the reader sees, not how the string parses.
            .Comments.Add(Range:=.Range, Text:= _
                "Use ''an'' in front of singular count nouns that begin with a vowel except when the word begins with a ''u'' and sounds like you (e.g., union (then use ''a'' ).")
        End With
    End Sub

    ''' <summary>
    ''' Same pattern as Singularan. The space before the closing quote is part of the literal, so it
    ''' is kept at the end of the comment text; the same holds for the other messages below that end
    ''' with a space.
    ''' </summary>
    Public Sub Singularthe(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "Use ''the'' in front of nouns that refer to a specific person, place, or thing. ")
        End With
    End Sub

    ''' <summary>
    ''' Gives the opposite advice to Singularthe. Nothing in either handler looks at the selected
    ''' words, so the person clicking decides which one applies; the capitalised THE in the example
    ''' is stored and shown as written.
    ''' </summary>
    Public Sub Singularnothe(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "Do not use ''the'' when referring to certain types of things (I am going to play baseball rather than I am going to play THE baseball).")
        End With
    End Sub

    ''' <summary>
    ''' Singularmuch and Singularlittle are the noncount counterparts of Pluralmany and Pluralfew
    ''' further down. Each pair differs only in its literal text, so changing the wording of one
    ''' does not affect the other.
    ''' </summary>
    Public Sub Singularmuch(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "Use ''much'' with noncount nouns (e.g., much money).")
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; the example in parentheses is part of the comment text, not a separate field,
    ''' so it appears inline in the Word comment.
    ''' </summary>
    Public Sub Singularlittle(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "Use ''little'' with noncount nouns (e.g., little education).")
        End With
    End Sub

    ''' <summary>
    ''' Singularthis and Singularthat form a near/far pair for singular nouns, matching Pluralthese
    ''' and Pluralthose for plural nouns; all four messages use the same sentence frame with only
    ''' the determiner and near or distant swapped.
    ''' </summary>
    Public Sub Singularthis(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "Use ''this'' in front of singular nouns that are close in proximity (time or space) to the speaker. ")
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; the only differences from Singularthis are the quoted determiner and the word
    ''' distant.
    ''' </summary>
    Public Sub Singularthat(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "Use ''that'' in front of singular nouns that are distant in proximity (time or space) to the speaker. ")
        End With
    End Sub

    ''' <summary>
    ''' Posts a general plural message with no rule attached. The handlers from Addes through
    ''' PluralNoncountNouns each name a specific way of forming the plural, so this one is for a
    ''' selection where the reason does not need spelling out.
    ''' </summary>
    Public Sub PluralPlural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "The word should be plural.")
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; pairs with Singularmuch, count nouns against noncount nouns.
    ''' </summary>
    Public Sub Pluralmany(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "Use ''many'' with count nouns (e.g., many dogs).")
        End With
    End Sub

    Public Sub Pluralfew(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "Use ''few'' with count nouns (e.g., few reasons).")
        End With
    End Sub
    ''' <summary>
    ''' Same pattern as Singularthis, for plural nouns.
    ''' </summary>
    Public Sub Pluralthese(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "Use ''these'' in front of plural nouns that are close in proximity (time or space) to the speaker. ")
        End With
    End Sub

    Public Sub Pluralthose(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "Use ''those'' in front of plural nouns that are distant in proximity (time or space) to the speaker. ")
        End With
    End Sub

    ''' <summary>
    ''' Starts the group of plural-formation handlers. Each adds one spelling rule as text only;
    ''' none alters the selected word, so the document text stays exactly as the writer left it and
    ''' only a comment is added.
    ''' </summary>
    Public Sub Addes(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "Add -es to create the plural form of nouns that end in -s, -x, -ch, -sh, or -z.")
        End With
    End Sub

    Public Sub Endinforfeves(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "For some nouns that end in -f or -fe remove the ending (-f or -fe) and add -ves to create the plural form of the word.")
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; the message says some nouns, so it advises rather than asserts that the
    ''' selected word follows the rule.
    ''' </summary>
    Public Sub Endinoes(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "For some nouns that end in -o, you have to add -es to create the plural form of the word.")
        End With
    End Sub

    Public Sub Endinixorex(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "For some nouns that end in -ix or -ex remove the ending and add -ices to create the plural form of the word.")
        End With
    End Sub

    Public Sub Endinises(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "For some nouns that end in -is remove the ending and add -es to create the plural form of the word.")
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; unlike the neighbouring -ix, -is, -us, -um and -on messages, this one adds a
    ''' letter without telling the reader to remove the ending.
    ''' </summary>
    Public Sub Endinae(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "For some nouns that end in -a add an e to create the plural form of the word.")
        End With
    End Sub

    Public Sub Endinusi(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "For some nouns that end in -us remove the ending and add -i to create the plural form of the word.")
        End With
    End Sub

    Public Sub Endinuma(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "For some nouns that end in -um remove the ending and add -a to create the plural form of the word.")
        End With
    End Sub

    Public Sub Endinona(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "For some nouns that end in -on remove the ending and add -a to create the plural form of the word.")
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; the message names no example word, so the anchored selection is the only thing
    ''' showing which noun is meant.
    ''' </summary>
    Public Sub PluralNounSound(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "For some nouns, you have to change the noun sound to create the plural form of the word.")
        End With
    End Sub

    ''' <summary>
    ''' PluralSameSame, PluralOnlyPlural and PluralNoncountNouns cover nouns that do not follow the
    ''' suffix rules above; they too only post text and never change the selection.
    ''' </summary>
    Public Sub PluralSameSame(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "For some nouns, the plural form and the singular form are identical.")
        End With
    End Sub

    Public Sub PluralOnlyPlural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "Some nouns only occur in the plural form.")
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; the literal includes the parenthesised word abstract as part of the shown
    ''' message.
    ''' </summary>
    Public Sub PluralNoncountNouns(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "Noncount (abstract) nouns must be referred to in types, varieties, or amounts to use the plural form.")
        End With
    End Sub

    ''' <summary>
    ''' Posessive and NoApostrphe give opposite advice about the apostrophe; both names are used as
    ''' they stand and the choice between them rests with the person clicking.
    ''' </summary>
    Public Sub Posessive(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "Use the possessive noun form.")
        End With
    End Sub

    Public Sub NoApostrphe(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "An apostrophe is used to make a word possessive; this word should not have an apostrophe.")
        End With
    End Sub

    ''' <summary>
    ''' The message explains all three words at once, so the same comment fits whichever of them is
    ''' selected. The single apostrophes around they are show as one each, unlike the doubled ones
    ''' elsewhere.
    ''' </summary>
    Public Sub ThereTheirTheyre(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "''There'' refers to a place or direction (there was a dog crossing the road). ''Their'' is a plural possessive pronoun. ''They're'' is the contraction for 'they are'.")
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; covers both spellings in one message so it can be attached to either word.
    ''' </summary>
    Public Sub WhosWhose(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "''Who's'' is the contraction for who is. ''Whose'' is possessive that permits the reference to things as well as people.")
        End With
    End Sub

    Public Sub YoureYour(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "''You're'' is the contraction for you are. ''Your'' is the possessive form of you.")
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; the spaces inside the quoted words are part of the literal and appear in the
    ''' comment as typed.
    ''' </summary>
    Public Sub ItsItsIts(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "''It's'' means it is. '' Its'' is a possessive pronoun, like my or hers. '' Its''' is not a word.")
        End With
    End Sub

    ''' <summary>
    ''' Starts the handlers for commonly confused word pairs. Each message defines every word in its
    ''' group, so the handler needs no knowledge of which spelling the writer used.
    ''' </summary>
    Public Sub AffectEffect(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "Most of the time, ''affect'' is a verb and ''effect'' is a noun. Exceptions are rare.")
        End With
    End Sub

    ''' <summary>
    ''' CanCould and CanMay both define can, with different partners; the two texts are independent
    ''' literals, so editing one definition does not update the other.
    ''' </summary>
    Public Sub CanCould(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "''Could'' is used to express uncertainty of ability or commitment. ''Can'' is used to express confidence of ability. ")
        End With
    End Sub

    Public Sub CanMay(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "''Can'' is used to express confidence of ability or in casual language a request for permission. ''May'' is used to express the probability of ability or event or a request for permission in formal writing. ")
        End With
    End Sub
    ''' <summary>
    ''' Same pattern; WhoWhom at the next handler deals with case rather than with person versus
    ''' thing.
    ''' </summary>
    Public Sub WhoThatWhich(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "''Who'' refers to a person, ''that'' and ''which'' refer to an animal or a thing.")
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; the message is long and runs into a parenthesised explanation, all of it
    ''' posted as a single comment string.
    ''' </summary>
    Public Sub WhoWhom(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "''Whom'' is used when the sentence refers to a person as a him or her (e.g., object of a preposition or a transitive verb), ''who'' is used when the sentence refers to a person as a he or she (i.e., everywhere you do not use ''whom.''")
        End With
    End Sub

    ''' <summary>
    ''' The message says only that the text is two words, so it relies on the comment being anchored
    ''' to the selected word for the reader to know what is meant.
    ''' </summary>
    Public Sub Alot(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "This is two words, not one (a lot).")
        End With
    End Sub

    Public Sub AlreadyAllReady(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "''Already'' refers to time (e.g., I already cleaned my room); ''all ready'' is an indication of preparation (The students are all ready for the exam). ")
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; the message fits either spelling, since it defines one and rejects the other.
    ''' </summary>
    Public Sub AlrightAllRight(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "''All right'' means adequate or satisfactory. ''Alright'' is not a word.")
        End With
    End Sub
    Public Sub AnyoneAnyOne(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "''Anyone'' is a singular pronoun that is typically used to ascribe an action or characteristic to all people (e.g., anyone would have opened that door). ''Any one'' is a more dramatic version of any that refers to a person or group.")
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; the worked example about a state capital is part of the literal text.
    ''' </summary>
    Public Sub CapitalCapitol(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "''Capital'' refers to the seat of government (Raleigh is the capital of North Carolina). ''Capitol'' is used to refer to the building where legislators meet.")
        End With
    End Sub

    ''' <summary>
    ''' A backslash has no escape meaning in a VB string literal, so something\someone reaches the
    ''' Word comment with the backslash intact; the same applies in LoseLoose.
    ''' </summary>
    Public Sub ComplimentComplement(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "''Compliment'' means to praise (verb) or is a positive remark (noun). ''Complement'' means to complete or to add to in a different way (verb) or something\someone that completes or adds to in a different way (noun).")
        End With
    End Sub
    Public Sub DiscreetDiscrete(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "''Discreet'' means prudent or circumspect. ''Discrete'' means separate or distinct.")
        End With
    End Sub

    ''' <summary>
    ''' The method name is lowercase unlike its neighbours; it is used as it stands, and the message
    ''' explains both abbreviations so it fits either.
    ''' </summary>
    Public Sub egie(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "Use ''e.g.'' to clarify a preceding statement by citing an example. Use ''i.e.'' to clarify a preceding statement by expanding or restating the statement more specifically.")
        End With
    End Sub

    Public Sub ElicitIllicit(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "''Elicit'' is a verb that means to draw out or encourage a response. ''Illicit'' is an adjective that means illegal, inappropriate, or immoral. ")
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; the second quoted word in the message is spelled differently from the method
    ''' name, and the comment shows the message spelling.
    ''' </summary>
    Public Sub IngeniousIngeneous(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "''Ingenious'' means clever, intelligent, creative. ''Ingenuous'' means simple, innocent, or unsuspecting.")
        End With
    End Sub

    Public Sub LoseLoose(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "To ''lose'' something is to misplace it (e.g., keys) or have it taken away (e.g., privileges). ''Loose'' is used to communicate something\someone is completely free.")
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; defines three words in one comment so any of them can be selected.
    ''' </summary>
    Public Sub PeakPeekPique(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "''Peak'' is an apex. ''Peek'' is a quick glance. ''Pique'' means to arouse interest or agitation.")
        End With
    End Sub

    Public Sub PrincipalPrinciple(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "A ''principle'' is a rule of legal, moral, or natural origin. A ''principal'' is a person in a position of authority, such as the head of an elementary school.")
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; the example sentence in the literal uses capitol, matching the spelling in the
    ''' CapitalCapitol message.
    ''' </summary>
    Public Sub SiteSightCite(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "''Site'' is a place or website. ''Sight'' is a noun that refers to the capability of seeing, a device to aid the eye, or something worth seeing (the capitol is a sight worth seeing). ''Cite'' refers to the source of information (noun) or to refer to the source of information (verb).")
        End With
    End Sub

    Public Sub TenantTenet(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "A ''tenant'' is a person or organization that occupies a property rented from a landlord. A ''tenet'' is a principle or belief, such as in a religion.")
        End With
    End Sub

    ''' <summary>
    ''' Unlike the other confused-word messages, this one opens by stating that the usage is wrong
    ''' before defining the two words.
    ''' </summary>
    Public Sub ThenThan(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "Improper use of then or than. ''Then'' is related to time. ''Than'' is used to make comparative statements.")
        End With
    End Sub

    ''' <summary>
    ''' Gives the general agreement rule; the handlers that follow narrow it to indefinite, singular
    ''' or plural antecedents and differ from one another only in the example pronoun inside their
    ''' literal text.
    ''' </summary>
    Public Sub PronounAgreement1(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                "Pronouns are used to replace nouns and should agree with all other words in the sentence both in number and in gender.")
        End With
    End Sub
    ''' <summary>
    ''' The literal is indented one space further than elsewhere in the file, which affects only
    ''' source layout, not the posted text.
    ''' </summary>
    Public Sub PronounAgreementIndefiniteAntecedent(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                 "Use indefinite pronouns when referring to indefinite antecedent noun(s). The noun and pronoun should be in agreement.")
        End With
    End Sub
    ''' <summary>
    ''' PronounAgreementsheorhe, PronounAgreementhimorher and PronounAgreementitsingular share one
    ''' sentence frame for singular antecedents, changing only the example in parentheses.
    ''' </summary>
    Public Sub PronounAgreementsheorhe(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                 "Use indefinite pronouns when referring to a singular indefinite antecedent nouns (e.g., she or he). The noun and pronoun should be in agreement.")
        End With
    End Sub

    Public Sub PronounAgreementhimorher(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                 "Use indefinite pronouns when referring to a singular indefinite antecedent nouns (e.g., him or her). The noun and pronoun should be in agreement.")
        End With
    End Sub
    Public Sub PronounAgreementitsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                 "Use indefinite pronouns when referring to a singular indefinite antecedent nouns (e.g., it). The noun and pronoun should be in agreement.")
        End With
    End Sub

    ''' <summary>
    ''' Uses the plural-antecedent message without an example, the same frame as
    ''' PronounAgreementthey and PronounAgreementtheir; the method name is used as it stands.
    ''' </summary>
    Public Sub PronounAgreementUnclearAntecedent(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                 "Use indefinite pronouns when referring to plural indefinite antecedent nouns. The noun and pronoun should be in agreement.")
        End With
    End Sub

    Public Sub PronounAgreementthey(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                 "Use indefinite pronouns when referring to plural indefinite antecedent nouns (e.g., they). The noun and pronoun should be in agreement.")
        End With
    End Sub
    Public Sub PronounAgreementtheir(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                 "Use indefinite pronouns when referring to plural indefinite antecedent nouns (e.g., their or them). The noun and pronoun should be in agreement.")
        End With
    End Sub
    ''' <summary>
    ''' Same plural-antecedent frame, with it as the example pronoun; PronounAgreementitsingular
    ''' uses the same example under the singular frame.
    ''' </summary>
    Public Sub PronounAgreementitplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                 "Use indefinite pronouns when referring to plural indefinite antecedent nouns (e.g., it). The noun and pronoun should be in agreement.")
        End With
    End Sub

    ''' <summary>
    ''' Its text is fixed to a feminine pronoun referring to a masculine noun, so it applies only
    ''' in that one direction; PronounisMasculinefeminine covers the other.
    ''' </summary>
    Public Sub PronounisFemininemasculine(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Same Selection and Range pattern as every handler above; the message gives no example
        ' words, so the anchored selection alone identifies the pronoun.
        With applicationObject.Selection
            .Comments.Add(Range:=.Range, Text:= _
                 "The pronoun is feminine and refers to a masculine noun. The noun and pronoun should be in agreement.")
        End With
    End Sub
#End Region
End Class
