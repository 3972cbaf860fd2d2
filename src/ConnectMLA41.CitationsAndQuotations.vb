' Supplies ribbon button handlers that each attach a fixed MLA-style feedback note as a Word
' comment to whatever the user currently has selected. Every handler follows the same three steps:
' take the Comments collection and the Range from the application's current Selection, build a
' constant message, and call Comments.Add with that range and text. No state is kept between
' clicks and no handler reads its control argument, so the handlers are independent and can fire
' in any order. All of them rely on the applicationObject field of the ConnectMLA41 partial class
' to reach Word.
Imports System.Text.RegularExpressions
Imports Office = Microsoft.Office.Core
Imports Extensibility
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Word
Imports CustomComments

Partial Public Class ConnectMLA41


#Region "Ribbon Callbacks"
    'Create callback methods here. For more information about adding callback methods, visit http://go.microsoft.com/fwlink/?LinkID=271226

#Region "Chapter 6"

#Region "6.3"

    ''' <summary>
    ''' Adds a note on joining several sources in one parenthetical citation with semicolons. Like
    ''' every handler below, it takes an IRibbonControl because Office requires that signature for a
    ''' button's onAction callback. If the ribbon markup refers to this method by name, renaming it
    ''' detaches the button.
    ''' </summary>
    Public Sub CitationMultipleWorks(ByVal control As Office.IRibbonControl)

        ' Reading Comments through the Selection ties the new comment to the document that owns
        ' the current selection.
        Dim comment As Word.Comments = applicationObject.Selection.Comments
        ' The range is captured before Add runs, so the comment is anchored to the text selected
        ' at click time. A collapsed selection gives an empty range at the insertion point.
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        ' Declared as Object to match the Object-typed Text parameter of Comments.Add in the Word
        ' interop assembly. The same choice is repeated in every handler.
        Dim commentText As Object = "When citing multiple works in one parenthetical citation, cite each work and separate them with semicolons. For example (Kennedy 12; Volk 112-13; Randall 54) (MLA Chapter 6, 6.4.9, 229-30)."
        ' Named arguments bind straight to the Range and Text parameters of Add. Nothing checks
        ' for an identical existing comment, so clicking twice on the same selection adds two
        ' comments.
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

    ''' <summary>
    ''' Uses the same three steps as CitationMultipleWorks. Its note says a paragraph about one work
    ''' needs a page number whenever the cited page changes, but not the author's name after every
    ''' sentence.
    ''' </summary>
    Public Sub CitationSameParagraph(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "When a paragraph is discussing a single work the author does not need to be repeatedly cited after each sentence. The page number should be cited every time a different page has been paraphrased, quoted, or referenced in the text but as long as it is clear to the reader that the same work is being discussed omit exhausting citations of the author’s name (MLA Chapter 6, 6.3, 216-19)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub


#End Region

#Region "6.4.5"

    ''' <summary>
    ''' Reminds the writer that the parenthetical belongs before the closing period, question mark
    ''' or exclamation point. Unlike most neighbouring messages, it carries no section reference.
    ''' </summary>
    Public Sub CiteInsidePunctuation(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "Be sure to include the citation within the sentence that is being cited, i.e., before the end of sentence punctuation (., ?, or !)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

#End Region

#Region "6.4.7"

    ''' <summary>
    ''' Explains the "qtd. in" marker for secondary sources, with a sample citation showing where it
    ''' appears at the end of the sentence.
    ''' </summary>
    Public Sub AsCitedIn(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "When citing a source that is not the original source, such as a quote or idea that someone other than the author has published and cited, the citation should indicate ꞌꞌqtd. inꞌꞌ so the reader knows it is a secondary source. For example (qtd. in Kennedy 112) should appear at the end of the sentence (MLA Chapter 6, 6.4.7, 226)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

#End Region

#Region "6.4.8"

    ''' <summary>
    ''' A short rule with no chapter reference. When two cited authors share a surname, each in-text
    ''' citation must include initials so the reader can tell them apart.
    ''' </summary>
    Public Sub SameSurname(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "Authors with the same surname should also have their initials included in every in-text citation."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

#End Region

#Region "6.4.3"

    ''' <summary>
    ''' The sample citation (Kennedy, vol. 9) shows the layout: author name first, then a comma,
    ''' then the volume number.
    ''' </summary>
    Public Sub CitationVolume(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "When citing a source in text that is part of a multi-volume work, include the volume number after the author’s name, separated by a comma in the citation. For example: (Kennedy, vol. 9) (MLA Chapter 6, 6.4.3, 222-23)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

#End Region

#Region "6.4.9"

    ''' <summary>
    ''' Covers two cases with one rule: works with an unknown author and legal material both get a
    ''' short form of the title plus the year of publication.
    ''' </summary>
    Public Sub UnknownAuthor(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "For a work that has an unknown author or a reference that is legal material, cite in text the short form of the title and the year of publication (MLA Chapter 5, 5.4.9, 145)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

#End Region

#End Region

#Region "Chapter 3"

#Region "3.4.1"

    ''' <summary>
    ''' First of three related name handlers. Here the first mention uses the full name exactly as
    ''' in the source, and later mentions use only the surname. CitationFormalName and
    ''' CitationInformalName refine that rule.
    ''' </summary>
    Public Sub CitationFirstName(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "When citing a name the first time in text, write out the full name exactly as it appears in the original source. Every subsequent time the name is used cite the last name only (MLA Chapter 3, 3.4.1, 79-80)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

#End Region

#Region "3.4.2"

    ''' <summary>
    ''' Complements CitationFirstName by forbidding titles such as Ms. or Mrs. The full name from
    ''' the source is used instead.
    ''' </summary>
    Public Sub CitationFormalName(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "Do not use Ms. or Mrs. or other formal titles when referring to an individual in text, only use the full name as it appears in the source (MLA, Chapter 3, 3.4.2, 80)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

#End Region

#Region "3.4.3"

    ''' <summary>
    ''' The exception to the two handlers above: well-known informal names for authors or fictional
    ''' characters may be used throughout.
    ''' </summary>
    Public Sub CitationInformalName(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "When referring to an author or fictional character informal names that are well-known and commonly used are acceptable to use throughout the text (MLA, Chapter 3, 3.4.3, 81)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

#End Region

#Region "Citation Needed"

    ''' <summary>
    ''' The shortest message in the set and it gives no rule reference. It flags a spot that needs a
    ''' source without saying which kind.
    ''' </summary>
    Public Sub CitationNeeded(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "Citation needed."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

#End Region

#Region "Citation Mismatch"

    ''' <summary>
    ''' Flags a citation that has no matching entry on the reference page. It names two likely
    ''' causes, an oversight or missing authors, so the writer knows what to check.
    ''' </summary>
    Public Sub CitationMismatch(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "This citation does not have a corresponding entry on the reference page. This may be due to oversight or you may not have included all of the authors in the citation or works cited."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

#End Region

#Region "3.6.1"

    ''' <summary>
    ''' Covers capitalisation of first, last and principal words. The only punctuation that may be
    ''' added is a colon between title and subtitle.
    ''' </summary>
    Public Sub TitleofWork(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "When citing the title of a source within text, write the title out as it is presented on the title page of the source (capitalizing the first word, the last word, and principle words within the title). Do not add any punctuation to the title that is not already there with the exception of a colon to separate the title and subtitle (MLA Chapter 3, 3.6.1, 86-7)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

#End Region

#Region "3.6.6"

    ''' <summary>
    ''' Permits a shortened title for later mentions once a title has already been cited several
    ''' times.
    ''' </summary>
    Public Sub ShortenedTitle(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "If a title is cited several times within the text then it is acceptable to use a shortened version of the title for all subsequent uses (MLA Chapter 3, 3.6.6, 92)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

#End Region

#Region "3.6.2"

    ''' <summary>
    ''' Works with TitleinQuotes to split titles by scope. A whole work, such as a book, play or web
    ''' site, is italicised.
    ''' </summary>
    Public Sub ItalicizedTitle(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "Titles should be italicized in text when the title is one of the following: a play, web site, dance, opera, book, newspaper, magazine, or piece of art (MLA Chapter 3, 3.6.2, 88)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

#End Region

#Region "3.6.3"

    ''' <summary>
    ''' The other half of the split begun by ItalicizedTitle. A part of a larger work, such as an
    ''' article, poem or episode, goes in quotation marks.
    ''' </summary>
    Public Sub TitleinQuotes(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "Titles should be in quotation marks when the title is a piece of a larger work such as a journal article, magazine article, story, poem, lecture, television episode, etc.)(MLA Chapter 3, 3.6.3, 89)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

#End Region

#Region "3.6.5"

    ''' <summary>
    ''' The case that uses neither treatment from the two handlers above: scripture is cited in text
    ''' without italics or quotation marks.
    ''' </summary>
    Public Sub Scripture(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "Italics and Quotations are not used when scripture writings are cited in text (MLA Chapter 3, 3.6.5, 91)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

#End Region

#End Region

#Region "Chapter 6.5"

#Region "6.5"

    ''' <summary>
    ''' First of three footnote handlers placed under regions with the same label. Duplicate region
    ''' names are allowed because regions only control editor outlining and do not affect
    ''' compilation.
    ''' </summary>
    Public Sub FootnotesConcise(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "Footnotes are used to strengthen a paper. They should be concise and contain only necessary information (MLA Chapter 6.5, 6.5, 230-31)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

#End Region

#Region "6.5"

    ''' <summary>
    ''' Limits a footnote to one basic thought, which narrows the conciseness advice in
    ''' FootnotesConcise.
    ''' </summary>
    Public Sub FootnoteOneThought(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "A footnote should convey one specific, basic thought, not several complex thoughts (MLA Chapter 6.5, 6.5, 230-31)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

#End Region

#Region "6.5"

    ''' <summary>
    ''' Requires footnote labels to use Arabic numerals that match the reference marks in the body
    ''' text.
    ''' </summary>
    Public Sub FootnoteLabels(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "Footnotes should be labeled by Arabic numerals that match the Arabic numerals in the text (MLA Chapter 6.5, 6.5, p. 230-31)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

#End Region

#End Region

#Region "Chapter 3.7.1, 3.7.6"

    ''' <summary>
    ''' Asks for both author and page with every quotation. The author may appear parenthetically
    ''' after the quote, or in the lead-in with only the page in parentheses at the sentence end.
    ''' </summary>
    Public Sub Required(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "When quoting in the text make sure to cite both the author name and the inclusive page number either by citing them parenthetically after the quote or by citing the author before or after introducing the quote and then including the page number at the end of the sentence in parentheses (MLA Chapter 6, 6.3, 216-17)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

    ''' <summary>
    ''' A general integration reminder with no section reference. It also requires double quotation
    ''' marks for in-text quotations.
    ''' </summary>
    Public Sub InTextQuotations(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "An in-text quotation should integrate effectively into the sentence and/or paragraph structure of your paper and should appear within double quotation marks."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

#End Region

#Region "Chapter 3.7.2"

    ''' <summary>
    ''' Sets the block-quote threshold for prose at more than four lines. For example, a five-line
    ''' passage is set off and indented one inch without quotation marks.
    ''' </summary>
    Public Sub BlockQuotes(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "When quoting a passage that is more than four lines long, set outside of text by starting the quote on a new line, indenting one inch, double spacing, and omitting the surrounding quotation marks (Chapter 3, 3.7.2, 93-4)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

    ''' <summary>
    ''' The counterpart to BlockQuotes, sharing the four-line boundary: a passage of four lines or
    ''' fewer stays inline in quotation marks.
    ''' </summary>
    Public Sub LongQuotesProse(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "When quoting prose that is less than or equal to four lines long, incorporate it into the text with quote marks (MLA Chapter 3, 3.7.2, 93)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

    ''' <summary>
    ''' Poetry uses a lower threshold than prose, more than three lines instead of four. A two-line
    ''' excerpt stays inline with a slash between lines, while a four-line excerpt is set off like a
    ''' block quote.
    ''' </summary>
    Public Sub LongQuotesPoetry(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "Incorporate quotations of poetry in text unless the quote is more than three lines, if the poetry being quoted is more than three lines start a new line, indent one inch, double space, and add no quotation marks. When putting several lines together in a quote use a slash( / ) to indicate the end of each line (Chapter 3, 3.7.3, 95)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

    ''' <summary>
    ''' Describes the layout for quoted dialogue. Each speaker's name is in capitals with a one-inch
    ''' indent, and continuation lines are indented a further quarter inch.
    ''' </summary>
    Public Sub LongQuotesDialogue(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "Quotations of dialogue between characters should be in a quote set off from the text. Write each character’s name in all capital letters indented one inch and followed by a period and then quote the line for that character. Indent each line that is continued in that character’s speech a quarter of an inch to show the original character is still speaking. Start a new line and use the same rules of indentation for each subsequent character involved in the dialogue (MLA Chapter 3, 3.7.4, 96-7)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

    ''' <summary>
    ''' Paired with AfterPunctuation, which uses the opposite order. For inline quotes, the citation
    ''' sits after the closing quotation mark and before the sentence punctuation.
    ''' </summary>
    Public Sub InsidePunctuation(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "For quotes less than four lines the citation should appear after the quotation mark and before the punctuation (MLA Chapter 3, 3.7.2, 93)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

    ''' <summary>
    ''' For block quotes, the order is reversed from InsidePunctuation: the parenthetical follows
    ''' the final punctuation of the quoted passage.
    ''' </summary>
    Public Sub AfterPunctuation(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "For block quotes cite the source in parentheses following the quote punctuation (MLA Chapter 3, 3.7.2, 94)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

#End Region

#Region "Chapter 3.7.1"

    ''' <summary>
    ''' The only change allowed without marking is capitalising the first quoted letter. Every other
    ''' alteration or omission must be indicated.
    ''' </summary>
    Public Sub QuoteChanges(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "All direct quotations must be quoted exactly as written in original source with the exception of changing the first letter of the first word quoted to a capital letter. All other changes or omissions from the exact original source when quoting must be indicated (MLA, Chapter 3, 3.7.1, 92-3 and 3.7.6, 101)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

#End Region

#Region "Chapter 3.7.7"

    ''' <summary>
    ''' Nested quotes use double marks outside and single marks inside.
    ''' </summary>
    Public Sub QuotationwithinaQuote(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "When adding a quote that itself includes a quote, the overall quote should be surrounded by double quotes ( ꞌꞌ ) while the quote-within should be offset by single quotes ( ‘ ) (MLA Chapter 3, 3.7.7, 102)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

#End Region

#Region "Ellipses"

    ''' <summary>
    ''' First of three handlers citing the same rule section on altering quotations. This one
    ''' explains the ellipsis as the mark for an omitted word, phrase or sentence.
    ''' </summary>
    Public Sub QuoteEllipses(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "An ellipsis ( … ) can be used to signify an omission of a word, sentence, or phrase from a quote (MLA, Chapter 3, 3.7.5, 97-100)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

#End Region

#Region "3.7.5 Meaning"

    ''' <summary>
    ''' Adds a limit on the ellipsis allowed by QuoteEllipses: any change or omission must keep the
    ''' original author's meaning.
    ''' </summary>
    Public Sub QuoteMeaning(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "Ensure that any changes or omissions to quotes do not alter the meaning intended by the author of the original passage (MLA, Chapter 3, 3.7.5, 97-100)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

#End Region

#Region "3.7.5 Shorten Quote"

    ''' <summary>
    ''' Unlike most handlers, this one states a problem rather than a rule: the quote contains
    ''' unneeded material and should be trimmed without changing its meaning.
    ''' </summary>
    Public Sub QuoteShorten(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "This quote includes material that is off-topic, filler, or unnecessary. Edit it to remove superfluous text while maintaining the author’s original meaning (MLA, Chapter 3, 3.7.5, 97-100)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

#End Region

#Region "Integrate Quote"

    ''' <summary>
    ''' A direct instruction with no rule reference. The quote must fit the surrounding sentence
    ''' grammatically.
    ''' </summary>
    Public Sub IntegrateQuote(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "Integrate this quote into the sentence so that it makes sense and is grammatically correct."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

#End Region

#Region "Preceding Punctuation"

    ''' <summary>
    ''' First of three handlers for punctuation before a quote. An introductory phrase takes a
    ''' comma.
    ''' </summary>
    Public Sub IntroPhraseComma(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "A phrase that introduces a quote should be followed by a comma."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

    ''' <summary>
    ''' A full introductory clause takes a colon, in contrast with the comma used after a phrase in
    ''' IntroPhraseComma.
    ''' </summary>
    Public Sub IntroClauseColon(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "A clause that introduces a quote should be followed by a colon."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

    ''' <summary>
    ''' The third punctuation case, for when neither a comma nor a colon is needed before the
    ''' quotation.
    ''' </summary>
    Public Sub NoPrecedingPunctuation(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "This quotation does not need any preceding punctuation."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

#End Region

#Region "Subheading"

    ''' <summary>
    ''' Warns against a lone subheading within a section.
    ''' </summary>
    Public Sub TwoSubheadings(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "Avoid the use of single subheadings in a section."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

    ''' <summary>
    ''' Suggests adding a heading at the selected spot. The selection marks where the heading should
    ''' go rather than faulty text.
    ''' </summary>
    Public Sub Missing(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "Headings help guide the reader. A heading would go well here."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

    ''' <summary>
    ''' Asks for a page break so the selected heading starts on a new page.
    ''' </summary>
    Public Sub NewPage(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "This heading should start a new page. Insert a page break here."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

    ''' <summary>
    ''' A general prompt to use headings and subheadings. It suits whole documents that have none,
    ''' whereas Missing points to one location.
    ''' </summary>
    Public Sub UseHeadings(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "Use section headings and subheadings to guide the reader."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

    ''' <summary>
    ''' Asks that headings of the same level share the same formatting.
    ''' </summary>
    Public Sub HeadingsConsistent(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "Use consistent formatting for headings of the same level."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

    ''' <summary>
    ''' Asks that heading levels show how passages relate to one another.
    ''' </summary>
    Public Sub HeadingLevels(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "Use level of heading to communicate the relationship of passages to one another."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

    ''' <summary>
    ''' Praise rather than correction, so the same anchoring mechanism also serves positive
    ''' feedback.
    ''' </summary>
    Public Sub NiceHeadings(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "Nice use of headings."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

#End Region

#Region "Numbers"

    ''' <summary>
    ''' For numbers zero to nine, the words are spelled out, so 7 would become "seven".
    ''' </summary>
    Public Sub ZeroToNine(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "Typically spell out all single-digit numbers from zero to nine (e.g., ‘two’ instead of ‘2’)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

    ''' <summary>
    ''' Complements ZeroToNine at the boundary of ten. For example, 12 stays a numeral.
    ''' </summary>
    Public Sub TenorAbove(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "When a number(s) is 10 or above in a paper, then the numeral(s) are typically expressed as a numeral (e.g., 10)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

    ''' <summary>
    ''' Overlaps TenorAbove: 20 is a numeral under one message but may be spelled "twenty" under
    ''' this one. The reviewer chooses which note fits the document.
    ''' </summary>
    Public Sub ZeroTo100(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "It is acceptable to spell out whole numbers (e.g., ‘one or twenty’ instead of ‘1 or 20’) from zero to one hundred."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

    ''' <summary>
    ''' Overrides the numeral rules at the start of a sentence or heading. A sentence opening with
    ''' 10 should begin "Ten" instead.
    ''' </summary>
    Public Sub BeginningaSentence(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "The word format of a number (e.g., 'Ten' instead of '10') should be used with any numbers that begin a sentence or title/heading (MLA, Chapter 3, 3.5.2, 82)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

    ''' <summary>
    ''' Percentages and fractions in statistical use stay numerals, as in 16%, even when below ten.
    ''' </summary>
    Public Sub MathematicalExpression(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "When a number is cited in statistical/mathematical format as a percentage or a fraction, it should be expressed as a numeral (e.g., 16%) (MLA, Chapter 3, 3.5.4, 83)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

    ''' <summary>
    ''' A number placed directly before a unit stays a numeral, as in 10mg, which again overrides
    ''' the spell-out rule for small values.
    ''' </summary>
    Public Sub MeasurementExpression(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "When a number is stated directly before a unit of measurement it should be expressed as a numeral (e.g., 10mg)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

    ''' <summary>
    ''' Times, dates and ages typically use numerals, as in 20 years.
    ''' </summary>
    Public Sub TimeDateandAge(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "When a number is expressed as a time, date, or age then it is typically written as a numeral (e.g., 20 years)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

    ''' <summary>
    ''' Plural numbers take no apostrophe, as in 50s.
    ''' </summary>
    Public Sub PluralNoApostrophe(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "Whenever numbers are written in plural form they should not contain an apostrophe (e.g., 50s, sixties).(MLA, Chapter 3, 3.2.7g, 75)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

    ''' <summary>
    ''' Groups digits in threes with commas, so a count such as 12500 becomes 12,500. Page numbers,
    ''' temperatures and serial numbers stay unbroken, so page 1234 gets no comma.
    ''' </summary>
    Public Sub CommaUse(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "Commas are typically inserted for every three digits in a number unless commas do not commonly break up the number, such as in the instance of page numbers, temperature, serial numbers, etc. (MLA, Chapter 3, 3.5.3, 83)"
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

    ''' <summary>
    ''' Common fractions and well-known numbered names are written as words, as in "one sixth", even
    ''' though fractions in statistics use numerals per MathematicalExpression.
    ''' </summary>
    Public Sub CommonandAcceptedNumbers(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "When expressing common fractions and commonly recognized numbers write out the number as a word (e.g., one sixth, or Ten Commandments)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub

    ''' <summary>
    ''' Ordinals follow the same rules as cardinals, so "sixth grade" is spelled out just as "six
    ''' grades" would be.
    ''' </summary>
    Public Sub OrdinalandCardinal(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "Ordinal numbers should be treated the same as cardinal numbers (e.g., ordinal - sixth grade, cardinal- six grades)."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub


#End Region

#Region "Chapter 3.5.7 Data"

    ''' <summary>
    ''' Explains why data displays help the reader; this is background advice rather than a
    ''' correction.
    ''' </summary>
    Public Sub DataDisplaysPurpose(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "Data displays are important to organize the material and relay the information to the reader, are mathematically efficient, and can lighten up an overwhelming amount of text heavy information in a manuscript by providing visual stimulation."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub


    ''' <summary>
    ''' Lists three design goals for a data display: organised, serving one primary purpose, and
    ''' adaptable to different kinds of data.
    ''' </summary>
    Public Sub TablesEfficiency(ByVal control As Office.IRibbonControl)

        Dim comment As Word.Comments = applicationObject.Selection.Comments
        Dim commentRange As Word.Range = applicationObject.Selection.Range
        Dim commentText As Object = "To efficiently prepare a data display, make sure the design is organized, fulfills a primary purpose, and is flexible for use with different kinds of data."
        comment.Add(Range:=commentRange, Text:=commentText)
    End Sub



#End Region

#End Region

End Class
