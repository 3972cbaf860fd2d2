' Ribbon button callbacks that attach a fixed feedback note, as a Word comment, to whatever text
' the user has selected in the active document. Every handler follows one pattern: read the
' Comments collection from the application's current Selection, then call Add with the Selection's
' Range and a hard-coded message. No handler reads its control argument or shares state with
' another, so which message appears depends only on which method a button is bound to. Handlers
' can run in any order and any number of times, and each click adds exactly one new comment.
Option Strict Off
Option Explicit On

Imports Microsoft.Office.Core
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports Microsoft.Office.Interop
Imports CustomComments
Imports MLAComments4.BracketCheck
Imports System.Text.RegularExpressions

Partial Public Class ConnectMLA41
	
#Region "Paragraph Tab"
    'The following macros are for the Paragraph tab

    'Macros for the Narrative paragraph type
    Public Sub ParagraphTypeNarrativeWhat(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The collection is taken from the Selection rather than the document, but Add on it still
        ' places a new comment in the document, anchored to the range passed in. Option Strict Off
        ' lets the property result go into the typed Word.Comments variable without an explicit
        ' cast.
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        ' Selection.Range is read at click time, so the note lands on whatever is selected at that
        ' moment. Pressing the button twice over the same text adds two identical comments,
        ' because nothing checks for an existing one.
        comm.Add(applicationObject.Selection.Range, "Add more detail about what happened.")
    End Sub
    ''' <summary>
    ''' Office resolves ribbon callbacks by name, so each Sub here must stay Public and keep its
    ''' name and its single IRibbonControl parameter to remain callable from a button.
    ''' </summary>
    Public Sub ParagraphTypeNarrativeWhen(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Both the collection and the range come from applicationObject, so the handler relies on
        ' Word having an active document window with a selection when the button fires.
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "When did this take place?")
    End Sub
    ''' <summary>
    ''' The Narrative handlers each put one of the what, when, where, why or how questions to the
    ''' writer. They differ only in the message string.
    ''' </summary>
    Public Sub ParagraphTypeNarrativeWhere(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Where did this happen?")
    End Sub
    ''' <summary>
    ''' Same two-step pattern as its neighbours. Only the literal passed to Add changes from one
    ''' handler to the next.
    ''' </summary>
    Public Sub ParagraphTypeNarrativeWhy(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Why did this happen?")
    End Sub
    ''' <summary>
    ''' Although the method is named How, its text asks about the causing events. The comment shows
    ''' the literal below, whatever the Sub is called.
    ''' </summary>
    Public Sub ParagraphTypeNarrativeHow(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "What were the events that caused this to take place?")
    End Sub

    'Submenu for Descriptive paragraph type
    Public Sub ParagraphTypeDescriptiveTopicSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The Descriptive handlers address the impression, detail and wording of a passage. Like
        ' every handler here, they leave the selected text unchanged and only add a comment beside
        ' it.
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "The topic sentence of a descriptive paragraph needs to create an overall impression of the subject.")
    End Sub
    ''' <summary>
    ''' Complains that the passage makes no impression at all. The next handler covers the different
    ''' case where an impression exists but is unclear.
    ''' </summary>
    Public Sub ParagraphTypeDescriptiveImpression(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "This passage does not leave an impression on the reader. Be more descriptive.")
    End Sub
    Public Sub ParagraphTypeDescriptiveUnclear(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "It is unclear what overall impression the reader should take away from this passage.")
    End Sub
    ''' <summary>
    ''' If the selection is only an insertion point, the comment is anchored to that collapsed range
    ''' instead of a span of text.
    ''' </summary>
    Public Sub ParagraphTypeDescriptiveConcreteDetails(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Include concrete details in your description.")
    End Sub
    ''' <summary>
    ''' The Vivid and Specific handlers target word choice. Apart from their message text, their
    ''' bodies are identical.
    ''' </summary>
    Public Sub ParagraphTypeDescriptiveVivid(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Use more vivid language here.")
    End Sub
    Public Sub ParagraphTypeDescriptiveSpecific(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Use more specific language here.")
    End Sub
    Public Sub ParagraphTypeDescriptiveSenses(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        ' The parentheses, commas and "e.g." inside the message are plain characters in the
        ' literal. Only a doubled quote would need escaping in a Visual Basic string.
        comm.Add(applicationObject.Selection.Range, "Good descriptive writing takes advantage of the physical senses or sensory details (e.g., sight, sound, smell, touch, or taste) to describe the subject.")
    End Sub

    'Submenu for Process paragraph type
    Public Sub ParagraphTypeProcessTopicSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        ' The message ends with a space, and that space becomes part of the comment text because
        ' the literal reaches Add unchanged.
        comm.Add(applicationObject.Selection.Range, "The topic sentence of a process paragraph needs to indicate the process and what the reader will understand or be able to do. ")
    End Sub

    ''' <summary>
    ''' The Process handlers cover a paragraph's topic sentence, steps, materials and transitions.
    ''' Each adds one comment to the current selection.
    ''' </summary>
    Public Sub ParagraphTypeProcessSteps(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        ' Visual Basic strings have no backslash escapes, so "and\or" appears in the comment
        ' exactly as typed, backslash included.
        comm.Add(applicationObject.Selection.Range, "A process paragraph should emphasize the steps of the process rather than examples and\or illustrations.")
    End Sub
    ''' <summary>
    ''' Adds a short note that a step is missing. It does not try to identify which step, since the
    ''' handler never reads the selected text.
    ''' </summary>
    Public Sub ParagraphTypeProcessStepMissing(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "You left out a step in the process.")
    End Sub
    Public Sub ParagraphTypeProcessOtherMaterials(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        ' As in the Steps handler, the backslash in "and\or" is kept literally in the comment.
        comm.Add(applicationObject.Selection.Range, "Be sure to include all the materials necessary for the reader to understand and\or complete the process.")
    End Sub
    Public Sub ParagraphTypeProcessTransitions(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        ' The last Process handler points the writer to transitional phrases that signal order.
        comm.Add(applicationObject.Selection.Range, "Make use of transitional phrases to communicate order.")
    End Sub

    'Submenu for definition paragraphtype
    Public Sub ParagraphTypeDefinitionTopicSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        ' The Definition handlers name specific defining techniques: synonym, category, negation,
        ' examples and varied evidence.
        comm.Add(applicationObject.Selection.Range, "The topic sentence for a definition paragraph should introduce and provide a clear definition of the term of interest.")
    End Sub
    ''' <summary>
    ''' Refers to emphatic order, a different ordering device from the step order the Process
    ''' transition message asks for.
    ''' </summary>
    Public Sub ParagraphTypeDefinitionOrder(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Use emphatic order in a definition paragraph.")
    End Sub
    Public Sub ParagraphTypeDefinitionSynonym(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Make use of synonyms (i.e.., what is this term like) to define this term.")
    End Sub
    ''' <summary>
    ''' The Category, Negation and Synonym handlers share one message layout, a technique name
    ''' followed by a parenthetical question. Only the technique and the question change.
    ''' </summary>
    Public Sub ParagraphTypeDefinitionCategory(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Make use of category (i.e., what group is the subject a larger part of) to define this term.")
    End Sub
    Public Sub ParagraphTypeDefinitionNegation(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Make use of negation (i.e., what is the subject NOT like) to define this term.")
    End Sub
    ''' <summary>
    ''' This handler's message is about word choice rather than definitions, though it sits under
    ''' the Definition section.
    ''' </summary>
    Public Sub ParagraphTypeDefinitionRightWord(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Use a more specifically descriptive word here.")
    End Sub
    Public Sub ParagraphTypeDefinitionTime(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        ' The trailing space in this literal also becomes part of the stored comment.
        comm.Add(applicationObject.Selection.Range, "Avoid the use of time in your definition. ")
    End Sub
    Public Sub ParagraphTypeDefinitionPlace(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Avoid the use of place in your definition.")
    End Sub
    ''' <summary>
    ''' The Examples and VariedEvidence handlers are paired: one asks for examples, and the next
    ''' asks that they not repeat the definition.
    ''' </summary>
    Public Sub ParagraphTypeDefinitionExamples(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Use examples to clarify your definition.")
    End Sub
    Public Sub ParagraphTypeDefinitionVariedEvidence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        ' The message is two sentences in one literal. Word shows it as one comment body.
        comm.Add(applicationObject.Selection.Range, "Examples should vary in their evidence. That is, examples should not be repetitive or simply a restatement of the definition.")
    End Sub

    'Submenu for Argument paragraph type
    Public Sub ParagraphTypeArgumentTopicSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        ' The Argument handlers cover the position, audience, evidence and tone of an argument,
        ' plus transitions for support and opposition.
        comm.Add(applicationObject.Selection.Range, "The topic sentence of an argument paragraph should state the position that the writer is advocating.")
    End Sub
    Public Sub ParagraphTypeArgumentKnowSomething(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Make sure you are making an argument on a topic that you know something about.")
    End Sub
    Public Sub ParagraphTypeArgumentKnowYourReaders(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        ' This is one of the longer messages. It is still passed whole as a single Add call, so
        ' the note appears as one comment rather than being split.
        comm.Add(applicationObject.Selection.Range, "It is important that you understand the intended audience of your argument. This includes understanding what the readers are likely to know, what is important to them, and what evidence they would be most convincing.")
    End Sub
    Public Sub ParagraphTypeArgumentPosition(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "If you are making an argument for something then take a strong position.")
    End Sub
    ''' <summary>
    ''' Asks only for more evidence. The selection decides where the note is anchored, not what it
    ''' says.
    ''' </summary>
    Public Sub ParagraphTypeArgumentSupportingEvidence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Provide more evidence for your argument.")
    End Sub
    Public Sub ParagraphTypeArgumentGeneralizations(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        ' The example phrase sits inside the parentheses of the literal, and the string ends with
        ' a space that is carried into the comment.
        comm.Add(applicationObject.Selection.Range, "Do not overgeneralize with your language (e.g., all reasonable people think). ")
    End Sub
    Public Sub ParagraphTypeArgumentEmotion(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Overuse of emotional arguments diminishes their impact and brings the objectivity of the writer into question.")
    End Sub
    ''' <summary>
    ''' The Emotion and Exaggeration handlers both warn against weak support, and either can be
    ''' applied to the same selection.
    ''' </summary>
    Public Sub ParagraphTypeArgumentExaggeration(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Do not use exaggeration to support your argument.")
    End Sub
    ''' <summary>
    ''' The TransitionOpposition and TransitionSupport handlers mirror each other. Each lists
    ''' example transition words in the message text itself.
    ''' </summary>
    Public Sub ParagraphTypeArgumentTransitionOpposition(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Use transitional phrases or words to introduce opposition in argument paragraphs (e.g., admittedly, nevertheless, and of course).")
    End Sub
    Public Sub ParagraphTypeArgumentTransitionSupport(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Use transitional phrases or words to introduce support in argument paragraphs (e.g., certainly, consequently, and furthermore).")
    End Sub

    'Submenu for Classification paragraph type
    Public Sub ParagraphTypeClassificationTopicSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        ' The Classification handlers ask for the target, the categories, the principle and the
        ' purpose of a classification.
        comm.Add(applicationObject.Selection.Range, "The topic sentence of a classification paragraph should include both the target of your classification (e.g., people) and the principle of classification.")
    End Sub
    Public Sub ParagraphTypeClassificationCategories(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Include your categories in your topic sentence.")
    End Sub
    ''' <summary>
    ''' The wording of this literal is shown to the writer exactly as written, because nothing
    ''' between the literal and Add edits it.
    ''' </summary>
    Public Sub ParagraphTypeClassificationClassificationPrinciple(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Describe the your method or rationale of your classification.")
    End Sub
    Public Sub ParagraphTypeClassificationDistinctCategories(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Make sure that your categories are distinct.")
    End Sub
    Public Sub ParagraphTypeClassificationPurpose(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        ' The message combines an instruction and a question in one comment.
        comm.Add(applicationObject.Selection.Range, "Include the overall purpose of the classification in your paragraph. What is the point?")
    End Sub
    Public Sub ParagraphTypeClassificationTransitionImportance(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Transitional phrases or words that emphasize importance (e.g., clearly) are effective in classification paragraphs.")
    End Sub
    Public Sub ParagraphTypeClassificationTransitionCategory(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        ' The spaced dots between the example phrases are ordinary characters in the literal and
        ' appear that way in the comment.
        comm.Add(applicationObject.Selection.Range, "Transitional phrases that make categories distinct (e.g., one type . . . another type) are effective for use in classification paragraphs.")
    End Sub

    'Submenu for Compare-Contrast paragraph type
    Public Sub ParagraphTypeCompareContrastTopicSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        ' The Compare-Contrast handlers cover the topic sentence, the two ways of organizing the
        ' paragraph, similarities, differences, transitions and the conclusion.
        comm.Add(applicationObject.Selection.Range, "A the topic sentence of a compare-contrast paragraph clearly indicates what you are re comparing and for what purpose (i.e.., to make judgments about two things or to better understand familiar things).")
    End Sub
    ''' <summary>
    ''' The PointbyPoint and TopicbyTopic handlers describe the two organizing choices. The writer
    ''' can be given either note, or both.
    ''' </summary>
    Public Sub ParagraphTypeCompareContrastPointbyPoint(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Use point-by-point organization when you want to make an immediate comparison of features or characteristics of your two subjects. Point-by-point organization compares the subjects sentence by sentence.")
    End Sub
    Public Sub ParagraphTypeCompareContrastTopicbyTopic(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        ' The message ends with a space, kept as part of the comment.
        comm.Add(applicationObject.Selection.Range, "Use topic-by-topic organization when you want to present a complete picture of both subjects. Topic0by-topic organization completely presents one subject; then the other. ")
    End Sub
    ''' <summary>
    ''' Similarities and Differences are one-line prompts. Their longer Transition counterparts
    ''' below give example phrases.
    ''' </summary>
    Public Sub ParagraphTypeCompareContrastSimilarities(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Highlight more similarities.")
    End Sub
    Public Sub ParagraphTypeCompareContrastDifferences(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Highlight more points of contrast.")
    End Sub
    Public Sub ParagraphTypeCompareContrastTransitionSimilarities(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Transitional phrases or words that emphasize similarities (e.g., at the same time, in the same way, and similarly) are effective in compare-contrast paragraphs.")
    End Sub
    Public Sub ParagraphTypeCompareContrastTransitionDifferences(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Transitional phrases that emphasize differences (e.g., conversely, on the contrary, and however) are effective for use in compare-contrast paragraphs.")
    End Sub
    ''' <summary>
    ''' The last Compare-Contrast handler is about the concluding sentence. Like the others, it only
    ''' adds a comment at the selection.
    ''' </summary>
    Public Sub ParagraphTypeCompareContrastConcludingSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "The concluding sentence of a compare-contrast paragraph should emphasize should offer some meaningful conclusion of the compare-contrast exercise (i.e., so what).")
    End Sub

    'Cause-Effect paragraph type
    Public Sub ParagraphTypeCauseEffectTopicSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        ' The Cause-Effect handlers check the topic sentence, the validity and support of causal
        ' claims, and transitions for causes and effects.
        comm.Add(applicationObject.Selection.Range, "The topic sentence for a cause-effect paragraph should indicate whether the focus will be on causes, effects, or both.")
    End Sub
    Public Sub ParagraphTypeCauseEffectValidCauses(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Ensure that the causes-effect relationship is valid.")
    End Sub
    Public Sub ParagraphTypeCauseEffectOversimplification(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Avoid overly simple conclusions. That is, do not make conclusive statements that are unsupported.")
    End Sub
    ''' <summary>
    ''' A short generic prompt. Its body is identical to the other handlers apart from the literal.
    ''' </summary>
    Public Sub ParagraphTypeCauseEffectMoreSupport(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Add more support for this point.")
    End Sub
    Public Sub ParagraphTypeCauseEffectTransitionCauses(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Transitional phrases or words that show causes should be used in cause-effect paragraphs (e.g., for this reason, the first cause, and the most important cause).")
    End Sub
    ''' <summary>
    ''' The effects counterpart of the handler above. It differs only in its list of example
    ''' phrases.
    ''' </summary>
    Public Sub ParagraphTypeCauseEffectTransitionEffects(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        comm.Add(applicationObject.Selection.Range, "Transitional phrases or words that show effects should be used in cause-effect paragraphs (e.g., accordingly, as a result, and consequently).")
    End Sub

    'Citations Menu
    Public Sub CitationsParenthetical(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        ' The apostrophe and ellipsis in this literal are typographic Unicode characters. The
        ' source file's encoding must keep them for the comment to show them correctly.
        comm.Add(applicationObject.Selection.Range, "When paraphrasing a work by a single author, cite the author’s name and the referenced page numbers in parentheses at the end of the sentence. For example: The main character grows in respect to his attitudes about learning… (Smith 11). (MLA Chapter 6, 6.3, 216-19).")
    End Sub

    ''' <summary>
    ''' This name uses the singular "Citation", unlike the two handlers beside it. Because callbacks
    ''' are found by name, that exact spelling is what a button has to use.
    ''' </summary>
    Public Sub CitationWithinText(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        ' One literal holds two alternative citation examples, so the whole explanation arrives as
        ' a single comment.
        comm.Add(applicationObject.Selection.Range, "When citing an author’s name in text before paraphrasing or quoting a single work, place the inclusive page numbers in parenthesis before the punctuation at the end of the sentence being paraphrased or quoted. For example: Smith carried the memory of his daughter with him as he journeyed home (111-26). Or cite the page number after the names have been written in the sentence. For example: Smith (111-26) carried the memory of his daughter with him as he journeyed home (MLA Chapter 6, 6.3, 216-19).")
    End Sub

    ''' <summary>
    ''' Unlike the two handlers before it, this one gives a general matching rule between in-text
    ''' citations and works-cited entries rather than a placement example.
    ''' </summary>
    Public Sub CitationsGeneralRule(ByVal control As Microsoft.Office.Core.IRibbonControl)
        Dim comm As Word.Comments = applicationObject.Selection.Comments
        ' Like every handler in this file, the call adds a new comment and leaves any comments
        ' already on the selection in place.
        comm.Add(applicationObject.Selection.Range, "When using in-text citations, it is always good to make sure that the citation matches the format in the work cited. If a citation in the work cited omits the author name and is listed by title, the in-text citation should also omit the author name and be listed by title. (MLA Chapter 6, 6.4.4, 223-24).")
    End Sub

#End Region
End Class
