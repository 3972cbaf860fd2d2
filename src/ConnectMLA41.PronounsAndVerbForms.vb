' Adds fixed grammar and style feedback to a Word document as review comments, one comment per
' call, placed on the user's current selection. Every method runs the same three steps: take the
' Comments collection from the applicationObject's Selection, take that Selection's Range, then
' call Comments.Add with a hard-coded message. The only shared state is the applicationObject
' field, which must refer to the running Word application before any of these methods runs. The
' methods do not depend on each other, so they can be called in any order and repeated. Each call
' adds a new comment, even when an identical one already sits on the same text.
Imports Extensibility
Imports Microsoft.Office.Core
Imports CustomComments

Partial Public Class ConnectMLA41

#Region "Comments"
    ''' <summary>
    ''' Flags a feminine pronoun whose antecedent is an indefinite noun. Like every method in this
    ''' region, its only input is the ribbon control, it reads the live selection when it runs, and
    ''' it adds exactly one comment. Any COM error that Word raises is not caught here, so it
    ''' reaches the caller.
    ''' </summary>
    Public Sub PronounisFeminineindefinite(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Both objects are held only in locals, so nothing about the selection is stored on the
        ' class between calls.
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        ' The collection comes from the current Selection, but Add still takes an explicit range,
        ' so the anchor is whatever Range is read on the next line.
        MYreview = applicationObject.Selection.Comments
        ' This is read at call time, so the comment attaches to the text selected when the command
        ' fires. A collapsed selection gives an empty range at the insertion point.
        Myrange = applicationObject.Selection.Range
        ' Comments.Add creates a new comment on every call and returns it. The returned Comment is
        ' not kept, so this code cannot change the text afterwards. Calling twice on the same text
        ' leaves two identical comments.
        MYreview.Add(Myrange, "The pronoun is feminine and refers to a indefinite noun. The noun and pronoun should be in agreement.")
    End Sub

    ''' <summary>
    ''' Same three-step pattern, with only the message changed: here a masculine pronoun refers to a
    ''' feminine noun. To change the wording, edit the literal passed to Add, because no shared
    ''' constant or resource supplies it.
    ''' </summary>
    Public Sub PronounisMasculinefeminine(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "The pronoun is masculine and refers to a feminine noun. The noun and pronoun should be in agreement.")
    End Sub

    ''' <summary>
    ''' Masculine counterpart of the feminine/indefinite note above. The two messages differ only in
    ''' the gender word, so an edit to one usually needs the same edit in the other.
    ''' </summary>
    Public Sub PronounisMasculineindefinite(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "The pronoun is masculine and refers to a indefinite noun. The noun and pronoun should be in agreement.")
    End Sub

    ''' <summary>
    ''' Note for a compound antecedent made of two plural nouns. Its advice is to use a plural
    ''' pronoun when the nouns are joined by or.
    ''' </summary>
    Public Sub PronounAgrrementCompundPlural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "This pronoun is singular and it refers to two (i.e., compound antecedent) plural nouns joined by an or an and. Use a plural pronoun when referring to a compound antecedent that contains two plural nouns joined by an or.")
    End Sub

    ''' <summary>
    ''' Pairs with the next callback, since both cover two singular nouns. This one handles nouns
    ''' joined by or, and its message asks for a singular pronoun.
    ''' </summary>
    Public Sub PronounAGreementCompundSingularor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "This pronoun is plural and it refers to two (i.e., compound antecedent) singular nouns joined by an or. Use a singular pronoun when referring to a compound antecedent that contains two singular nouns joined by an or.")
    End Sub

    ''' <summary>
    ''' Handles two singular nouns joined by and. Here the rule in the text reverses the or case and
    ''' calls for a plural pronoun.
    ''' </summary>
    Public Sub PronounAGreementCompundSingularand(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "This pronoun is singular and it refers to two (i.e., compound antecedent) singular nouns joined by an and. Use a plural pronoun when referring to a compound antecedent that contains two singular nouns joined by an and.")
    End Sub


    'Pronouns Cases

    Public Sub SUbjectivePronounFirstPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Starts the pronoun-case group. Each subjective callback names the expected form for one
        ' person and number; this one is first person singular, with I.
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use first person subjective (pronoun is the subject of the sentence) here (i.e., I).")
    End Sub

    ''' <summary>
    ''' English uses you for both numbers, so this text matches the second person plural subjective
    ''' callback exactly, and either one leaves the same comment.
    ''' </summary>
    Public Sub SubjectivePronounSecondPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use second person subjective (pronoun is the subject of the sentence) here (i.e., you).")
    End Sub

    ''' <summary>
    ''' Third person singular subjective. The listed forms include the relative pronouns who and
    ''' whoever alongside he, she and it.
    ''' </summary>
    Public Sub SubjectivePronounThirdPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use third person subjective (pronoun is the subject of the sentence) here (i.e., he, she, it, who, or whoever).")
    End Sub

    ''' <summary>
    ''' First person plural subjective, suggesting we.
    ''' </summary>
    Public Sub SubjectivePronounFirstPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use first person subjective (pronoun is the subject of the sentence) here (i.e., we).")
    End Sub

    ''' <summary>
    ''' Produces text identical to the second person singular subjective callback.
    ''' </summary>
    Public Sub SubjectivePronounSecondPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use second person subjective (pronoun is the subject of the sentence) here (i.e., you).")
    End Sub

    ''' <summary>
    ''' Third person plural subjective, suggesting they. This completes the six subjective
    ''' callbacks: three persons, each in two numbers.
    ''' </summary>
    Public Sub SubjectivePronounThirdPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use third person subjective (pronoun is the subject of the sentence) here (i.e., they).")
    End Sub

    ''' <summary>
    ''' Starts the objective-case set, which uses the same person and number layout as the
    ''' subjective set. This one is first person singular, suggesting me.
    ''' </summary>
    Public Sub ObjectivePronounFirstPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use first person objective (pronoun is the object of the sentence) here (i.e., me).")
    End Sub

    ''' <summary>
    ''' Same you overlap as in the subjective set: this text equals the second person plural
    ''' objective message.
    ''' </summary>
    Public Sub ObjectivePronounSecondPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use second person objective (pronoun is the object of the sentence) here (i.e., you).")
    End Sub

    ''' <summary>
    ''' Third person singular objective. Here whom and whomever mirror who and whoever in the third
    ''' person subjective message.
    ''' </summary>
    Public Sub ObjectivePronounThirdPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use third person objective (pronoun is the object of the sentence) here (i.e., him, her, it, whom, or whomever).")
    End Sub

    ''' <summary>
    ''' First person plural objective, suggesting us.
    ''' </summary>
    Public Sub ObjectivePronounFirstPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use first person objective (pronoun is the object of the sentence) here (i.e., us).")
    End Sub

    ''' <summary>
    ''' Gives output identical to the second person singular objective callback.
    ''' </summary>
    Public Sub ObjectivePronounSecondPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use second person objective (pronoun is the object of the sentence) here (i.e., you).")
    End Sub

    ''' <summary>
    ''' Third person plural objective, suggesting them. This ends the objective set.
    ''' </summary>
    Public Sub ObjectivePronounThirdPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use third person objective (pronoun is the object of the sentence) here (i.e., them).")
    End Sub

    ''' <summary>
    ''' Starts the possessive adjective set, where the form stands before a noun. This one is first
    ''' person singular, suggesting my.
    ''' </summary>
    Public Sub PossessiveAdjectivFirstPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use a first person possessive pronoun as an adjective (describes the ownership of the object of the sentence) here (i.e., my).")
    End Sub

    ''' <summary>
    ''' Second person singular possessive adjective, your. Its text matches the plural callback for
    ''' the same person.
    ''' </summary>
    Public Sub PossessiveAdjectivSecondPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use a second person possessive pronoun as an adjective (describes the ownership of the object of the sentence) here (i.e., your).")
    End Sub

    ''' <summary>
    ''' Third person singular possessive adjective. The message lists whose along with his, her and
    ''' its.
    ''' </summary>
    Public Sub PossessiveAdjectivThirdPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use a third person possessive pronoun as an adjective (describes the ownership of the object of the sentence) here (i.e., his, her, its, or whose).")
    End Sub

    ''' <summary>
    ''' First person plural possessive adjective, our.
    ''' </summary>
    Public Sub PossessiveAdjectivFirstPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use a first person possessive pronoun as an adjective (describes the ownership of the object of the sentence) here (i.e., our).")
    End Sub

    ''' <summary>
    ''' Leaves the same comment as the second person singular possessive adjective callback.
    ''' </summary>
    Public Sub PossessiveAdjectivSecondPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use a second person possessive pronoun as an adjective (describes the ownership of the object of the sentence) here (i.e., your).")
    End Sub

    ''' <summary>
    ''' Third person plural possessive adjective, their. This closes the adjective set.
    ''' </summary>
    Public Sub PossessiveAdjectivThirdPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use a third person possessive pronoun as an adjective (describes the ownership of the object of the sentence) here (i.e., their).")
    End Sub

    ''' <summary>
    ''' Starts the possessive pronoun set, where the form replaces a possessive adjective plus its
    ''' noun; this one is first person singular, mine. Unlike its siblings, the method name lacks
    ''' the word Pronoun, so search for it under this exact spelling.
    ''' </summary>
    Public Sub PossessiveFirstPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use a first person possessive pronoun (takes the place of the possessive adjective and noun) here (i.e., mine).")
    End Sub

    ''' <summary>
    ''' Second person singular possessive pronoun, yours. Its text equals the plural counterpart.
    ''' </summary>
    Public Sub PossessivePronounSecondPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use a second person possessive pronoun (takes the place of the possessive adjective and noun) here (i.e., yours).")
    End Sub

    ''' <summary>
    ''' Third person singular possessive pronoun, offering his or hers.
    ''' </summary>
    Public Sub PossessivePronounThirdPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use a third person possessive pronoun (takes the place of the possessive adjective and noun) here (i.e., his, or hers).")
    End Sub

    ''' <summary>
    ''' First person plural possessive pronoun, ours. Its parenthetical describes ownership of an
    ''' object or a prepositional phrase, while the other possessive pronoun messages use the
    ''' replacement wording.
    ''' </summary>
    Public Sub PossessivePronounFirstPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use a first person possessive pronoun (describes the ownership of the object of the sentence or prepositional phrase) here (i.e., ours).")
    End Sub

    ''' <summary>
    ''' Produces the same text as the second person singular possessive pronoun callback.
    ''' </summary>
    Public Sub PossessivePronounSecondPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use a second person possessive pronoun (takes the place of the possessive adjective and noun) here (i.e., yours).")
    End Sub

    ''' <summary>
    ''' Third person plural possessive pronoun, theirs. This closes that set.
    ''' </summary>
    Public Sub PossessivePronounThirdPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use a third person possessive pronoun (takes the place of the possessive adjective and noun) here (i.e., theirs).")
    End Sub

    ''' <summary>
    ''' Starts the reflexive set. Each message opens with the same sentence about emphasis and ends
    ''' with the agreement reminder; only the middle pair changes, here I-myself for first person
    ''' singular.
    ''' </summary>
    Public Sub ReflexiveFirstPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use reflexive pronouns when you want to emphasize that the subject of the sentence does an action to him- or herself. For first person singular use I-myself. The noun and pronoun should be in agreement.")
    End Sub

    ''' <summary>
    ''' Second person singular reflexive, you-yourself. Unlike the other case sets, the second
    ''' person plural message here has its own text, using yourselves.
    ''' </summary>
    Public Sub ReflexiveSecondPersonsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use reflexive pronouns when you want to emphasize that the subject of the sentence does an action to him- or herself. For second person singular use you-yourself. The noun and pronoun should be in agreement.")
    End Sub

    ''' <summary>
    ''' Third person singular reflexives are split into three callbacks by gender. This masculine
    ''' one gives he-himself.
    ''' </summary>
    Public Sub ReflexiveThirdPersonMasculinesingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use reflexive pronouns when you want to emphasize that the subject of the sentence does an action to him- or herself. For third person singular use he-himself. The noun and pronoun should be in agreement.")
    End Sub

    ''' <summary>
    ''' Feminine third person singular reflexive, she-herself.
    ''' </summary>
    Public Sub ReflexiveThirdPersonFemininesingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use reflexive pronouns when you want to emphasize that the subject of the sentence does an action to him- or herself. For third person singular use she-herself. The noun and pronoun should be in agreement.")
    End Sub

    ''' <summary>
    ''' Third person singular reflexive for the it-itself form. All three third person singular
    ''' messages share the phrase 'For third person singular', so the word pair is the only text
    ''' that tells them apart.
    ''' </summary>
    Public Sub ReflexiveThirdPersonUnidentifiedsingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use reflexive pronouns when you want to emphasize that the subject of the sentence does an action to him- or herself. For third person singular use it-itself. The noun and pronoun should be in agreement.")
    End Sub

    ''' <summary>
    ''' First person plural reflexive, we-ourselves.
    ''' </summary>
    Public Sub ReflexiveFirstPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use reflexive pronouns when you want to emphasize that the subject of the sentence does an action to him- or herself. For first person plural use we-ourselves. The noun and pronoun should be in agreement.")
    End Sub

    ''' <summary>
    ''' Second person plural reflexive, you-yourselves.
    ''' </summary>
    Public Sub ReflexiveSecondPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use reflexive pronouns when you want to emphasize that the subject of the sentence does an action to him- or herself. For second person plural use you-yourselves. The noun and pronoun should be in agreement.")
    End Sub

    ''' <summary>
    ''' Third person plural reflexive, they-themselves. This is the last of the eight reflexive
    ''' callbacks.
    ''' </summary>
    Public Sub ReflexiveThirdPersonplural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use reflexive pronouns when you want to emphasize that the subject of the sentence does an action to him- or herself. For third person plural use they-themselves. The noun and pronoun should be in agreement.")
    End Sub

    ''' <summary>
    ''' General subject-verb agreement note on number. Its literal ends with a space, and that space
    ''' becomes part of the stored comment text.
    ''' </summary>
    Public Sub SubjectVerbAgreement(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "The subject and verb of a sentence must agree in number (i.e., singular or plural). ")
    End Sub

    ''' <summary>
    ''' Narrower agreement note for a verb that agrees with a noun in an interrupting phrase. It
    ''' repeats the general agreement sentence, then adds the diagnosis and an instruction to
    ''' rewrite.
    ''' </summary>
    Public Sub SubjectVerbAgreementINteruptingPhrase(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "The subject and verb of a sentence must agree in number (i.e., singular or plural). Your verb agrees with the noun in the interrupting phrase rather than the subject of the sentence. Rewrite so that the subject and the verb of the sentence agree.")
    End Sub

    ''' <summary>
    ''' Explains what can serve as a subject, giving examples of nouns, -ing forms, verb phrases and
    ''' clauses.
    ''' </summary>
    Public Sub SubjectsSubjects(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "The subject of a sentence must be a noun (e.g., student, I, or a verb with -ing added (e.g., learning), verb phrase (e.g., To err is human.), or clause (e.g., What I like is pizza.).")
    End Sub

    ''' <summary>
    ''' Defines the complete subject as the noun or pronoun together with all of its descriptors.
    ''' </summary>
    Public Sub CompleteSubject(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "The complete subject of a sentence includes the noun or pronoun and all of the descriptors of that noun.")
    End Sub

    ''' <summary>
    ''' Position note: the subject usually comes before the main verb or verb phrase.
    ''' </summary>
    Public Sub SubjectsSubjectPosition(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "The subject of a sentence typically appears prior to the main verb or verb phrase.")
    End Sub

    ''' <summary>
    ''' Compound subject note: nouns joined by a conjunction such as and.
    ''' </summary>
    Public Sub SubjectsCompoundSubjects(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "More than one noun can be joined by a conjunction (e.g., and) to form a compound subject.")
    End Sub

    ''' <summary>
    ''' Implied-subject note for commands. Like the general agreement message, its literal ends with
    ''' a space.
    ''' </summary>
    Public Sub SubjectsUnstatedSubjects(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Commands sometimes have an implied subject (i.e., the subject is not spelled out within the sentence). ")
    End Sub

    ''' <summary>
    ''' Defines prepositions and the movement or position details that prepositional phrases add
    ''' about the subject and verb.
    ''' </summary>
    Public Sub PrepPrepositions(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "A preposition is a word that links nouns and pronouns to other phrases in the sentence. These prepositional phrases provide further information (i.e., movement or position) about the subject and verb.")
    End Sub

    ''' <summary>
    ''' States that a noun inside a prepositional phrase is never the subject, which is the idea the
    ''' interrupting-phrase agreement message relies on.
    ''' </summary>
    Public Sub PrepNounsinPrepositionalPhrases(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Nouns in prepositional phrases are never the subject of the sentence.")
    End Sub

    ''' <summary>
    ''' Starts the verb-form group by asking for an action verb, one that names what the subject
    ''' does.
    ''' </summary>
    Public Sub ActionVerb(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use an action verb (describes the action the subject performs) here.")
    End Sub

    ''' <summary>
    ''' Linking verb note for states of being, listing forms of be.
    ''' </summary>
    Public Sub verbformsLinkingVerbstateofbeing(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use an linking verb (describes a state of being) here (i.e., am, are, is, was, or were).")
    End Sub

    ''' <summary>
    ''' Second linking verb note, for verbs that join the subject to descriptive words. The examples
    ''' include sensory verbs and change verbs.
    ''' </summary>
    Public Sub verbformLinkingVerblinksubjectwithdescriptives(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use a linking verb (link the subject to descriptive words) here (e.g., a form of act, appear, become, feel, get, look, remain, seem, smell, sound, or taste).")
    End Sub

    ''' <summary>
    ''' Helping verb note for tense, with forms of have as examples.
    ''' </summary>
    Public Sub verbformHelpingVerbtense(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use a helping verb that communicates tense here (e.g., have, had, has been, etc.).")
    End Sub

    ''' <summary>
    ''' Helping verb note for negatives built with not.
    ''' </summary>
    Public Sub verbformHelpingVerbnegativestructure(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use a helping verb that communicates negative structure here (e.g., do not, is not, are not, etc.).")
    End Sub

    ''' <summary>
    ''' Helping verb note for questions, naming do, does and did.
    ''' </summary>
    Public Sub verbformHelpingVerbquestionstructure(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use a helping verb that communicates question structure here (e.g., do, does, or did).")
    End Sub

    ''' <summary>
    ''' Modal helping verb note, grouping its examples by ability, obligation, possibility and
    ''' advice.
    ''' </summary>
    Public Sub verbformModalVerbFormsPresent(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use a modal helping verb (indicates ability (e.g., can), obligation (e.g., must), possibility (e.g., may, might, or could), or advice (e.g., should)) here.")
    End Sub

    ''' <summary>
    ''' Infinitive note: after the marked verb, use to plus the bare form of the next verb.
    ''' </summary>
    Public Sub Iverbformnfinitives(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Use an infinitive (i.e., 'to' plus a bare form of the verb) following this verb.")
    End Sub

    ''' <summary>
    ''' Gerund note: the marked verb should be followed by a verb ending in -ing.
    ''' </summary>
    Public Sub verbformGerunds(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "This verb should be followed by a second verb with -ing added. ")
    End Sub

    ''' <summary>
    ''' Note for a verb that is the object of a preposition placed right after another verb; that
    ''' verb takes -ing.
    ''' </summary>
    Public Sub verbformPrepositions(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "If the object of a preposition is a verb and that preposition immediately follows a verb add -ing to the prepositional verb.")
    End Sub

    ''' <summary>
    ''' A style note rather than a grammar one: it flags a choppy passage and asks for a rewrite.
    ''' </summary>
    Public Sub Flow(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "This passage is choppy. Rewrite to improve the flow for clarity.")
    End Sub

    ''' <summary>
    ''' Last callback in the region, a general note that the meaning is unclear. Like the others, it
    ''' reads no state except the selection, so where its comment lands depends only on what the
    ''' user has selected.
    ''' </summary>
    Public Sub SentenceUnclear(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim MYreview As Microsoft.Office.Interop.Word.Comments
        Dim Myrange As Microsoft.Office.Interop.Word.Range
        MYreview = applicationObject.Selection.Comments
        Myrange = applicationObject.Selection.Range
        MYreview.Add(Myrange, "Unclear. Rewrite so that your intended meaning is more apparent to the reader.")
    End Sub
#End Region

End Class
