' Attaches fixed pieces of writing feedback as Word comments on whatever the user has selected.
' Each button handler follows the same steps: it reads the Comments collection and the Range from
' the current Selection of applicationObject, puts a constant message in an Object variable, and
' calls Comments.Add with that range and message. The messages cover misplaced and dangling
' modifiers, topic and concluding sentences, paragraph breaks, length, order and support, and
' illustration and narrative paragraphs. The handlers keep no state of their own apart from
' applicationObject and the live selection, so they can run in any order. None of them reads its
' IRibbonControl argument, so a handler cannot tell which control called it.
Imports Extensibility
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop.Word
Imports Microsoft.Office.Interop

Partial Public Class ConnectMLA41
    ''' <summary>
    ''' Office finds ribbon onAction callbacks by name and expects this signature. Renaming the Sub
    ''' or changing its parameter list detaches any button that calls it, even though the control
    ''' argument itself is never read.
    ''' </summary>
    Public Sub ModifierMisplacedModiferword(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        ' The comment collection and the range both come from the selection as it is when the
        ' button is clicked. The note therefore lands on whatever the user highlighted just before
        ' pressing.
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        ' When nothing is highlighted, the selection is a collapsed insertion point, and Add
        ' anchors the comment at that point instead of on a span of text.
        TheRange = applicationObject.Selection.Range
        ' Declared as Object because Comments.Add takes its text through an Object (COM Variant)
        ' parameter, so the literal is passed along unchanged.
        Dim strCommentText As Object
        strCommentText = "It is uncertain what this word is intended to describe (or modify). Rewrite the sentence so that the intended meaning is more clear."
        ' The Comment that Add returns is discarded, so the handler sets nothing but the text. Any
        ' other property of the new comment would have to be set on that return value here.
        ' Nothing catches exceptions, so a COM error from Add leaves the callback unhandled.
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Takes the same four steps as ModifierMisplacedModiferword, and only the literal differs,
    ''' here naming a prepositional phrase. The user decides which phrase is meant by what they
    ''' select.
    ''' </summary>
    Public Sub ModifierMisplacedModiferprepositionalphrase(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "It is uncertain what this prepositional phrase is intended to describe (or modify). Rewrite the sentence so that your intended meaning is more clear."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Present-participle member of the misplaced-modifier set. No grammar is analysed; the code
    ''' relies on the selection being the phrase that the message describes.
    ''' </summary>
    Public Sub ModifierMisplacedModiferpresentparticiple(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "It is uncertain what this present participle phrase is intended to describe (or modify). Rewrite the sentence so that your intended meaning is more clear."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Past-participle member of the set. The five misplaced-modifier messages share their second
    ''' sentence word for word, so a wording change made to one is not carried to the others.
    ''' </summary>
    Public Sub ModifierMisplacedModiferpastparticiple(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "It is uncertain what this past participle phrase is intended to describe (or modify). Rewrite the sentence so that your intended meaning is more clear."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Dependent-clause member of the misplaced-modifier set. Each click adds a new comment, so
    ''' pressing the button twice on the same selection gives two identical comments.
    ''' </summary>
    Public Sub ModifierMisplacedModiferdependentclause(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "It is uncertain what this dependent clause is intended to describe (or modify). Rewrite the sentence so that your intended meaning is more clear."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' The message says the phrase is not connected to the sentence, where the misplaced-modifier
    ''' messages say its target is uncertain. The steps are the same.
    ''' </summary>
    Public Sub ModifierDanglingModifier(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "This modifying phrase (i.e., dangling modifier) is not clearly connected with the rest of the sentence. Rewrite so that your intended meaning is more clear."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' First of the topic-sentence handlers. Each one places exactly one fixed sentence, so giving
    ''' several points on one selection takes several clicks and produces separate comments.
    ''' </summary>
    Public Sub ParagraphTopicSentenceIntroduce(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "The topic sentence should introduce the topic of the paragraph."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Asks only that a controlling idea exist. ParagraphTopicSentenceProvideParagraphTheme covers
    ''' what that idea should convey.
    ''' </summary>
    Public Sub ParagraphTopicSentenceNeedControllingIdea(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        ' The literal ends with a space, and Word keeps it as part of the comment text.
        strCommentText = "The topic sentence should have a controlling idea. "
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Nothing inspects the paragraph. The user marks where the organizing sentence is missing by
    ''' where they place the selection.
    ''' </summary>
    Public Sub MissingOrganizingSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "This paragraph is missing an introductory/organizing sentence or two."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' The examples of systematic ordering exist only in the message. The handler reorders nothing
    ''' and leaves the selected text unchanged.
    ''' </summary>
    Public Sub SentenceOrder(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "Sentences in a paragraph should be ordered systematically (e.g., compare and contrast, chronological, simple to complex, less important to more important, etc.)."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Pairs with SentenceOrder: that handler asks for an order, while this one asks for
    ''' transitional words that announce it. Each inserts its own comment.
    ''' </summary>
    Public Sub CommunicateOrder(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "Inform the reader of sentence organization with the use of transitional words (e.g., first or more important)."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Nothing here catches exceptions. If Word cannot supply a selection, for example with no
    ''' document open, the COM error from reading Selection leaves this callback unhandled.
    ''' </summary>
    Public Sub ParagraphTopicSentenceMostGeneral(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "The topic sentence should be the most general sentence in the paragraph."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Speaks of what the controlling idea should tell the reader.
    ''' ParagraphTopicSentenceNeedControllingIdea only asks that one be present.
    ''' </summary>
    Public Sub ParagraphTopicSentenceProvideParagraphTheme(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "The controlling idea in the topic sentence should inform the user of the theme of the paragraph."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' The one-idea rule is stated in the message and not enforced. The text is the same whether a
    ''' single sentence or the whole paragraph is selected.
    ''' </summary>
    Public Sub RelateTopicSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "Each paragraph should address only one idea. The topic sentence and all other sentences within the paragraph should relate and address the same idea."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' The topic sentence is absent, so the anchor is whatever range the user chooses, collapsed or
    ''' not. Add accepts either.
    ''' </summary>
    Public Sub ParagraphTopicSentenceNeedOne(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "The paragraph is missing a topic sentence."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Only the literal goes into the comment. No part of the selected text is quoted into the
    ''' note.
    ''' </summary>
    Public Sub ParagraphTopicSentenceIncomplete(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "The topic sentence is incomplete."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' The shortest message in the topic-sentence group. Unlike the Narrow, Expand and Broaden
    ''' handlers that follow, it offers no remedy.
    ''' </summary>
    Public Sub ParagraphTopicSentenceClarify(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "The topic sentence is unclear."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Narrow and Broaden give opposite advice ("more specific" against "too specific"). Each
    ''' ribbon control must point to the right method name to show the intended text.
    ''' </summary>
    Public Sub ParagraphTopicSentenceNarrow(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "Your controlling idea needs to be more specific."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Asks for the controlling idea to be developed rather than rescoped, between the Narrow and
    ''' Broaden messages in meaning.
    ''' </summary>
    Public Sub ParagraphTopicSentenceExpand(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "Expand on the controlling idea in the topic sentence."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' The counterpart of ParagraphTopicSentenceNarrow: its literal calls the controlling idea too
    ''' specific.
    ''' </summary>
    Public Sub ParagraphTopicSentenceBroaden(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "Your controlling idea is too specific."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' First of the concluding-sentence handlers. This one reports that a conclusion is missing,
    ''' while the handlers after it suggest kinds of conclusion to write.
    ''' </summary>
    Public Sub ParagraphConcludingSentenceNeedOne(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "You need a concluding sentence here."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Suggests ending on a final observation, one of several alternative conclusion styles offered
    ''' by the neighbouring handlers.
    ''' </summary>
    Public Sub ParagraphConcludingSentenceFinalObservation(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "Conclude with an interesting final observation here."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Suggests a predicted outcome backed by the paragraph. Like its siblings, it keeps nothing
    ''' between calls.
    ''' </summary>
    Public Sub ParagraphConcludingSentencePrediction(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "Conclude by suggesting an outcome that is supported by your paragraph."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Suggests a path forward as the conclusion. Clicking it after another conclusion handler
    ''' leaves both comments in place.
    ''' </summary>
    Public Sub ParagraphConcludingSentencePathForward(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "Conclude by suggesting a path forward."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Concerns the move to the next paragraph or section. Nothing checks that the selection is
    ''' actually a last sentence.
    ''' </summary>
    Public Sub ParagraphConcludingSentenceFlow(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "This last sentence should logically lead the reader to the next paragraph or section."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Asks the conclusion to restate the main idea. The message is a fixed literal like the
    ''' others.
    ''' </summary>
    Public Sub ParagraphConcludingSentenceRestate(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        ' The string is inserted exactly as written, so any punctuation change has to be made in
        ' this literal.
        strCommentText = "The concluding sentence should restate the main idea of the paragraph"
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Asks the conclusion to sum up the significance of an interpretation, in contrast to the
    ''' restating message above.
    ''' </summary>
    Public Sub ParagraphConcludingSentenceInterpretation(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "The concluding sentence should summarize the significance of your interpretation."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' The opening fragment "New information." serves as a label before the explanation. The whole
    ''' string goes into one comment.
    ''' </summary>
    Public Sub ParagraphConcludingNothinNew(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "New information. A conclusion should not present data that is not introduced and discussed in the paper's introduction and body."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Says the selected sentence should begin a paragraph. No paragraph mark is inserted, so
    ''' splitting the text is left to the writer.
    ''' </summary>
    Public Sub NewParagraph(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "This sentence should be a new paragraph."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' The opposite verdict to NewParagraph. It moves no text, so merging into the previous
    ''' paragraph is left to the writer.
    ''' </summary>
    Public Sub NoNewParagraph(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "This sentence should not begin a new paragraph. Combine and integrate this into the previous paragraph to make the organization clearer and more logical."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' No length is measured. Whether a paragraph is excessively long is decided by the person who
    ''' clicks.
    ''' </summary>
    Public Sub ParagraphTooLong(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "In most writing, excessively long paragraphs should be avoided."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    Public Sub ParagraphTooShort(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        ' The four-sentence limit exists only in this text. Nothing counts sentences, so a
        ' selection of any length receives the same comment.
        strCommentText = "Avoid short paragraphs (i.e., less than four sentences). Reserve the use of short paragraphs for introductions, conclusions, and lists."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Marks text that strays from the stated topic. The selection can span several paragraphs, and
    ''' the comment is anchored to all of it.
    ''' </summary>
    Public Sub OffFocus(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        ' The apostrophe in this literal is a typographic Unicode character that Word stores
        ' unchanged. The source file's encoding must preserve it.
        strCommentText = "This part of the paper isn’t clearly related to your stated topic. Revise or remove this section to increase the clarity and strength of the text."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' StateEarlier and StateLater give opposite placement advice. Neither moves the selected text.
    ''' </summary>
    Public Sub StateEarlier(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "This should be introduced earlier in the paper."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' The counterpart of StateEarlier. Only the word "later" separates the two literals.
    ''' </summary>
    Public Sub StateLater(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "This should be introduced later in the paper."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' A general note that the link between ideas is unclear. It does not say which idea is at
    ''' fault; that is left to where the user anchors it.
    ''' </summary>
    Public Sub ConnectionUnclear(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "The connection between these ideas is unclear."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Offers two remedies in one message, a new paragraph or a transition. It does not choose
    ''' between them.
    ''' </summary>
    Public Sub AbruptChange(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "Abrupt change of focus or topic. Need to start a new paragraph or insert transitional word, phrase or clause."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Judges the selected paragraph against the one before it. Nothing reads the previous
    ''' paragraph; the comment covers only the current selection.
    ''' </summary>
    Public Sub Sequencing(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "This paragraph does not logically follow from the previous one."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Flags information that was already given earlier in the document. No search for the earlier
    ''' mention is made.
    ''' </summary>
    Public Sub NotReallyNew(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "This information is presented here as if it were new, which it is not (it was mentioned previously)."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Asks for more detail on the selected line of thought. The comment is added without altering
    ''' the selection's text.
    ''' </summary>
    Public Sub MoreDetail(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "Add additional detail to more fully explain or support this line of thought."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' The longest message in this set. Comment length has no limit in this code, and Word shows
    ''' the text in full.
    ''' </summary>
    Public Sub EaseIntoDifficult(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "Allow the reader to ease into new information and tough subject matter within the paper. Start the paragraph with familiar information and then slowly introduce the detail and unfamiliar information. Always assume the reader is not as familiar with the subject as the writer."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Asks for an introductory paragraph for the section. Anchoring at the section start is the
    ''' user's choice, since the handler takes whatever range is selected.
    ''' </summary>
    Public Sub InrodcutoryParagraph(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "This section needs an introductory paragraph to help guide the reader. Introduce the key terms of this section to the reader."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' First of three ordering handlers (time, space, importance). They differ only in the ordering
    ''' their literal names.
    ''' </summary>
    Public Sub OrganizeTime(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "Organize your ideas in paragraph chronologically (i.e., in the order that they occurred)."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Spatial ordering member. Its example, lowest to highest, appears only in the message.
    ''' </summary>
    Public Sub Organizespatially(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "Organize your ideas in this paragraph spatially (e.g., lowest to highest)."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Importance ordering member. It states most to least important as its example.
    ''' </summary>
    Public Sub OrganizeImportance(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "Organize your ideas in order of importance (e.g., most important to least important)."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Calls for support from the literature for every main point. The code neither checks
    ''' citations nor counts them.
    ''' </summary>
    Public Sub SupportMainPoints(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "Every main point should have direct support from the literature."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Asks for more support, while BetterSupport asks for stronger support. The two are separate
    ''' buttons with separate texts.
    ''' </summary>
    Public Sub MoreSupport(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "The paragraph needs more support for your point."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    Public Sub BetterSupport(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        ' As in ParagraphTopicSentenceNeedControllingIdea, the literal ends with a space that is
        ' stored in the comment.
        strCommentText = "There are better supports for your argument. "
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' The most general message here. It names no specific problem and can be anchored to any
    ''' selection.
    ''' </summary>
    Public Sub Revise(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "This section should be revised further."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' First of the illustration-paragraph handlers. Its message names two acceptable forms of
    ''' topic sentence.
    ''' </summary>
    Public Sub ParagraphTypeIllustrationTopicSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "The topic sentence of an illustration paragraph either makes a statement or introduces the illustration(s)."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Asks for a series of examples, where ParagraphTypeIllustrationExtendedExample asks for one
    ''' example to be developed.
    ''' </summary>
    Public Sub ParagraphTypeIllustrationSeries(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "You should use a series of examples to support your topic."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Asks for an example where none exists, so the anchor is whatever point or span the user
    ''' selects.
    ''' </summary>
    Public Sub ParagraphTypeIllustrationNeed(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "You should use an example here to illustrate your point."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Asks for the selected example to be extended. The handler leaves the example's text
    ''' unchanged.
    ''' </summary>
    Public Sub ParagraphTypeIllustrationExtendedExample(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "Extend this example to help illustrate your point."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Lists time, importance and space as the ways to order examples. These match the three
    ''' Organize handlers above.
    ''' </summary>
    Public Sub ParagraphTypeIllustrationLogicalOrder(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "Arrange your examples in logical order (i.e., time, importance, or space)."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' First of the narrative-paragraph handlers. The message refers to the first paragraph of a
    ''' story, but nothing checks the selection's position.
    ''' </summary>
    Public Sub ParagraphTypeNarrativeTopicSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "The topic sentence of the first paragraph of a story should introduce that story."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' First-person and third-person advice come from separate handlers. Choosing the one that fits
    ''' the story is up to the user.
    ''' </summary>
    Public Sub ParagraphTypeNarrativeFirstPerson(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "Use first person (I or we) when telling an autobiographical story."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Third-person counterpart of ParagraphTypeNarrativeFirstPerson. Its literal lists the
    ''' pronouns in parentheses.
    ''' </summary>
    Public Sub ParagraphTypeNarrativeThirdPerson(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "Use third person (he, she, it or they) when you are telling a story that does not pertain to your own experience."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Chronological arrangement for narratives, echoing OrganizeTime but worded for narrative
    ''' paragraphs.
    ''' </summary>
    Public Sub ParagraphTypeNarrativeChronological(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "A narrative paragraph should be arranged chronologically within context (i.e. the order the events occurred)."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    Public Sub ParagraphTypeNarrativeInteresting(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        ' Visual Basic strings have no backslash escapes, so "\" appears in the comment exactly as
        ' typed.
        strCommentText = "A narrative paragraph should be meaningful and\or interesting to the reader."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' The message advises one place and a consistent set of participants per episode. It is
    ''' advisory text only.
    ''' </summary>
    Public Sub ParagraphTypeNarrativeStayFocused(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "Generally, keep a single episode in one geographical location, with a consistent participant, or set of participants."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' The message gives the historical present and shorter clauses as examples. The handler
    ''' changes no tense or wording.
    ''' </summary>
    Public Sub ParagraphTypeNarrativeDramatic(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "Use effective grammatical ways to signal a story climax or rising tension, such as the historical present (i.e., using present tense in a historical event) and shorter clauses."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Asks for point-in-time verbs in main plot clauses. Like the other handlers, it only
    ''' annotates the selection.
    ''' </summary>
    Public Sub ParagraphTypeNarrativePointinTime(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "Use short-duration punctiliar (point-in-time) verbs in the main clauses that record the primary plot line."
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' Lists who, what, when, where, why and how. ParagraphTypeNarrativeWho turns the first of
    ''' these into a single question.
    ''' </summary>
    Public Sub ParagraphTypeNarrativeComponents(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "A narrative paragraph should answer most of the following: who, what, when, where, why, and how?"
        TheComments.Add(TheRange, strCommentText)
    End Sub
    ''' <summary>
    ''' The only message phrased as a question, asking who the passage concerns. It is added the
    ''' same way as the statements above.
    ''' </summary>
    Public Sub ParagraphTypeNarrativeWho(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim TheComments As Microsoft.Office.Interop.Word.Comments
        TheComments = applicationObject.Selection.Comments
        Dim TheRange As Microsoft.Office.Interop.Word.Range
        TheRange = applicationObject.Selection.Range
        Dim strCommentText As Object
        strCommentText = "Who is this about?"
        TheComments.Add(TheRange, strCommentText)
    End Sub
End Class
