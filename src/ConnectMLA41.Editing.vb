Imports Microsoft.Office.Core
Imports Extensibility
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Word
Imports CustomComments

Partial Public Class ConnectMLA41

    'the following set of methods add comments to the users' documents


#Region "punctuation errors"
    ''' <summary>
    ''' Ribbon callbacks are bound by name, so renaming this Sub, or any handler below, breaks the
    ''' button whose onAction attribute names it. The IRibbonControl parameter must stay in the
    ''' signature even though no handler here reads it.
    ''' </summary>
    Public Sub EditDoubleQuotation(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about a missing double quotation mark

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        ' Selection belongs to the active window, so with several documents open the comment goes
        ' into whichever one has focus. If no document is open, Word raises a COM error when
        ' Selection is read, and that error reaches the ribbon call unhandled.
        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        ' Add anchors the new comment to the given range and returns it. The comment joins the
        ' whole document's comment list even though the collection object came from the selection.
        ' Both lines read the selection during the same click on Word's UI thread, so they see the
        ' same range.
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use a double quotation mark here.") 'add a new comment here

    End Sub

    ''' <summary>
    ''' This and every handler below repeat the same two calls as EditDoubleQuotation with only the
    ''' fixed text changed. A change to how comments are placed has to be made in each of them to
    ''' keep the buttons consistent.
    ''' </summary>
    Public Sub EditApostrophe(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about a missing apostrophe

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use an apostrophe here.") 'add a new comment here

    End Sub

    Public Sub EditParentheses(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about missing parentheses

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use parentheses here.") 'add a new comment here

    End Sub

    Public Sub EditBrackets(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about missing brackets

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        ' The square brackets are plain characters in the comment text. Word shows them to the
        ' reader and does not interpret them.
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use brackets [ ] here.") 'add a new comment here

    End Sub

    Public Sub EditBraces(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about missing braces

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        ' The braces are plain characters in the comment text, with no formatting meaning in
        ' Visual Basic strings or in Word comments.
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use braces { } here.") 'add a new comment here

    End Sub

    Public Sub EditHyphen(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about a missing hyphen

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use a hyphen here.") 'add a new comment here

    End Sub

    Public Sub EditEnDash(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about a missing en dash

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use an en dash here.") 'add a new comment here

    End Sub

    Public Sub EditEmDash(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about a missing em dash

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use an em dash here.") 'add a new comment here

    End Sub

    ''' <summary>
    ''' The trailing 2 in this and the following symbol handlers is part of the callback name the
    ''' ribbon binds to. Keep it exactly as it is when editing.
    ''' </summary>
    Public Sub EditAmpersand2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about a missing ampersand

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use an ampersand here.") 'add a new comment here

    End Sub

    Public Sub EditPercent2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about a missing percent

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use the percent symbol here.") 'add a new comment here

    End Sub

    Public Sub EditSlash2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about a missing slash

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use a slash here.") 'add a new comment here

    End Sub

    Public Sub EditBackslash2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about a missing backslash

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use a backslash here.") 'add a new comment here

    End Sub

    Public Sub EditAtSymbol2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about a missing symbol

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use the at symbol here.") 'add a new comment here

    End Sub

    Public Sub EditDollarSign2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about a missing symbol

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use a dollar sign here.") 'add a new comment here

    End Sub

    Public Sub EditAsterisk2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about a missing symbol

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use an asterisk here.") 'add a new comment here

    End Sub

    Public Sub EditPound2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about a missing symbol

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use the pound sign here.") 'add a new comment here

    End Sub

    Public Sub EditAngleBracket2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about a missing symbol

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        ' Only the words "angle brackets" appear in the comment. The literal holds no angle
        ' bracket characters, so nothing in it can be read as markup.
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use angle brackets here.") 'add a new comment here

    End Sub

    Public Sub EditCaret2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about a missing symbol

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use a caret here.") 'add a new comment here

    End Sub

#End Region

#Region "Formatting"
    ''' <summary>
    ''' The formatting handlers only attach a note. They never change the indentation, spacing or
    ''' margins of the selected text, so the document layout stays as the student left it.
    ''' </summary>
    Public Sub LineIndent(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about indentation

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Indent this line.") 'add a new comment here

    End Sub

    Public Sub ParagraphIndent(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about indentation

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Indent this paragraph.") 'add a new comment here

    End Sub

    Public Sub QuoteIndent(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about indentation

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Indent this quote.") 'add a new comment here

    End Sub

    Public Sub SingleLineSpacing(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about single-line spacing

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        ' The note leaves the selected text as it is. The teacher picks the span and the student
        ' applies the spacing.
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "This section of text should be single-spaced.") 'add a new comment here

    End Sub

    Public Sub DoubleLineSpacing(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about spacing between lines

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "This section of text should be double-spaced.") 'add a new comment here

    End Sub

    Public Sub InsertLine(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about inserting a blank line

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Insert a line here.") 'add a new comment here

    End Sub

    Public Sub Removeextraline(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about an unnecessary line that should be deleted

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        ' The comment is anchored to whatever the teacher selected. If the blank line itself is
        ' selected, the comment sits on that empty paragraph.
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "There is an unnecessary line here; delete it.") 'add a new comment here

    End Sub

    Public Sub IncorrectMargins(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about incorrect margins

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        ' This text sends the student back to the assignment instructions rather than giving a
        ' margin size. It stays valid whatever margins a given assignment asks for.
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Your margins appear to be incorrect. Please re-read the assignment instructions to correct this error.") 'add a new comment here

    End Sub

    Public Sub ReReadSpacing(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about incorrect line spacing

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        ' As with the margin note, no spacing value is stated, so the same button works for
        ' assignments with different spacing rules.
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Your line spacing appears to be incorrect. Please re-read the assignment instructions to correct this error.") 'add a new comment here

    End Sub

#End Region

#Region "Sentence Structure"

    ''' <summary>
    ''' The sentence-structure handlers, like the rest, add advice only and leave the selected
    ''' wording unchanged.
    ''' </summary>
    Public Sub ActiveVoice(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about use active voice

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use verbs in the active rather than passive voice.") 'add a new comment here

    End Sub

    ''' <summary>
    ''' This handler and the three after it all advise passive voice, each with a different reason.
    ''' Which one applies is left to the teacher's choice of button.
    ''' </summary>
    Public Sub DrawAttention(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about use passive voice to draw attention

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "In this instance, use passive voice to draw attention to the object of the sentence.") 'add a new comment here

    End Sub

    Public Sub AvoidNaming(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about use passive voice

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use passive voice to avoid naming the actor in this sentence.") 'add a new comment here

    End Sub

    Public Sub Continuity(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about use passive voice

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use of passive voice here will help maintain the continuity of the passage.") 'add a new comment here

    End Sub

    Public Sub EmphasizeReceiver(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about use passive voice

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use passive voice to emphasize the receiver of the action. Place the receiver of the action in the subject position of the sentence.") 'add a new comment here

    End Sub

    ''' <summary>
    ''' Tense consistency usually concerns a whole passage. The comment covers only the selected
    ''' range, so the teacher should select the whole passage the note refers to.
    ''' </summary>
    Public Sub UseConsistentTense(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about use consistent verb tense

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use consistent verb tense throughout this passage.") 'add a new comment here

    End Sub

#End Region

#Region "Verb Use - Present"

    ''' <summary>
    ''' The present-tense handlers in this region cover the general instruction first, then the
    ''' specific spelling rules for forming present participles.
    ''' </summary>
    Public Sub UsePresentTense(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about use present tense

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use present tense.") 'add a new comment here

    End Sub

    Public Sub PresentPerfecthaveorhas(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about use of present perfect tense

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use a helping verb (e.g., have) with a past participle to show that something began in the past and affects the present (present perfect tense).") 'add a new comment here

    End Sub

    Public Sub PresentProgressive(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about use of present progressive tense

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        ' Single quotes inside a double-quoted Visual Basic literal need no escaping; only a
        ' double quote would have to be doubled. The quoted phrases appear in the comment exactly
        ' as typed.
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use present progressive tense (indicates that an action is happening now or for a period of time) here. It is associated with words like now or currently and phrases like 'this moment', 'this week', 'this month', or 'this year'.") 'add a new comment here

    End Sub

    Public Sub Progressiveonaregularbasis(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about use of present progressive tense

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Present progressive tense is intended for use when an action is ongoing. Do not use it for situations where something occurs on a regular basis. Use present tense.") 'add a new comment here

    End Sub

    Public Sub AddingforPresentParticiples(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about use of present progressive tense

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Add an -ing to the base form of the word to form the present participle.") 'add a new comment here

    End Sub

    Public Sub endine(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about use of present progressive tense

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "If the regular verb ends in -e remove the -e and add -ing to from the present participle (e.g., make-making).") 'add a new comment here

    End Sub

    Public Sub vowelconsvowel(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about use of present progressive tense

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "If the regular verb ends in consonant-vowel-consonant combination double the last consonant and add -ing to form the present participle (e.g., run-running).") 'add a new comment here

    End Sub

    Public Sub endsinie(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about use of present progressive tense

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "If the regular verb ends in -ie remove the -ie and add -ying to from the present participle (e.g., die-dying).") 'add a new comment here

    End Sub

    Public Sub vowelconsvowelstressed(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about use of present progressive tense

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "If the regular verb of two or more syllables ends in a stressed consonant-vowel-consonant combination double the last consonant and add -ing to form the present participle (e.g., refer-referring).") 'add a new comment here

    End Sub

    Public Sub vowelconsvowelunstressed(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about use of present progressive tense

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        ' The trailing space is part of the literal and is stored at the end of the comment text
        ' as written.
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "If the regular verb of two or more syllables ends in an unstressed consonant-vowel-consonant combination add -ing to form the present participle (e.g., visit-visiting). ") 'add a new comment here

    End Sub

    Public Sub PresentPerfectProgressive(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about the use of present perfect progressive tense

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use present perfect progressive tense to indicate that an action has been in progress and continues to continue at present (e.g., has been riding).") 'add a new comment here

    End Sub

#End Region

#Region "Conditional Verbs - Present"

    ''' <summary>
    ''' The conditional-verb handlers describe the rule in words and do not look at the selected
    ''' clause.
    ''' </summary>
    Public Sub PresentorPossibleFuture(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about present or future verb forms

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        ' The trailing space inside the quotes is kept in the comment text. Word does not trim it.
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "If your if clause (conditional clause) verb form is in the present tense then your dependent clause must be in the present or future tense. ") 'add a new comment here

    End Sub

    Public Sub UnlikelyPresent(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about unlikely present conditional verbs

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        ' The ellipsis here is a single Unicode character. The source file must be saved in an
        ' encoding that preserves it, or the comment will show a replacement character.
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "If the present conditional phrase is unlikely (e.g., If I could fly…) you should use would (to express a condition) or could (to express a possibility) preceding the dependent clause verb.") 'add a new comment here

    End Sub

#End Region

#Region "Verb Use - Past"

    ''' <summary>
    ''' The past-tense handlers follow the same pattern. Each inserts one fixed sentence and reads
    ''' nothing from the selected text.
    ''' </summary>
    Public Sub UsePastTense(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about using past tense

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use past tense.") 'add a new comment here

    End Sub

    Public Sub PastTenseAdded(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about using simple past tense

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        ' The leading space is part of the literal, so the comment text in Word starts with a
        ' space.
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, " For simple past tense all verbs only have a single form. Add -ed to the end of the verb.") 'add a new comment here

    End Sub

    Public Sub PastTensewas(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about using singular simple past tense of be

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        ' The literal starts with a space, which appears at the start of the comment. The single
        ' quotes around was are plain characters.
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, " For the singular simple past tense form of be use 'was.'") 'add a new comment here

    End Sub

    Public Sub PastTensewere(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about using plural simple past tense of be

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        ' The single quotes around were are literal characters and need no escaping inside the
        ' double-quoted string.
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "For the plural simple past tense form of be use 'were.'") 'add a new comment here

    End Sub

    Public Sub PastTenseQuestions(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about forming past tense questions

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        ' Single quotes around did are shown to the student as written.
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use 'did' before the subject and change the verb to its base form to create a past tense question.") 'add a new comment here

    End Sub

    Public Sub PastTensePastPerfectTense(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about using past perfect tense

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        ' The leading space is kept in the comment text. The sentence about subject-verb agreement
        ' is part of the same comment, not a separate one.
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, " For past perfect tense use the standard verb with an ending of -ed preceded by the word 'had.' The subject and verb of a sentence must agree in number (i.e., singular or plural).") 'add a new comment here

    End Sub

#End Region

#Region "Verb Use - Past Conditional"

    ''' <summary>
    ''' This region's handlers each add one comment per click, like every other handler, however
    ''' long the advice text is.
    ''' </summary>
    Public Sub PastTenseImpossiblePast(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about impossible past conditional verb forms

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        ' The spaced dots here are three separate characters, unlike the single ellipsis character
        ' used in the unlikely-present note.
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "In order to use impossible past conditional verb form use past perfect tense (e.g., If you had asked me . . .) in the if clause use a past participle preceded by would have in the dependent clause.") 'add a new comment here

    End Sub

    Public Sub PastTensePastProgressive(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about using past progressive tense

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use past progressive tense to indicate that an action was taken at a time in the past (e.g., was riding).") 'add a new comment here

    End Sub

    Public Sub PastTenseNeedHelpingVerb(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about missing helping verb with past tense

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "The verb form in use (i.e., past participle) needs a helping verb (e.g., have).") 'add a new comment here

    End Sub

    Public Sub PastTenseModalVerbFormsPast(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about using modal verb form with past tense sentence

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        ' The nested parentheses are plain text. Visual Basic does not treat parentheses inside a
        ' string literal as code.
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use a modal helping verb (indicates ability (e.g., could), obligation (e.g., had to), possibility (e.g., might have), or advice (e.g., should have) here.") 'add a new comment here

    End Sub

#End Region

#Region "Verb Use - Future"

    ''' <summary>
    ''' UseFutureTense and FutureTense are separate callbacks with different texts. Each name must
    ''' stay matched to its own ribbon button.
    ''' </summary>
    Public Sub UseFutureTense(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about using future tense

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use future tense.") 'add a new comment here

    End Sub


    Public Sub FutureTense(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about using future tense

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        ' The single quotes around will are shown as written. The agreement reminder comes before
        ' the tense rule in the same comment.
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "The subject and verb of a sentence must agree in number (i.e., singular or plural). For future tense use the standard verb form preceded by the word 'will.'") 'add a new comment here

    End Sub


    Public Sub FutureProgressive(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about using future progressive tense

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use future progressive tense to indicate that an action will be in progress in the future (e.g., will be riding).") 'add a new comment here

    End Sub

#End Region

#Region "Word Choice"

    ''' <summary>
    ''' The comment is added whether or not the selected word is actually misspelled. No spelling
    ''' check runs, and Word's own proofing results are not consulted.
    ''' </summary>
    Public Sub Spelling(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about spelling

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "This word is misspelled.") 'add a new comment here

    End Sub

    ''' <summary>
    ''' The one-word and two-word handlers only annotate. They do not join or split the selected
    ''' text.
    ''' </summary>
    Public Sub EditOneWord(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about this being one word, not hyphenated and not two

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "This should be one word.") 'add a new comment here

    End Sub

    Public Sub EditTwoWords(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about this being two words, not hyphenated and not one word

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "This should be two words.") 'add a new comment here

    End Sub

    Public Sub WrongWord(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about using the wrong word in writing, maybe should be homonym

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        ' The apostrophe in isn’t is a typographic Unicode character, not a plain ASCII quote. The
        ' file encoding must preserve it for the comment to show correctly.
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Based on the context of the sentence, this isn’t the right word.") 'add a new comment here

    End Sub

    Public Sub BetterWord(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about using a better word

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        ' The advice is generic and does not suggest a replacement word, so it fits any selection.
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Choose a better word to more clearly or effectively convey this point.") 'add a new comment here

    End Sub

    Public Sub FamiliarWord(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about using a more familiar word

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        ' This text explains a reason instead of naming the word, so the selection shows the
        ' student which word is meant.
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Using words with which you are familiar will strengthen your writing and make it easier for your reader to understand.") 'add a new comment here

    End Sub

    Public Sub SingularSingular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment the word should be singular

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        ' Only a fixed sentence is added. The selected word's number is not examined.
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "The word should be singular.") 'add a new comment here

    End Sub

    Public Sub Singulara(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this method adds a comment about the word should be singular

        Dim CommentObjectCol As Word.Comments 'a collection of comments
        Dim firstComment As Word.Comment 'this particular comment

        CommentObjectCol = applicationObject.Selection.Comments 'get all of the comments in the selected text
        ' Inside a Visual Basic string a pair of single quotes is not an escape sequence. Both
        ' characters appear in the Word comment, so the student sees two single quotes around a, h
        ' and an.
        firstComment = CommentObjectCol.Add(applicationObject.Selection.Range, "Use ''a'' in front of singular count nouns that begin with a consonant except when a word begins with a silent ''h'' (then use ''an'' ).") 'add a new comment here

    End Sub

#End Region

End Class
