' Attaches fixed writing-feedback comments to the document being edited, one public handler per
' kind of style, grammar, sentence-structure, transition or modifier problem. Each handler
' receives the ribbon control that raised it, ignores it, and calls Comments.Add on the current
' Selection, using that Selection's own Range as the anchor and a hard-coded sentence as the text.
' The handlers share no state except the applicationObject field of this partial class, which must
' already refer to the running application before any handler runs. No handler calls another, so
' they work in any order and any number of times, and each call adds a new comment even when one
' with the same text already sits on that range.
Imports System.Runtime.InteropServices
Imports Extensibility
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop
Imports CustomComments
Imports System.Reflection

Partial Public Class ConnectMLA41


    'Style Ribbon Content

    Public Sub Filler(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Selection is read twice, once for its Comments collection and once for its Range, so the
        ' comment lands on whatever is selected at the moment of the click. A collapsed selection
        ' gives an insertion-point anchor rather than highlighted text. There is no Try block, so
        ' an exception from Comments.Add reaches the ribbon's caller unhandled and no comment is
        ' added.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The selected text is filler that adds to the length of your paper without adding sufficient value. Remove it and/or rewrite this portion of your paper.")
    End Sub

    ''' <summary>
    ''' The control argument is never read here or in any other handler in this file. It is present
    ''' because a ribbon button's action callback takes exactly one IRibbonControl parameter, and
    ''' removing it would change that expected signature.
    ''' </summary>
    Public Sub Redundant(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This text is repetitive, as you have previously made this point.")
    End Sub


    ''' <summary>
    ''' The literal is passed verbatim. Rewording it affects only comments created afterward;
    ''' comments already stored in documents keep the old text.
    ''' </summary>
    Public Sub VarySentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Using the same sentence structure over and over throughout a paper makes it a chore to read and can weaken the effectiveness of the text.")
    End Sub

    ''' <summary>
    ''' The whole message is one string literal, and this code passes all of it as the comment body
    ''' without splitting or shortening it.
    ''' </summary>
    Public Sub VaryVocabulary(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Frequent repetition of similar words weakens prose and discourages people from reading to the end of an essay. Use a wider variety of words to effectively convey intent and increase the readability of the text.")
    End Sub

    ''' <summary>
    ''' The example word inside the message is part of the literal. The handler does not inspect the
    ''' selected sentence to see how it already begins.
    ''' </summary>
    Public Sub VaryUseAdverb(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Vary sentence structure. Begin this sentence with an adverb and set it off with a comma (e.g., Eventually).")
    End Sub

    ''' <summary>
    ''' The ellipsis near the end is a single non-ASCII character. The source file must stay in an
    ''' encoding that preserves it, or the inserted comment text will change.
    ''' </summary>
    Public Sub VaryPrepositionalPhrase(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Vary sentence structure. Begin this sentence with an prepositional phrase and set it off with a comma (e.g., In the last year, …).")
    End Sub


    ''' <summary>
    ''' Like every handler here, it decides nothing from the selection's contents. The user's choice
    ''' of button and selection is the only input, so any text, even a single word, gets this
    ''' comment.
    ''' </summary>
    Public Sub VarySentenceLength(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Vary sentence length.")
    End Sub

    ''' <summary>
    ''' Sentence length is never measured. The comment is added whenever this handler runs, whether
    ''' the selection holds one long sentence or several short ones.
    ''' </summary>
    Public Sub ConfusingLongSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Make sure when writing that the sentence is not so long and wordy that the main point is lost. Complex sentences often strengthen a paper, but only when they convey the point clearly.")
    End Sub

    ''' <summary>
    ''' Only the message differs from the neighbouring handlers. Keeping the same one-call shape
    ''' means a change to how comments are added has to be repeated in each handler separately.
    ''' </summary>
    Public Sub ConfusingSubject(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The subject of your sentence should be easy to understand and clearly connected to the verb. It may help to reorganize the sentence in such a way that relationship between the subjects and verbs is clear.")
    End Sub

    ''' <summary>
    ''' The selection is used as it stands. It is not widened to the full sentence, so the comment
    ''' covers exactly what the user highlighted.
    ''' </summary>
    Public Sub InterruptingThought(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When a sentence contains an interrupting thought that separates the subject and the verb it can be hard for the reader to grasp the main point of the sentence. Try rearranging the sentence so the interrupting thought is at the beginning or end of the sentence.")
    End Sub

    ''' <summary>
    ''' Quoted examples sit inside the double-quoted VB literal with no escaping. Only a double
    ''' quote inside the text would have to be written twice.
    ''' </summary>
    Public Sub MissingStrongVerbs(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When a sentence is worded in such a way that the verbs are weak it makes the sentence weak. To strengthen the sentence, erase weak verbs and use the nouns in the sentence to create new strong verbs. Strong verbs are common verbs that change their stem spelling (i.e. do not end in -ed) in the simple past tense and past participle forms (e.g., sing-sang-sung or arise-arose-arisen).")
    End Sub

    ''' <summary>
    ''' The handler does not search the selection or the rest of the document for citations. It
    ''' always adds the same reminder.
    ''' </summary>
    Public Sub Evidence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "You have yet to discuss the evidence or cite any works that support this assertion.")
    End Sub


    ''' <summary>
    ''' Single quotes around the example lists need no escaping in a VB string. They appear in the
    ''' comment exactly as typed.
    ''' </summary>
    Public Sub Parallel(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use parallel grammatical structure in this list, such that each item is a verb or a noun or a phrase, e.g., 'eggs, bacon and toast' or 'jumping, riding and sitting.'")
    End Sub

    ''' <summary>
    ''' This general combine message stands apart from the coordinatingconj family below, which
    ''' names a specific conjunction for the same kind of advice.
    ''' </summary>
    Public Sub Combine(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "It would be more effective to combine these sentences. Combine and rewrite.")
    End Sub

    ''' <summary>
    ''' The coordinatingconj handlers form a family, one per conjunction. This message ends with a
    ''' trailing space, and that space is stored in the comment as is.
    ''' </summary>
    Public Sub coordinatingconjsemicolon(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Combine these two ideas into a single sentence using ';.' ")
    End Sub

    ''' <summary>
    ''' VB identifiers are case-insensitive, so a new handler whose name differs from one of these
    ''' only in letter case would clash with it and fail to compile.
    ''' </summary>
    Public Sub coordinatingconjand(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Join these two ideas by combining them into a single sentence using 'and.' ")
    End Sub

    ''' <summary>
    ''' The trailing space at the end of the literal is kept in the comment text.
    ''' </summary>
    Public Sub coordinatingconjbut(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Contrast these two ideas by combining them into a single sentence using 'but.' ")
    End Sub

    ''' <summary>
    ''' From here to the yet handler, each message follows the same three-sentence pattern: the
    ''' instruction, a shared middle sentence, and what the conjunction signals. No shared constant
    ''' holds the middle sentence, so rewording it means editing each literal.
    ''' </summary>
    Public Sub coordinatingconjfor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Combine these two ideas into a single sentence using 'for.' This will strengthen the relationship between the two ideas. The conjunction 'for' is used when one idea gives the reason for the other idea.")
    End Sub

    ''' <summary>
    ''' Nothing checks whether the selected sentences actually express a negative idea. The
    ''' explanation is attached unconditionally.
    ''' </summary>
    Public Sub coordinatingconjnor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Combine these two ideas into a single sentence using 'nor.' This will strengthen the relationship between the two ideas. The conjunction 'nor' is used to indicate a negative idea.")
    End Sub

    ''' <summary>
    ''' Identical in shape to its siblings. Only the conjunction and its described use differ in the
    ''' literal.
    ''' </summary>
    Public Sub coordinatingconjor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Combine these two ideas into a single sentence using 'or.' This will strengthen the relationship between the two ideas. The conjunction 'or' is used to provide a choice or offer an alternative.")
    End Sub

    ''' <summary>
    ''' The described causal use is fixed text. The handler does not examine the relationship
    ''' between the selected ideas.
    ''' </summary>
    Public Sub coordinatingconjso(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Combine these two ideas into a single sentence using 'so.' This will strengthen the relationship between the two ideas. The conjunction 'so' is used to show a causal relationship between two ideas.")
    End Sub

    ''' <summary>
    ''' Last of the conjunction family. A new conjunction needs its own handler with its own
    ''' message, since none of these take the conjunction as a parameter.
    ''' </summary>
    Public Sub coordinatingconjyet(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Combine these two ideas into a single sentence using 'yet.' This will strengthen the relationship between the two ideas. The conjunction 'yet' is used to introduce a surprising idea.")
    End Sub


    ''' <summary>
    ''' The list of pronouns is part of the literal and is not used to inspect the selection.
    ''' </summary>
    Public Sub ComplexRelativePronouns(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Relative pronouns that introduce dependent clauses can be used to create complex sentences. Use 'who, whom, whoever, whomever, that, which, or whose' to provide additional information about a person.)")
    End Sub

    ''' <summary>
    ''' This short message stands apart from the complex handlers that follow, which all repeat a
    ''' longer definition of a complex sentence.
    ''' </summary>
    Public Sub ComplexSubject(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "In a complex sentence it is common to put the subject of the sentence after the subordinator.")
    End Sub

    ''' <summary>
    ''' The definition sentence at the start of this literal is repeated word for word in the
    ''' complex handlers below. Changing it consistently means editing each of those literals.
    ''' </summary>
    Public Sub complexSubordinatingConjunction(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "A complex sentence has a complete (i.e., can stand alone (subject, verb, and complete idea)) independent clause and an incomplete (i.e., subject and verb only) dependent clause connected by a subordinating conjunction. Use a subordinating conjunction to create a complex sentence here.")

    End Sub

    ''' <summary>
    ''' Of the complex handlers, only the suggested group of subordinating conjunctions varies.
    ''' </summary>
    Public Sub complexResult(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "A complex sentence has a complete (i.e., can stand alone (subject, verb, and complete idea)) independent clause and an incomplete (i.e., subject and verb only) dependent clause. Use a subordinating conjunction that suggests enabling a result (e.g., 'as, because, since, so that') to create a complex sentence here.")

    End Sub

    ''' <summary>
    ''' The conjunction examples are fixed inside the message. Nothing picks them according to the
    ''' selected text.
    ''' </summary>
    Public Sub complexDependency(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "A complex sentence has a complete (i.e., can stand alone (subject, verb, and complete idea)) independent clause and an incomplete (i.e., subject and verb only) dependent clause. Use a subordinating conjunction that suggests dependency of conditions (e.g., 'as long as, even if, if, so that, unless, etc.') to create a complex sentence here.")

    End Sub

    ''' <summary>
    ''' Blank lines before End Sub have no effect. The handler still makes the single Comments.Add
    ''' call.
    ''' </summary>
    Public Sub complexContrast(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "A complex sentence has a complete (i.e., can stand alone (subject, verb, and complete idea)) independent clause and an incomplete (i.e., subject and verb only) dependent clause. Use a subordinating conjunction that suggests contrast (e.g., 'although, though, even though, where as, etc.,') to create a complex sentence here.")


    End Sub

    ''' <summary>
    ''' The example words in this message are passed through exactly as written.
    ''' </summary>
    Public Sub complexConclusion(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "A complex sentence has a complete (i.e., can stand alone (subject, verb, and complete idea)) independent clause and an incomplete (i.e., subject and verb only) dependent clause. Use a subordinating conjunction that suggests conclusion (e.g., 'finally or eventually) to create a complex sentence here.")

    End Sub

    ''' <summary>
    ''' Last of the complex handlers. Its suggested conjunctions are about timing, but the call is
    ''' otherwise the same as its siblings.
    ''' </summary>
    Public Sub complexTime(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "A complex sentence has a complete (i.e., can stand alone (subject, verb, and complete idea)) independent clause and an incomplete (i.e., subject and verb only) dependent clause. Use a subordinating conjunction that suggests timing (e.g., 'after, before, since, until, when, whenever, while, etc.') to create a complex sentence here.")


    End Sub
    ''' <summary>
    ''' Runon and RunOnTwoSentences differ by more than letter case. That matters because VB would
    ''' treat a sub named RunOn as the same identifier as this one.
    ''' </summary>
    Public Sub Runon(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This is a run-on sentence.")
    End Sub
    ''' <summary>
    ''' The run-on handlers that follow start their message with the same sentence as Runon and then
    ''' add a specific rewrite suggestion.
    ''' </summary>
    Public Sub RunOnTwoSentences(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This is a run-on sentence. Break up into two or more sentences.")
    End Sub

    ''' <summary>
    ''' The subordinator examples are part of the literal. The handler does not test whether the
    ''' selection already contains one.
    ''' </summary>
    Public Sub RunonAddSubordinator(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This is a run-on sentence. Rewrite by adding a subordinator (e.g., after, although, as, because, before, since, when, while, whereas, etc.).")
    End Sub

    ''' <summary>
    ''' The coordinator list is fixed text that the handler does not use to inspect the selection.
    ''' </summary>
    Public Sub RunonAddCoordinator(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This is a run-on sentence. Rewrite by adding a coordinator (e.g., for, and, nor, but, or, yet, so, etc.).")
    End Sub

    ''' <summary>
    ''' Same call shape as the other run-on handlers; only the final suggestion differs.
    ''' </summary>
    Public Sub RunonAddSemicolon(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This is a run-on sentence. Rewrite by adding a semicolon.")
    End Sub

    ''' <summary>
    ''' This general fragment message is followed by variants that name the missing part and either
    ''' combining or adding as the fix.
    ''' </summary>
    Public Sub SentenceFragment(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This is a sentence fragment. Rewrite to ensure that the sentence has both a subject and verb and is a complete thought.")
    End Sub

    ''' <summary>
    ''' Nothing detects which part is missing. The user's choice of handler determines whether the
    ''' comment says subject or verb.
    ''' </summary>
    Public Sub SentenceFragmentMissingSubjectCombine(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This sentence is missing a subject. Combine with a related sentence.")
    End Sub

    ''' <summary>
    ''' The add-subject variant differs from the combine variant only in its second sentence.
    ''' </summary>
    Public Sub SentenceFragmentMissingSubjectAddSubject(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This sentence is missing a subject. Add a subject to make a complete sentence.")

    End Sub

    ''' <summary>
    ''' The verb variants mirror the subject variants. Keeping the pairs parallel means editing both
    ''' when one wording changes.
    ''' </summary>
    Public Sub SentenceFragmentMissingVerbCombine(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This sentence is missing a verb. Combine with a related sentence.")
    End Sub

    ''' <summary>
    ''' The comment is always anchored to the current selection and never moved to a related
    ''' sentence.
    ''' </summary>
    Public Sub SentenceFragmentMissingVerbAddVerb(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This sentence is missing a verb. Add a verb to make a complete sentence.")
    End Sub

    ''' <summary>
    ''' This is the dependent-clause pair. Its messages do not use the phrase dependent clause even
    ''' though the names do.
    ''' </summary>
    Public Sub SentenceFragmentDependentClauseCombine(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This is not a complete sentence. Combine with a related sentence.")
    End Sub

    ''' <summary>
    ''' Only the second sentence differs from the combine variant.
    ''' </summary>
    Public Sub SentenceFragmentDependentClauseRewrite(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This is not a complete sentence. Rewrite to ensure that it is a complete idea.")

    End Sub


    ''' <summary>
    ''' This general transition message is followed by transition handlers, each keyed to one kind
    ''' of relationship and carrying its own example list.
    ''' </summary>
    Public Sub Transition(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Include a transition for greater clarity (e.g. likewise, for example, in contrast, accordingly).")
    End Sub

    ''' <summary>
    ''' No examples are given here, unlike the other transition handlers.
    ''' </summary>
    Public Sub TransitionWeak(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Your transitional statement is missing or is too weak.")

    End Sub
    ''' <summary>
    ''' The transition messages from here on end with a trailing space that is stored in the
    ''' comment. This one is the exception.
    ''' </summary>
    Public Sub transitionAddition(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a transitional expression that communicates addition here (e.g., also, further, furthermore, moreover, in addition, additionally, besides, again, equally important, first, finally).")

    End Sub
    ''' <summary>
    ''' The handler name is used as spelled. Any caller must refer to it by that exact spelling,
    ''' apart from letter case.
    ''' </summary>
    Public Sub transitionComparsion(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a transitional expression that communicates comparison here (e.g., 'likewise, similarly, in the same way, in a like manner, etc.'). ")

    End Sub

    ''' <summary>
    ''' The example list contains a repeated word, and it is passed through unchanged.
    ''' </summary>
    Public Sub transitionContrast(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a transitional expression that communicates contrast or abrupt change here (e.g., 'although, yet, however, in contrast, instead, nevertheless, otherwise, notwithstanding, still, otherwise, etc.'). ")

    End Sub
    ''' <summary>
    ''' This is one of the longer example lists. It is still a single literal with no line break, so
    ''' the comment body is one paragraph.
    ''' </summary>
    Public Sub transitionTime(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a transitional expression that communicates time here (e.g., 'after a few days, afterward, at last, at length, before, between, finally, immediately, in the meantime, later, meanwhile, next, soon, then, while, etc.'). ")
    End Sub

    ''' <summary>
    ''' Same shape as the other transition handlers; only the category and examples change.
    ''' </summary>
    Public Sub transitionPurpose(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a transitional expression that communicates purpose here (e.g., 'all things considered, for this purpose, to this end, with this in mind, with this object, etc.'). ")

    End Sub

    ''' <summary>
    ''' The examples are fixed and are not matched against the selected text.
    ''' </summary>
    Public Sub transitionPlace(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a transitional expression that communicates place here (e.g., 'adjacent to, below, beneath, beside, between, beyond, farther, here, nearby, nearer, on the opposite side, etc.'). ")
    End Sub

    ''' <summary>
    ''' The trailing space after the closing parenthesis becomes part of the comment.
    ''' </summary>
    Public Sub transitionResult(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a transitional expression that communicates result here (e.g., 'accordingly, as a result, because, consequently, for this reason, hence, so then, therefore, thereupon, thus, etc.'). ")

    End Sub
    ''' <summary>
    ''' Adds the comment regardless of whether the selection already contains an example phrase.
    ''' </summary>
    Public Sub transitionExample(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a transitional expression that communicates example here (e.g., 'for example, for instance, an instance of this, this can be seen in, etc.'). ")

    End Sub

    ''' <summary>
    ''' This list of summary phrases is embedded in the literal exactly as written.
    ''' </summary>
    Public Sub transitionSummary(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a transitional expression that communicates summary here (e.g., 'as has been noted, finally, in brief, in closing, in conclusion, in essence, in other words, in short, in summary, on the whole, to conclude, to sum up). ")

    End Sub

    ''' <summary>
    ''' This is the last transition handler. A new category needs a new handler, because the
    ''' category is not a parameter.
    ''' </summary>
    Public Sub transitionEmphasis(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Use a transitional expression that communicates emphasis here (e.g., 'basically, essentially, indeed, truly, undeniably, etc.). ")

    End Sub

    ''' <summary>
    ''' The modifier handlers begin here. Each gives one rule about placing or forming adjectives
    ''' and adverbs, and none reads the selected words.
    ''' </summary>
    Public Sub ModifierAdjectivebeforethenoun(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Place the adjective(s) before the noun that it is meant to describe.")

    End Sub

    ''' <summary>
    ''' The placement rule is fixed text. No part of speech in the selection is analysed.
    ''' </summary>
    Public Sub ModifierAdjectiveafteralinkingverb(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Place the adjective(s) after the linking verb that is related to the noun.")

    End Sub
    ''' <summary>
    ''' The adjective order is stated only in the message. Nothing in the code applies or checks it.
    ''' </summary>
    Public Sub ModifierAdjectivesorder(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When using two or more adjectives they should be ordered by: number, quality, size or shape, age, color, origin, and type.")

    End Sub

    ''' <summary>
    ''' Last handler in the class. Like the rest, its only effect is one new comment on the current
    ''' selection's range.
    ''' </summary>
    Public Sub ModifierAdverbly(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Modify this verb with an adverb. Adverbs can be created for most adjectives by simply adding -ly to the end.")

    End Sub

End Class
