Imports Microsoft.Office.Interop
Imports Extensibility
Imports office = Microsoft.Office.Core
Imports System.Runtime.InteropServices


Partial Public Class ConnectMLA41

    '************************************************
    '
    '   MLA 4.1 Punctuation dropdown buttons
    '
    '************************************************

    Sub PunctApostrophe(ByVal control As office.IRibbonControl)
        ' Every handler in this class follows the same pattern: take the current selection's range
        ' and anchor one new Word comment to it, carrying fixed feedback text. The Sub signature,
        ' taking a single IRibbonControl, is the shape Office requires for a button's onAction
        ' callback. Office finds that callback by method name, so renaming a Sub here unbinds the
        ' button that refers to it.
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        ' Comments.Add places the new comment in the document itself, so taking the collection
        ' from Selection works even when the selection holds no comments yet. No handler catches
        ' errors. If Word cannot supply a selection, or refuses the comment (for example in a
        ' protected document), the COM exception leaves the handler.
        theComment = applicationObject.Selection.Comments
        ' The range is read at click time, so the comment covers whatever is selected when the
        ' button is pressed, from a single character to several paragraphs. Clicking the same
        ' button twice on the same text adds a second identical comment; nothing checks for one
        ' already there.
        myRange = applicationObject.Selection.Range
        ' The curly ‘ and ’ marks are ordinary characters inside this literal. Inside a string,
        ' only double-quote characters are delimiters in Visual Basic, so single marks need no
        ' escaping.
        theComment.Add(myRange, "An apostrophe ( ‘ ) can be used to indicate the possessive form of nouns and to indicate the omission of letters in a contraction. To make a singular noun possessive, add an apostrophe followed by an S (e.g., the cat’s toy). To make a plural noun possessive, add an S followed by an apostrophe (e.g., the teachers’ salaries). An apostrophe is never used to make a singular word plural. An apostrophe can also be used to create contractions (e.g., can’t, won’t, shouldn’t).")
    End Sub


    ''' <summary>
    ''' PunctParentheses adds exactly one comment per click. If the document held 3 comments before
    ''' the click, its Comments.Count is 4 afterwards. A second click on the same text makes it 5.
    ''' </summary>
    Sub PunctParentheses(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        ' The collection comes from the live selection on every click and is never cached.
        ' Application.Selection belongs to the active window, so if the user switches documents
        ' between clicks, the comment goes to whichever document now holds the selection.
        theComment = applicationObject.Selection.Comments
        ' Selection.Range gives a range with the selection's start and end at this moment. The
        ' comment stays tied to that text even if the user moves the cursor after clicking.
        myRange = applicationObject.Selection.Range
        ' The parentheses in this text, including the nested ones around a, b and c, are plain
        ' characters. Visual Basic gives them no meaning inside a string literal, so they need no
        ' escaping.
        theComment.Add(myRange, "Parentheses ( ) are most often used to identify independent elements within a sentence or paragraph, such as reference citations (See Table 12). They are also used to denote items appearing in a series (e.g., (a) Apples, (b) Pears, (c) Oranges), and to enclose certain numerical or statistical data, such as formulas, equations, and statistical information.")
    End Sub

    Sub PunctBrackets(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        ' Add returns the new Comment object, and every handler in this class discards it. Nothing
        ' here sets the comment's author or initials, so Word fills those in from its own user
        ' settings.
        theComment.Add(myRange, "Brackets ( [ ] ) are used highlight changes to quotations added by someone other than the author of the source material. Brackets can also be used to insert parenthetical material within text already enclosed within parentheses, or to denote certain types of statistical data, such as confidence intervals.")
    End Sub

    ''' <summary>
    ''' This is the first of three dash handlers. PunctHyphen, PunctEnDash and PunctEmDash differ
    ''' only in the mark named and shown in their text.
    ''' </summary>
    Sub PunctHyphen(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        ' This literal uses the plain hyphen-minus. PunctEnDash and PunctEmDash carry their own
        ' distinct dash characters, and the three marks must stay different characters for the
        ' student to see the difference between them.
        theComment.Add(myRange, "Use a hyphen ( - ) when creating compound terms from more than one word.")
    End Sub

    Sub PunctEnDash(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        ' The – marks in this string are en dash characters, not hyphens. Like the curly marks in
        ' PunctApostrophe, they reach the student only if the source file is saved in an encoding
        ' that keeps them.
        theComment.Add(myRange, "Use an en dash ( – ) to join words of similar weight in a compound adjective, such as heart–lung transplant or blackberry–rhubarb pie.")
    End Sub

    Sub PunctEmDash(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        ' In each punctuation text, the sample mark sits between spaces inside parentheses, from (
        ' ‘ ) through ( — ). This keeps the mark visually apart from the words around it in the
        ' comment.
        theComment.Add(myRange, "Use an em dash ( — ) to add text to a sentence that supplements or diverges from the main clause. No spaces should appear to either side of the em dash.")
    End Sub


    '************************************************
    '
    '   MLA 4.1 Substance dropdown buttons
    '
    '************************************************

    Sub FirstPerson(ByVal control As office.IRibbonControl)
        ' Handlers in this group differ only in their comment text, which is what the student
        ' sees. Rewording one literal changes only that button's feedback, because each Sub holds
        ' its own copy of the text.
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        ' A one-sentence text like this reads the same whether the selection is one word or a
        ' whole paragraph. The handler therefore needs no check on selection size.
        theComment.Add(myRange, "Avoid using first person in formal writing.")

    End Sub

    ''' <summary>
    ''' Each click adds one comment with no dialog or confirmation. A comment added by mistake has
    ''' to be removed in Word itself, for example by deleting the comment.
    ''' </summary>
    Sub SecondPerson(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Avoid using second person in formal writing.")
    End Sub

    ''' <summary>
    ''' ThirdPerson states a flat prohibition, while FirstPerson and SecondPerson say avoid. The
    ''' handler never inspects the selected words, so picking the fitting button is entirely up to
    ''' the user.
    ''' </summary>
    Sub ThirdPerson(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Do not refer to yourself in the third person.")
    End Sub


    ''' <summary>
    ''' None of the pronoun handlers reads the selected text. This comment is added even if the
    ''' selection contains no we at all, and the same holds for every handler in the class.
    ''' </summary>
    Sub EditorialWe(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        ' The straight apostrophes here are text. Visual Basic starts a comment with ' only
        ' outside a string literal, so they do not cut the line short.
        theComment.Add(myRange, "Use 'we' only when referring to yourself and your coauthors.")
    End Sub

    ''' <summary>
    ''' The selection's contents are never examined, so the handler does not check whether the
    ''' selected passage really describes an animal or thing. It only attaches the fixed text.
    ''' </summary>
    Sub Anthropomorphism(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Expression of human qualities should not be used when referring to animals or things.")
    End Sub


    ''' <summary>
    ''' Contractions and PunctApostrophe both concern contractions but are separate buttons.
    ''' Applying both to the same range leaves two comments on that text, one advising against
    ''' contractions and one explaining how they are formed.
    ''' </summary>
    Sub Contractions(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Avoid using contractions in formal writing.")
    End Sub


    ''' <summary>
    ''' The comment covers exactly the selected span, and Word highlights that span when the comment
    ''' is viewed. Selecting the ambiguous pronoun alone makes it the marked text.
    ''' </summary>
    Sub PronounAmbiguity(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Do not use a pronoun to represent the ideas in a clause, sentence, or passage, unless there is no room for ambiguity.")

    End Sub

    ''' <summary>
    ''' WeakLanguage and StrongLanguage give opposite advice. Nothing prevents both from being
    ''' attached to one range, and doing so leaves two contradictory comments on the same text.
    ''' </summary>
    Sub WeakLanguage(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        ' The sample words seems and tends appear bare, without quotation marks. That is why this
        ' literal needs no special characters.
        theComment.Add(myRange, "The language in this passage is too weak. Do not use qualifying language (e.g., seems or tends) when definitive language is appropriate.")

    End Sub

    Sub StrongLanguage(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        ' The paired ꞌ characters stand in for quotation marks around the quoted words. They are
        ' not double-quote characters, so the literal carries them as plain text. Visual Basic
        ' treats both the straight " and the curly “ ” as string delimiters, so switching to
        ' either would end the literal early unless each mark is written twice.
        theComment.Add(myRange, "Be careful in the use of overly strong, definitive language. Rarely are current or historical events, research, or peoples' behaviors easily defined by a single perspective. Be cautious in over-stating points as ꞌꞌtruthꞌꞌ or ꞌꞌprovenꞌꞌ or ꞌꞌunquestionable,ꞌꞌ as they may not only be untrue, unproven, and questionable, but may also undermine the strength of the paper.")


    End Sub

    ''' <summary>
    ''' Drama, Vagueness and Casual all end by asking the student to revise the section, so they
    ''' read best on a passage-length selection. The handler accepts a selection of any size,
    ''' including a single word.
    ''' </summary>
    Sub Drama(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Colorful and dramatic language or overly creative writing undermines the strength of the paper and distracts the reader from the paper's key message. Revise this section to better support the arguments or points being made.")
    End Sub


    Sub Vagueness(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Vague language can diminish the overall quality of a paper and allow a reader to misunderstand key themes, points, or arguments. Revise this section to increase its clarity.")
    End Sub

    Sub Casual(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        ' This text shares its second sentence with Vagueness. The two literals are independent,
        ' so an edit to one does not carry over to the other.
        theComment.Add(myRange, "Casual language can diminish the overall quality of a paper and allow a reader to misunderstand key themes, points, or arguments. Revise this section to increase its clarity.")
    End Sub

    ''' <summary>
    ''' The comment range is the selection itself. Selecting the whole quotation marks the whole
    ''' passage, while selecting only its opening quotation mark anchors the comment to that single
    ''' character.
    ''' </summary>
    Sub QuoteOveruse(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Direct quotes should be used sparingly. Paraphrase and integrate this passage.")
    End Sub

    ''' <summary>
    ''' To tie the comment to the whole sentence, select the question including its question mark.
    ''' The handler does not extend the range to the end of the sentence on its own.
    ''' </summary>
    Sub RhetoricalQuestions(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Avoid using rhetorical questions in formal writing as they rarely add any value.")
    End Sub

    ''' <summary>
    ''' The text asks the student to define the term at its first use, but the comment lands
    ''' wherever the selection is. The handler does not search for the first occurrence; finding it
    ''' is left to whoever clicks.
    ''' </summary>
    Sub UnfamiliarTerm(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "This term is not familiar enough to use without definition. Define this term the first time you use it in text so that the reader understands the use of the term throughout the paper.")
    End Sub


    ''' <summary>
    ''' Each click adds only one comment, so repeated overuse needs one click per occurrence.
    ''' Marking five occurrences, selected and clicked in turn, produces five identical comments.
    ''' </summary>
    Sub TermOveruse(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "The overuse of technical terms (i.e., jargon) that are unnecessary or irrelevant weakens the paper. Try to be creative in word expression and not use the same term repeatedly.")
    End Sub


    Sub Labelling(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        ' The two example phrases are wrapped in straight single quotes, which stay text inside
        ' the literal. The closing quote comes after the final period, at the very end of the
        ' string.
        theComment.Add(myRange, "Make sure when identifying people - especially living persons - that sensitivity is given in how they are labeled. For example, an appropriate way to address a group of people within a paper would be 'individuals who have been diagnosed with a personality disorder' rather than addressing the group as 'the personality disorder group.'")
    End Sub

    ''' <summary>
    ''' The text asks for consistency across the whole paper, yet the comment attaches only to the
    ''' current selection. One click marks one place, and other occurrences need their own clicks.
    ''' </summary>
    Sub RaceandEthnicitySensitivity(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Specific appropriate terms should be used in reference to ethnicity and race consistently throughout the paper.")
    End Sub

    Sub GenderBias(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        ' The spaced periods in the examples are passed to Comments.Add exactly as written, three
        ' separate period characters each time. The student sees them unchanged in the comment.
        theComment.Add(myRange, "Rewrite this passage to remove the masculine pronoun that refers to both sexes. This can be done through the use of articles (e.g., a police officer) or plural nouns (e.g., when police officers . . ., they . . .).")
    End Sub

    Sub Plagiarism(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        ' This text uses curly ’ apostrophes in another’s and person’s, while Drama and Labelling
        ' use straight ones. Both kinds are ordinary characters in a literal, so either may be
        ' typed when editing.
        theComment.Add(myRange, "This passage appears to be plagiarized. Plagiarism includes: a) failing to cite another’s work when you have used that person’s ideas; b) copying another’s work or just changing a word or two in a passage or phrase (even if you cite it); c) copying another’s work without appropriate quotation citation; or d) copying your own work without appropriate citation. Make sure that your paper does not contain plagiarism.")
    End Sub

    '************************************************
    '
    '   MLA 4.1 Grammar dropdown buttons
    '
    '************************************************
    Sub Capitalize(ByVal control As office.IRibbonControl)
        ' Grammar handlers only describe the change in a comment. None of them alters the
        ' capitalization of the selected text.
        Dim theComment As Word.Comments
        ' Capitalize and DoNotCapitalize speak of this word or this instance, so they suit a
        ' one-word selection. AllCaps and LowerCase speak of letters, so they also fit a selection
        ' covering part of a word.
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Capitalize this word.")

    End Sub

    Sub DoNotCapitalize(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Do not use capital letters in this instance.")
    End Sub

    ''' <summary>
    ''' AllCaps and LowerCase are opposite requests. Neither reads the current case of the
    ''' selection, so the comment is added even when the text already matches the request.
    ''' </summary>
    Sub AllCaps(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Capitalize all of these letters.")
    End Sub

    Sub LowerCase(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Use lower case letters.")
    End Sub

    Sub SentenceCase(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        ' The parenthetical defines sentence case for the student. The comment explains itself
        ' without the ribbon label.
        theComment.Add(myRange, "Use sentence case capitalization for this phrase (i.e., capitalize the first word and any proper nouns).")
    End Sub


    Sub TitleCase(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        ' The capitals inside the parentheses are part of the example text and show title case by
        ' example. They change nothing in the document's own formatting.
        theComment.Add(myRange, "Use title case capitalization for this phrase (i.e., Capitalize the First Word and all Major Words in this Phrase).")
    End Sub

    ''' <summary>
    ''' ProperNounsTradeNames1 and TitlesandHeadings1 state the rule in general terms rather than
    ''' asking for one change as Capitalize does. Both still anchor only to the selection, so each
    ''' occurrence needs its own click.
    ''' </summary>
    Sub ProperNounsTradeNames1(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Capitalization is required for major words in proper nouns and trade names.")
    End Sub


    Sub TitlesandHeadings1(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Capitalization is required in major words of titles and headings.")
    End Sub

    '************************************************
    '
    '   MLA 4.1 Format dropdown buttons
    '
    '************************************************

    Sub LeftAlign(ByVal control As office.IRibbonControl)
        ' Alignment handlers leave the paragraph formatting of the selection as it is; only a
        ' comment is added.
        Dim theComment As Word.Comments
        ' Alignment applies to whole paragraphs, but the comment covers only the selection.
        ' Selecting part of a paragraph marks only that part, even though the request concerns the
        ' whole paragraph.
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Ensure that text is left-aligned.")
    End Sub

    ''' <summary>
    ''' LeftAlign, Center, RightAlign and Justify correspond one to one to Word's four common
    ''' paragraph alignments. Each names its alignment in the comment text.
    ''' </summary>
    Sub Center(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Center this text.")
    End Sub

    Sub RightAlign(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Right-align this text.")
    End Sub

    Sub Justify(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Apply full justification to this text.")
    End Sub

    '************************************************
    '
    '   MLA 4.1 Font dropdown buttons
    '
    '************************************************

    Sub ClearFormatting1(ByVal control As office.IRibbonControl)
        ' Font handlers leave the selection's font, size and emphasis untouched; the requested
        ' change is stated in the comment alone.
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Please remove all formatting (different font faces, sized, bold, etc.) from this text.")
    End Sub

    ''' <summary>
    ''' One-word texts such as Bold. rely on the selected range to say what should change. The
    ''' comment itself does not name the words, so the anchor is the only clue the student gets.
    ''' </summary>
    Sub Bold1(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Bold.")
    End Sub

    Sub Italicize(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Italicize.")
    End Sub

    Sub Underline1(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Underline.")
    End Sub

    ''' <summary>
    ''' FontSizeBigger and FontSizeSmaller never read the current font size. The comment gives no
    ''' target size, and choosing one is left to the student.
    ''' </summary>
    Sub FontSizeBigger(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Increase the size of this selection to differentiate it from the surrounding text.")
    End Sub

    Sub FontSizeSmaller(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Decrease the size of this selection to differentiate it from the surrounding text.")
    End Sub

    Sub FontFaceComplicated(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        ' The font named here appears only in the feedback text. The handler never reads the
        ' selection's font, so the comment is added even when the text already uses that font.
        theComment.Add(myRange, "This font is too complicated or fancy for use in an academic paper. Please select a more appropriate font, such as Times New Roman.")
    End Sub

    ''' <summary>
    ''' Instead of naming a font, this text sends the student back to the assignment instructions.
    ''' It stays accurate whatever font a given assignment requires.
    ''' </summary>
    Sub FontFaceReRead(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Your font appears to be incorrect. Please re-read the assignment instructions to correct this error.")
    End Sub

    ''' <summary>
    ''' These praise handlers sit under the Font banner in this file, but their position here has no
    ''' effect on which ribbon menu shows them. The binding comes from the onAction name alone.
    ''' </summary>
    Sub Nice(ByVal control As office.IRibbonControl)
        ' Praise handlers follow the same two reads and one Add as the critique handlers. Word
        ' stores no kind or category for the comment, so praise looks like any other comment.
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Nice.")
    End Sub

    ''' <summary>
    ''' Nice, Good, Excellent, GreatPoint, Ilike, NiceSentence and ReallyGoodWord differ only in
    ''' wording. The exclamation marks in some of them are plain text.
    ''' </summary>
    Sub Good(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Good.")
    End Sub

    Sub Excellent(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Excellent!")
    End Sub

    Sub GreatPoint(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Great point!")
    End Sub

    Sub Ilike(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "I really like this!")
    End Sub

    ''' <summary>
    ''' The student sees only the text, Good line of thinking. The Sub name never appears in the
    ''' comment.
    ''' </summary>
    Sub GoodRationale(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Good line of thinking.")
    End Sub

    Sub NiceSentence(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Nice sentence.")
    End Sub

    Sub ReallyGoodWord(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Really good word choice!")
    End Sub

    ''' <summary>
    ''' Elaborate asks for more material rather than giving praise, though it sits beside the praise
    ''' handlers. Its place in this class does not affect how it is bound or what it adds.
    ''' </summary>
    Sub Elaborate(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Elaborate on this a bit more.")
    End Sub

    '************************************************
    '
    '   MLA 4.1 EDIT dropdown buttons
    '
    '************************************************

    Sub EditDelete(ByVal control As office.IRibbonControl)
        ' Edit handlers only ask for the edit. None of them deletes, inserts or moves text in the
        ' document.
        Dim theComment As Word.Comments
        ' Texts here say here, so where the comment lands depends entirely on what the user
        ' selected before clicking. The handlers add no position of their own.
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Delete.")
    End Sub

    Sub EditAddSpace(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Add a space here.")
    End Sub

    ''' <summary>
    ''' EditAddSpace and EditRemoveextraspace are opposite requests. Selecting just the extra space
    ''' gives this handler a range exactly one character long.
    ''' </summary>
    Sub EditRemoveextraspace(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "There is an unnecessary space here; delete it.")
    End Sub

    ''' <summary>
    ''' EditPeriod through EditSingleQuote name their mark in words rather than printing it. This
    ''' differs from the punctuation texts at the top of the class, which show each mark in
    ''' parentheses.
    ''' </summary>
    Sub EditPeriod(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Use a period here.")
    End Sub

    Sub EditComma(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Use a comma here.")
    End Sub

    Sub EditQuestionMark(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Use a question mark here.")
    End Sub

    ''' <summary>
    ''' This name is matched by the ribbon callback exactly as spelled. It has to keep this spelling
    ''' to stay bound to its button.
    ''' </summary>
    Sub EditExclmationMark(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Use an exclamation mark here.")
    End Sub

    Sub EditColon(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Use a colon here.")
    End Sub

    Sub EditSemicolon(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Use a semicolon here.")
    End Sub

    ''' <summary>
    ''' A new button of this kind follows the same three steps as this Sub: read Comments, read
    ''' Range, then call Add with the feedback text.
    ''' </summary>
    Sub EditSingleQuote(ByVal control As office.IRibbonControl)
        Dim theComment As Word.Comments
        Dim myRange As Word.Range

        theComment = applicationObject.Selection.Comments
        myRange = applicationObject.Selection.Range
        theComment.Add(myRange, "Use a single quotation mark here.")
    End Sub


End Class
