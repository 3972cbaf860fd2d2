Option Strict Off
Option Explicit On

Imports System
Imports Extensibility
Imports System.Runtime.InteropServices
Imports CustomComments
Imports Microsoft.Office.Interop
Imports System.Drawing
Imports Microsoft.Office.Core

Partial Public Class ConnectMLA41

#Region "Tables/Figures Chapter"



    ''' <summary>
    ''' Over use of Tables and figures in the document
    ''' </summary>
    ''' <param name="control"></param>
    Public Sub TablesOverUse(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Each handler adds one Word comment anchored to the current selection's range, with
        ' text fixed for that button. The IRibbonControl argument is never read, so every
        ' button needs its own method. The ribbon finds these callbacks by name at run time.
        ' Renaming a Public handler or changing its signature breaks the button without a
        ' compile error. There is no Try block, so a COM error raised by Word while adding the
        ' comment leaves the handler. The typographic apostrophe in the text is stored as
        ' written.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Don’t overuse graphs and tables within your paper because it will disrupt the flow and layout of the paper.")
    End Sub

    ''' <summary>
    ''' Label a set of separate tables or figures with consecutively numbered labels in the Arabic numerals; numbers must appear in the order that they appear
    ''' </summary>
    ''' <param name="control"></param>
    Public Sub TablesFiguresNumbering(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The second sentence is the full text of TablesFiguresPermission. A grader who clicks
        ' both buttons on one selection gets that sentence twice. Keep the two wordings
        ' identical when editing either one.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Arabic numerals should be used to number tables and figures in the order that they appear. Any reproduced data tables, figures, or displays must first have written permission from the copyright holder and then must cite proper credit within the table caption.")
    End Sub

    ''' <summary>
    ''' Tables and Figures  must have written permission from the copyright holder and must cite proper credit
    ''' </summary>
    ''' <param name="control"></param>
    Public Sub TablesFiguresPermission(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' This text also appears as the closing sentence of TablesFiguresNumbering.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Any reproduced data tables, figures, or displays must first have written permission from the copyright holder and then must cite proper credit within the table caption.")
    End Sub

    ''' <summary>
    ''' Figures within the text should provide neccessary information and add to, without repeating, what is already stated in the text
    ''' </summary>
    ''' <param name="control"></param>
    Public Sub FigureUse(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "A figure within the text of a paper should provide necessary information and add to, without repeating, what is already stated in the text.")
    End Sub

    ''' <summary>
    ''' Figures should contain both a legend and a caption
    ''' </summary>
    ''' <param name="control"></param>
    Public Sub FigureDesign(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "A figure should contain both a legend (discussion of icons within the figure) and a caption (discussion of figure outside of and below the figure).")
    End Sub

    ''' <summary>
    ''' Figures should be able to stand alone
    ''' </summary>
    ''' <param name="control"></param>
    Public Sub FigureStandALone(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The second sentence is the full text of Figureconsistency. Edits to that wording
        ' belong in both methods.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Although discussed and referenced in the text, a figure should be able to stand alone without having read the text. Figures that are related and express similar priority in the text should be consistent in the amount of space that is used for each of them.")
    End Sub

    ''' <summary>
    ''' Figures that are related must be consistent in space used
    ''' </summary>
    ''' <param name="control"></param>
    Public Sub Figureconsistency(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' This text is repeated as the closing sentence of FigureStandALone.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Figures that are related and express similar priority in the text should be consistent in the amount of space that is used for each of them.")
    End Sub


    ''' <summary>
    ''' Table formatting based on text in document
    ''' </summary>
    ''' <param name="control"></param>
    Public Sub TablesText(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' This text ends with the complete texts of TablesCombine and TablesFormat, in that
        ' order. Changing either of those sentences means changing this string as well.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Important highlights of tables should be mentioned in text and the reader should be directed to specific and important information. However, the table itself should not be a repeat of what the text has already explained. If two tables repeat the same data it is best to combine these tables into one. All tables should have the same format throughout the paper.")
    End Sub

    ''' <summary>
    ''' Combine repeating data into one table
    ''' </summary>
    ''' <param name="control"></param>
    Public Sub TablesCombine(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' This sentence also appears inside the longer TablesText comment.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "If two tables repeat the same data it is best to combine these tables into one.")
    End Sub

    ''' <summary>
    ''' Consistent table format
    ''' </summary>
    ''' <param name="control"></param>
    Public Sub TablesFormat(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' This sentence also appears as the last sentence of TablesText.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "All tables should have the same format throughout the paper.")
    End Sub

    ''' <summary>
    ''' Table design
    ''' </summary>
    ''' <param name="control"></param>
    Public Sub TableDesign(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The table should contain a limited amount of information and focus on only what is necessary and relevant to the primary purpose. A table should have a clear and intelligent design that is organized rationally.")
    End Sub

    ''' <summary>
    ''' Table titles
    ''' </summary>
    ''' <param name="control"></param>
    Public Sub TableTitles(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Table titles should be direct and concise with a balance between wordiness and vagueness.")
    End Sub

    ''' <summary>
    ''' Table heading clarity and structure
    ''' </summary>
    ''' <param name="control"></param>
    Public Sub TableHeadings(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Headings within the table provide clarity and establish how the format is structured.")
    End Sub

    ''' <summary>
    ''' Table decimals consistency
    ''' </summary>
    ''' <param name="control"></param>
    Public Sub TableDecimals(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Be consistent with decimal values within the table.")
    End Sub

    ''' <summary>
    ''' This adds a comment for a table, graph or passage that is too complex to follow. It
    ''' advises splitting the data into several tables or graphs and pairing them with text.
    ''' </summary>
    Public Sub TooComplicated(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The way you are presenting this concept or data is too complicated or confusing for your readers. Consider separating your data/points into multiple tables or graphs and presenting in combination with text to increase clarity and readability.")
    End Sub


    ''' <summary>
    ''' Present as text
    ''' </summary>
    ''' <param name="control"></param>
    Public Sub PresentasText(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' PresentasText, PresentasGraph and PresentasTable differ only in the noun "text", "a
        ' graph" or "a table". Keep the rest of the sentence matched so the three comments
        ' read alike.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "By presenting this section as text, you may significantly increase its clarity or readability for your audience.")
    End Sub

    ''' <summary>
    ''' Present as graph
    ''' </summary>
    ''' <param name="control"></param>
    Public Sub PresentasGraph(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "By presenting this section as a graph, you may significantly increase its clarity or readability for your audience.")
    End Sub

    ''' <summary>
    ''' present as table
    ''' </summary>
    ''' <param name="control"></param>
    Public Sub PresentasTable(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "By presenting this section as a table, you may significantly increase its clarity or readability for your audience.")
    End Sub

#End Region

#Region "Abbreviations Chapter"


    ''' <summary>
    ''' General use
    ''' </summary>
    ''' <param name="control"></param>
    Public Sub GeneralUse(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When using an unfamiliar abbreviation for the first time, write out the full word and follow it with the abbreviation in parentheses. Then use only the abbreviation in all successive contexts.")
    End Sub

    ''' <summary>
    ''' Abbreviations which have become part of the standard vocabulary
    ''' </summary>
    ''' <param name="control"></param>
    Public Sub CommonAbbreviations(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Abbreviations must fully be explained with the exception of those that are found as words in the dictionary.")
    End Sub

    ''' <summary>
    ''' Beginning a sentence used with abbreviations
    ''' </summary>
    ''' <param name="control"></param>
    Public Sub AbbBeginningaSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When beginning a sentence, always use the written form (as opposed to an abbreviated form) of a word. When writing out the written word of the abbreviation at the beginning of a sentence the first letter should be capitalized in every part of the replacing word (e.g., S-Adenosyl).")
    End Sub

    ''' <summary>
    ''' Latin Abbreviations
    ''' </summary>
    ''' <param name="control"></param>
    Public Sub LatinAbbreviations(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Latin abbreviations are acceptable for use within parenthetical notation in a paper, but in text, Latin abbreviations are typically not be used and should be written out so as not to take away from the professional manner of the writing.")
    End Sub

    ''' <summary>
    ''' Plural form of an abbreviation
    ''' </summary>
    ''' <param name="control"></param>
    Public Sub AbbPlural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When using the plural form of an abbreviation, do not use an apostrophe; only add an S (not in italics) to the end of the abbreviation M330.")
    End Sub

    ''' <summary>
    ''' Over/Under Use
    ''' </summary>
    ''' <param name="control"></param>
    Public Sub OverUnderUse(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Avoid overuse or underuse of abbreviations.")
    End Sub

    ''' <summary>
    ''' Units of Measurement
    ''' </summary>
    ''' <param name="control"></param>
    Public Sub ScientificUnitofMeasurement(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "If a scientific unit of measurement is used following a numerical value, then abbreviations and symbols can be used; otherwise the units of measurements should be written out.")
    End Sub

    ''' <summary>
    ''' Common journal abbreviations
    ''' </summary>
    ''' <param name="control">Selected Comment</param>
    Public Sub CommonJournalAbbreviations(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The best rule of thumb is to assume that the reader is not familiar with the abbreviation and to write the word out the first time it appears, regardless of what scientific journal recognizes it.")
    End Sub


#End Region

#Region "Reference Guide Chapter"


    ''' <summary>
    ''' Begin refernce page
    ''' </summary>
    ''' <param name="control">Selected Comment</param>
    Public Sub RefNewPage(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Start on a new page (MLA Chapter 5, 5.3.2, 130-31).")
    End Sub

    ''' <summary>
    ''' Work Cited Heading
    ''' </summary>
    ''' <param name="control">Selected Comment</param>
    Public Sub RefHeading(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The marks around Works Cited are a doubled letter-like character, not the VB double
        ' quote, so the string literal does not end there. Swapping them for straight quotes
        ' requires writing each one as two double quotes inside the literal.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The Works Cited page must have ꞌꞌWorks Citedꞌꞌ as the title, centered on the page (MLA Chapter 5, 5.3.2, 130-31).")
    End Sub

    ''' <summary>
    ''' Hanging Indent
    ''' </summary>
    ''' <param name="control">Selected Comment</param>
    Public Sub HangingIndent(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Each work cited in the Works Cited page must be in hanging-indent format (MLA Chapter 5, 5.3.2, 130-31, see also figure 12, 131).")
    End Sub

    ''' <summary>
    ''' Double Spacing
    ''' </summary>
    ''' <param name="control">Selected Comment</param>
    Public Sub RefDoubleSpace(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The Works Cited page should be consistent with the double-spaced format throughout the paper (MLA Chapter 5, 5.3.2, 130-31).")
    End Sub

    ''' <summary>
    ''' Reference Mismatch
    ''' </summary>
    ''' <param name="control">Selected Comment</param>
    Public Sub RefReferenceMismatch(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This reference does not have a corresponding citation in your paper. This may be due to oversight or you may have not included all of the authors in the citation or reference listing.")
    End Sub

    ''' <summary>
    ''' Reference Deatils
    ''' </summary>
    ''' <param name="control">Selected Comment</param>
    Public Sub RefReferenceDetails(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The references should be sufficient to back up the research but do not need to be tedious and unnecessarily lengthy.")
    End Sub

    ''' <summary>
    ''' Complimentary refernce page
    ''' </summary>
    ''' <param name="control">Selected Comment</param>
    Public Sub RefGreatReferencePage(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Great Works Cited page!")
    End Sub

    ''' <summary>
    ''' Alphabetical Order          
    ''' </summary>
    ''' <param name="control"></param>       
    Public Sub Alphabetical(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The order of the works should be alphabetical by last name of the first author, letter by letter (MLA Chapter 5, 5.3.3, 131-32).")
    End Sub

    ''' <summary>
    ''' Same Author(s) Ordering          
    ''' </summary>
    ''' <param name="control"></param>       
    Public Sub SameAuthor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "If there are multiple works by the same author(s), they are ordered alphabetical by title. Subsequent entries have three hyphens in place of the author(s) names (MLA Chapter 5, 5.3.4, 133).")
    End Sub

    ''' <summary>
    ''' Same Author(s) Ordering with Co-Authors          
    ''' </summary>
    ''' <param name="control"></param>       
    Public Sub SameAuthorwithCoauthors(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Entries with one author should come before entries with that same author and multiple other authors (MLA Chapter 5, 5.3.4, 134).")
    End Sub

    ''' <summary>
    ''' No Author(s) Ordering          
    ''' </summary>
    ''' <param name="control"></param>       
    Public Sub RefNoAuthor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Works with no author should be alphabetized by the first significant word in the title (MLA Chapter 5, 5.3.4, 133).")
    End Sub

    ''' <summary>
    ''' Organizations as Authors   
    ''' </summary>
    ''' <param name="control"></param>       
    Public Sub OrganizationAuthor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Work with an organization listed as the author should be placed in alphabetical order by the first significant word in the organization name (MLA Chapter 5, 5.4.9, 145).")
    End Sub


    ''' <summary>
    ''' Source Inappropriate       
    ''' </summary>
    ''' <param name="control"></param>       
    Public Sub RefSourceInappropriate(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "This source is not appropriate for this paper.")
    End Sub

    ''' <summary>
    ''' Reference Punctuations     
    ''' </summary>
    ''' <param name="control"></param>       
    Public Sub RefPunctuation(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Appropriate punctuation is missing in this reference.")
    End Sub

    ''' <summary>
    ''' Reference Author(s) Name
    ''' </summary>
    ''' <param name="control"></param>       
    Public Sub RefAuthorName(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The first name listed in the work should always be inverted (Surname, First Name and Middle Name or Initial) while the subsequent names will be in first name last name format.")
    End Sub

    ''' <summary>
    ''' Mltiple Authors
    ''' </summary>
    ''' <param name="control">Selected Comment</param>
    Public Sub RefMultipleAuthors(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "All authors are typically included in the reference. You may name only the frist author and add et al. for those works with more than three authors (MLA Chapter 5, 5.5.4, 155).")
    End Sub

    ''' <summary>
    ''' Organization as Author
    ''' </summary>
    ''' <param name="control">Selected Comment</param>
    Public Sub RefOrganizationAuthor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When an organization is the author, be sure to include the full name of the organization (MLA Chapter 5, 5.5.5, 156).")
    End Sub

    ''' <summary>
    ''' No Author Reference
    ''' </summary>
    ''' <param name="control">Selected Comment</param>
    Public Sub RefRefNoAuthor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "In works with no author, the title takes the author position (MLA Chapter 5, 5.4.9, 145).")
    End Sub

    ''' <summary>
    ''' Edited book
    ''' </summary>
    ''' <param name="control">Selected Comment</param>
    Public Sub RefAuthorEditors(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When referencing an edited book (not a chapter in an edited book) the editors of the book should take the place of the author name (MLA Chapter 5, 5.5.3, 153).")
    End Sub

    ''' <summary>
    ''' Editor Name
    ''' </summary>
    ''' <param name="control">Selected Comment</param>
    Public Sub RefEditorName(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When referencing chapter in an edited book the editors should be included immediately following the chapter title (e.g., Ed. A. B. Kennedy) (MLA Chapter 5, 5.5.6, 157).")
    End Sub

    ''' <summary>
    ''' Title of Work
    ''' </summary>
    ''' <param name="control">Selected Comment</param>
    Public Sub TitleofWork2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The titles of books and periodicals are in italics with all major words capitalized (MLA Chapter 5, 5.5.2, 151).")
    End Sub

    ''' <summary>
    ''' Title of Book
    ''' </summary>
    ''' <param name="control">Selected Comment</param>
    Public Sub TitleofBook(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The titles of book chapters are in quotes with all major words capitalized (MLA Chapter 5, 5.5.6, 157).")
    End Sub

    ''' <summary>
    ''' Publisher
    ''' </summary>
    ''' <param name="control">Selected Comment</param>
    Public Sub RefPublisher(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The marks around n.p. are the same non-quote character used in RefHeading. They are
        ' ordinary text inside the literal.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "The publisher and place of publication are necessary in all book references. If there is no place of publication given in the source then ꞌꞌn.p.ꞌꞌ should take the place of publication location in the reference. Similarly if there is no publisher information given then ꞌꞌn.p.ꞌꞌ should replace the publisher name in the reference (MLA Chapter 5, 5.5.24, 179).")
    End Sub

    ''' <summary>
    ''' Date
    ''' </summary>
    ''' <param name="control">Selected Comment</param>
    Public Sub RefDate(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The marks around n.d. are the same non-quote character as in RefHeading, so the
        ' literal continues through them.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Year of publication is always included in the reference. If the source does not give a date, ꞌꞌn.d.ꞌꞌ should appear in place of the date.")
    End Sub

    ''' <summary>
    ''' Online Sources
    ''' </summary>
    ''' <param name="control">Selected Comment</param>
    Public Sub OnlineSources(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The single quotes around the example are literal text. A VB string ends only at a
        ' double quote, and an apostrophe inside a literal does not start a comment.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "Online sources should always contain the medium of publication and the date (e.g., 'Web. 12 May 2010') (MLA Chapter 5, 5.6.2, 184-85).")
    End Sub

    ''' <summary>
    ''' Source Required
    ''' </summary>
    ''' <param name="control">Selected Comment</param>
    Public Sub OnlineSourcesRequired(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "A typical reference for an online non-periodical publication includes: the surname and first name of the author (or editor, etc.); name of the work; website title (if different from publication name); version or edition; publisher (N.p. if no publisher); date of publication (n.d. if no date); medium of publication; and date of access (MLA Chapter 5, 5.6.2, 184-93")
    End Sub

    ''' <summary>
    ''' Electronic Journal           
    ''' </summary>
    ''' <param name="control"></param>       
    Public Sub ElectronicJournal(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "To cite a scholarly work from a journal accessed electronically, cite as a print periodical and then add the medium of publication (web) and the date of access after the page numbers, if available (MLA Chapter 5, 5.6.3, 190-92).")
    End Sub

    ''' <summary>
    ''' DOI Format           
    ''' </summary>
    ''' <param name="control"></param>       
    Public Sub DOIFormat(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "When a periodical is used from an online database, cite the work as a print periodical but add at the end the title of the database in italics, the medium of the work (web), and the date of access (MLA Chapter 5, 5.6.4, 192-193).")
    End Sub

    ''' <summary>
    ''' Print books with Electronic formats           
    ''' </summary>
    ''' <param name="control"></param>       
    Public Sub PrintBooks(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, "For electronic version of print books the version should be indicated in brackets immediately following the title inside the period of the title element.")
    End Sub

#End Region


End Class
