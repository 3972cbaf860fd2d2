' Runs as a Word COM add-in that adds ready-made feedback comments on academic papers over the
' current selection, driven by ribbon controls. On connection it decides whether its buttons are
' enabled. In trial mode it reads an expiry tick count from a hidden file under the user's
' Documents folder; otherwise it compares today against a fixed expiry date. It then keeps the
' Word application object that every insert method uses. The ribbon markup comes from an embedded
' resource. Callbacks answer from the isEnabled flag, pass menu content and text to a shared
' Comments helper, or add a Word comment with fixed or helper-supplied text.
Imports Microsoft.Office.Core
Imports Extensibility
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop
Imports System.Reflection
Imports System.IO
Imports System.Drawing
Imports CustomComments

<GuidAttribute("0349DDE7-07A9-4744-BFE1-429B6AB18149"), ProgIdAttribute("MLAComments4.ConnectMLA41")> _
Partial Public Class ConnectMLA41
    Implements IDTExtensibility2
    Implements IRibbonExtensibility
    Implements CustomComments.IComments

    ''' <summary>
    ''' Set only in OnConnection. Every method that inserts a comment dereferences it, so any call
    ''' that arrives before OnConnection would throw NullReferenceException.
    ''' </summary>
    Private applicationObject As Word.Application
    Private addInInstance As Object
    ''' <summary>
    ''' Starts True and is overwritten by whichever validation OnConnection runs. EnableButton and
    ''' NotEnableButton read it on each call, so the validation result decides which buttons appear
    ''' usable.
    ''' </summary>
    Private isEnabled As Boolean = True
    ''' <summary>
    ''' Forms the trial file name as ProductName plus ".txt" inside the add-in's Documents
    ''' subfolder. Changing it points the add-in at a new file, which starts a fresh trial period.
    ''' </summary>
    Private ProductName As String = "GradeAssist41"

    ''' <summary>
    ''' Chooses the validation path in OnConnection. True reads or creates the trial tick file;
    ''' False uses only the fixed expiry date below.
    ''' </summary>
    Private Trial As Boolean = True

    ''' <summary>
    ''' These three fields together give the last enabled day for ValidatebyDate. A later year
    ''' disables. In the expiry year, a later month disables whatever the day. In the expiry month,
    ''' only a day past expday disables, so the expiry day itself stays enabled.
    ''' </summary>
    Private expyear As Integer = 2019
    Private expmonth As Integer = 6
    Private expday As Integer = 30

    Private FILE_NAME As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\Veldafen, Inc\Counts.txt"
    Private CountsValid As Boolean = False

    ''' <summary>
    ''' The one helper instance behind every IComments member and InsertCustomComment. State it
    ''' keeps between ribbon callbacks lasts as long as this add-in object.
    ''' </summary>
    Private Comments As New Comments()

    ''' <summary>
    ''' IDTExtensibility2 requires this handler and the other empty ones below. Nothing needs to
    ''' happen at these points.
    ''' </summary>
    Public Sub OnBeginShutdown(ByRef custom As System.Array) Implements _
            Extensibility.IDTExtensibility2.OnBeginShutdown
    End Sub

    Public Sub OnConnection(ByVal application As Object, ByVal connectMode As Extensibility.ext_ConnectMode, ByVal addInInst As Object, ByRef custom As System.Array) Implements _
            Extensibility.IDTExtensibility2.OnConnection

        ' Validation runs before the application object is stored. Neither validation method
        ' touches applicationObject, so this order has no effect on them.
        If Trial = False Then
            ValidatebyDate()
        Else
            ValidatebyFile()
        End If

        ' The late-bound Application object is cast once here, so the insert methods can use typed
        ' access to Selection.
        applicationObject = CType(application, Word.Application)
        addInInstance = addInInst
    End Sub

    Public Sub OnAddInsUpdate(ByRef custom As System.Array) Implements _
            Extensibility.IDTExtensibility2.OnAddInsUpdate
    End Sub

    Public Sub OnStartupComplete(ByRef custom As System.Array) Implements _
            Extensibility.IDTExtensibility2.OnStartupComplete
    End Sub

    Public Sub OnDisconnection(ByVal RemoveMode As Extensibility.ext_DisconnectMode, ByRef custom As System.Array) Implements _
            Extensibility.IDTExtensibility2.OnDisconnection
    End Sub

    ''' <summary>
    ''' Passes the ribbon handle on to the Comments helper, which owns the dynamic menu.
    ''' </summary>
    Public Sub OnRibbonLoaded(ByVal ribbon As Core.IRibbonUI) Implements CustomComments.IComments.OnRibbonLoaded

        Comments.OnRibbonLoaded(ribbon)

    End Sub

    ''' <summary>
    ''' Inserts an empty comment over the selection so the user can type free text into it.
    ''' </summary>
    Public Sub Comment(ByVal control As Core.IRibbonControl)
        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="")
        End With
    End Sub

    ''' <summary>
    ''' The four getters that follow only relay the ribbon's control to the Comments helper and
    ''' return its answer unchanged. Menu visibility, dynamic content, labels and comment text are
    ''' all decided there.
    ''' </summary>
    Public Function RootMenuGetVisible(ByVal control As Core.IRibbonControl) As Boolean Implements CustomComments.IComments.RootMenuGetVisible
        Return Comments.RootMenuGetVisible(control)
    End Function

    Public Function RootMenuGetContent(ByVal control As Core.IRibbonControl) As String Implements CustomComments.IComments.RootMenuGetContent
        Return Comments.RootMenuGetContent(control)
    End Function

    Public Function RootMenuGetLabel(ByVal control As Core.IRibbonControl) As String Implements CustomComments.IComments.RootMenuGetLabel
        Return Comments.RootMenuGetLabel(control)
    End Function

    Public Function RootMenuGetCommentText(ByVal control As Core.IRibbonControl) As String Implements CustomComments.IComments.RootMenuGetCommentText
        Return Comments.RootMenuGetCommentText(control)
    End Function

    ''' <summary>
    ''' Relays the edit action to the helper, which maintains the custom comment texts that
    ''' RootMenuGetCommentText later returns.
    ''' </summary>
    Public Sub EditComments(ByVal control As Core.IRibbonControl) Implements CustomComments.IComments.EditComments
        Comments.EditComments(control)
    End Sub


    ''' <summary>
    ''' Takes its text from the same helper call as RootMenuGetCommentText. A menu item therefore
    ''' inserts exactly the text the helper associates with the clicked control.
    ''' </summary>
    Public Sub InsertCustomComment(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:=Comments.RootMenuGetCommentText(control))
        End With

    End Sub


    ''' <summary>
    ''' Compares today with the expiry fields in year, then month, then day order, so the smaller
    ''' fields matter only when the larger ones are equal.
    ''' </summary>
    Sub ValidatebyDate()
        ' Now is read once so that day, month and year all come from one instant. Reading it
        ' separately for each part could mix values from either side of midnight.
        Dim t As DateTime = DateTime.Now
        Dim day As Integer = t.Day
        Dim month As Integer = t.Month
        Dim year As Integer = t.Year

        ' For example, a date in the expiry year one month after expmonth fails the first test,
        ' matches the second and disables. A date in the expiry month on day expday matches no
        ' branch, reaches Else and stays enabled.
        If year > expyear Then
            isEnabled = False
        ElseIf year = expyear And month > expmonth Then
            isEnabled = False
        ElseIf year = expyear And month = expmonth And day > expday Then
            isEnabled = False
        Else
            isEnabled = True
        End If

    End Sub

    ''' <summary>
    ''' Enforces a 14-day trial anchored to the first run, stored as an absolute tick count in a
    ''' hidden text file.
    ''' </summary>
    Sub ValidatebyFile()

        Dim path As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\Veldafen, Inc\"
        Dim reader As System.IO.StreamReader
        Dim writer As System.IO.StreamWriter
        Dim time As DateTime

        ' StreamWriter throws if the folder is missing, so the folder is created first on a
        ' machine that has never run the add-in.
        If (Not Directory.Exists(path)) Then
            Directory.CreateDirectory(path)
        End If

        path = path + ProductName + ".txt"
        Dim tick As Long

        ' Once the file exists, only its tick count decides isEnabled. The fixed expiry date is
        ' not checked on later runs.
        If File.Exists(path) Then

            ' The second argument lets the reader detect the encoding from a byte order mark. The
            ' file is then closed right away so the hidden file stays unlocked.
            reader = New System.IO.StreamReader(path, True)
            ' The first line must hold a whole number of ticks. Text that CLng cannot convert
            ' throws here, and OnConnection does not catch it.
            tick = CLng(reader.ReadLine())
            reader.Close()

            ' A negative difference means the stored instant has passed. For example, if the
            ' stored value is 100 ticks less than Now.Ticks, the difference is -100 and the
            ' buttons are disabled.
            If (tick - Now.Ticks) < 0 Then
                isEnabled = False
            Else
                isEnabled = True
            End If

        Else
            ' Append mode has no effect here because this branch runs only when the file does not
            ' exist, so the tick value is the file's only line.
            writer = New System.IO.StreamWriter(path, True)
            ' The expiry is written as an absolute point in time. Fourteen days is 14 ×
            ' 864,000,000,000 = 12,096,000,000,000 ticks of 100 nanoseconds past the moment of the
            ' first run.
            time = DateTime.Now.AddDays(14)
            writer.WriteLine(time.Ticks)
            writer.Close()
            ' Hiding the file does not stop File.Exists from finding it, so later runs still take
            ' the reading branch.
            File.SetAttributes(path, FileAttributes.Hidden)
            isEnabled = True

            ' On this first run the date check runs after isEnabled was set to True, and its
            ' result is the one that remains.
            ValidatebyDate()

        End If

    End Sub

    ''' <summary>
    ''' Has the single-control-argument Boolean shape of a ribbon getEnabled callback and returns
    ''' the validation flag without looking at the control.
    ''' </summary>
    Function EnableButton(ByRef control As Core.IRibbonControl) As Boolean
        Return isEnabled
    End Function

    ''' <summary>
    ''' Returns the opposite of isEnabled, so any control bound to it is usable exactly when those
    ''' bound to EnableButton are not.
    ''' </summary>
    Function NotEnableButton(ByRef control As Core.IRibbonControl) As Boolean

        If isEnabled = True Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Returns the same embedded markup whatever RibbonID Word requests, so every ribbon that asks
    ''' gets these controls.
    ''' </summary>
    Function GetCustomUI(ByVal RibbonID As String) As String Implements IRibbonExtensibility.GetCustomUI


        Return My.Resources.Ribbon

    End Function

    ''' <summary>
    ''' Looks up an embedded image by name, prefixing the resource namespace the project embeds
    ''' resources under.
    ''' </summary>
    Function LoadImage(ByVal imageName As String) As Bitmap
        Dim Ass As Assembly = Assembly.GetExecutingAssembly

        ' GetManifestResourceStream returns Nothing for an unknown name, and the Bitmap
        ' constructor then throws. The imageName argument must match the embedded file name
        ' exactly, extension included.
        Dim img As Stream = Ass.GetManifestResourceStream("MLAComments4." + imageName)

        ' The stream is not closed, because a Bitmap built from a stream needs that stream to stay
        ' open while the image is in use.
        Return New Bitmap(img)

    End Function


    ''' <summary>
    ''' Every Sub from here to the end of the class follows one pattern: it adds a Word comment over
    ''' the current selection's range with a fixed text. They differ only in name and text, and each
    ''' takes the ribbon control without reading it.
    ''' </summary>
    Sub HeaderContent(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            ' Several texts cite MLA chapter, section and page numbers. Those citations are
            ' literal text and are not checked against anything.
            .Add(Range:=applicationObject.Selection.Range, Text:="Each page (excluding the first) of the paper should include the author’s surname and page number (MLA Chapter 4.3, 117-18, see also Figure 8, 118).")
        End With

    End Sub

    Sub HeaderPosition(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="The author’s surname and page number should appear half an inch from the top of each page (excluding the first) and should be flush right (MLA Chapter 4.3, 117-18, see also Figure 8, 118).")
        End With

    End Sub

    ''' <summary>
    ''' The title group runs from here through NiceTitlepage. It mixes corrective notes with praise,
    ''' and nothing in the code separates the two kinds.
    ''' </summary>
    Sub TitleCenter(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="The title should be centered above the first paragraph of the paper (MLA Chapter 4, 4.3, 116-17).")
        End With

    End Sub
    Sub TitleFormat(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="The title should not include bold, italics, underlining, or quotations (MLA Chapter 4, 4.3, 116-17).")
        End With

    End Sub
    Sub CapitalizeTitle(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="Capitalize the first word and every primary word within the title (MLA Chapter 4, 4.3, 116-17).")
        End With

    End Sub

    Sub TitleContent(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="The title should be both accurate and specific to the content of the paper.")
        End With

    End Sub
    ''' <summary>
    ''' The 15-word figure exists only in the comment text. The code does not count the words in the
    ''' title.
    ''' </summary>
    Sub TitletooLong(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="The title is too long. A good title is typically no longer than 15 words.")
        End With

    End Sub
    Sub TitleTooShort(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="The title is too short. The title is not sufficiently descriptive of the paper.")
        End With

    End Sub
    Sub KeyConcepts(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="The key concepts from your paper should be included in the title of your paper.")
        End With

    End Sub
    Sub TitleAbbreviations(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="Titles with abbreviations and acronyms can reduce title clarity.")
        End With

    End Sub
    Sub Subtitle(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="Appropriate use of subtitles can prepare the reader for the paper content. A good subtitle would work well here.")
        End With

    End Sub
    Sub BoringTitle(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="The title needs to be more compelling to encourage potential readers to move beyond the first page.")
        End With

    End Sub
    Sub CatchyTitle(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="Really great title. It describes the content of your paper in a compelling way.")
        End With

    End Sub
    Sub NiceTitlepage(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="Nice work on the title page!")
        End With

    End Sub
    ''' <summary>
    ''' The introduction group starts here. Several method names in it have irregular spelling and
    ''' capitalization.
    ''' </summary>
    Sub IntroductionPosition(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="The introduction should position your paper relative to others' previous work.")
        End With

    End Sub
    Sub IntroductionImportance(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="The introduction needs to make a case for the importance of your paper.")
        End With

    End Sub
    ''' <summary>
    ''' If the ribbon markup binds this Sub as a callback by name, its spelling must stay exactly as
    ''' it is. Correcting only the code would leave the control with no handler.
    ''' </summary>
    Sub IntorductionCompelling(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="The introduction should help readers understand why they should read your paper.")
        End With

    End Sub
    Sub IntroductionAUdience(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="Assume an intelligent, but uninformed, audience in writing an introduction.")
        End With

    End Sub
    Sub IntroductionIContext2(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="Establish a context here in your introduction, so that your reader may better understand your paper's body and conclusion.")
        End With

    End Sub
    Sub IntorductionSTructure(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="The structure and content of your paper must be indicated in your introduction.")
        End With

    End Sub
    Sub IntroductionFramework(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="The introduction should provide readers a framework for understanding the rest of the paper.")
        End With

    End Sub
    ''' <summary>
    ''' This has the same shape as IntrroductionTooShort below, and the two differ only in text.
    ''' </summary>
    Sub IntrroductionTooLong(ByVal control As Core.IRibbonControl)
        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="The introduction is too long. Focus on the main points of the paper. This will help guide readers through your paper.")
        End With

    End Sub
    Sub IntrroductionTooShort(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="The introduction is too short. Be sure to include the main points of your paper in the introduction. This will help guide readers through your paper.")
        End With

    End Sub
    Sub Opening(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="Really nice opening to your introduction!")
        End With

    End Sub
    Sub GoodOrganization(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="Good organization.")
        End With

    End Sub
    Sub GreatIntroduction(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="Great introduction!")
        End With

    End Sub
    ''' <summary>
    ''' The thesis group starts here. ThesisPurpose and ThesisMissing carry MLA citations, and the
    ''' rest give general advice.
    ''' </summary>
    Sub ThesisPurpose(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="The thesis should clearly articulate the purpose of your paper (e.g., persuade, assess, describe, explain, etc.) (MLA Chapter 1, 1.8.2, 42-3)..")
        End With

    End Sub
    Sub Rationale(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="Each thesis should have clearly developed rationale in the literature.")
        End With

    End Sub
    Sub Location(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="The thesis statement should be located very early in your paper.")
        End With

    End Sub
    Sub ThesisMissing(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="The thesis or thesis statement is missing (MLA Chapter 1, 1.8.2, 42-3).")
        End With

    End Sub
    Sub Unclear(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="The thesis needs to be clearer and more concise.")
        End With

    End Sub
    Sub ThesisSingleSentence(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="The thesis should be clearly stated in a single sentence.")
        End With

    End Sub
    Sub OperationallyDefineTerms(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="If a thesis statement contains words or concepts that would be considered operational definitions, these definitions need to be explained as well.")
        End With

    End Sub
    ''' <summary>
    ''' The organization and style group starts here. It covers literature ordering, section
    ''' introductions, headings, visual formatting and concision.
    ''' </summary>
    Sub OrganizationLogically(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="Relevant literature should be organized to assist the reader in understanding the relationship between the articles as well as the paper’s key argument/themes.")
        End With

    End Sub
    Sub IntroductoryParagraph(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="This section needs an introductory paragraph to help guide the reader. Introduce the key terms of this section to the reader.")
        End With

    End Sub
    Sub ClearHeadings(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="Use clear, concise, and compelling language for names of section headings.")
        End With

    End Sub
    Sub VisualConsistency(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="Order the sections of your paper visually by using consistent font faces, font sizes, and font formatting (e.g., bold) to help readers easily notice the differences between section headings, subsection headings, etc.")
        End With

    End Sub
    Sub LessisMore(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="Less is more. Excessive or flowery language can obscure an author’s arguments or help a reader lose interest.")
        End With

    End Sub
    ''' <summary>
    ''' Unlike most of this group, this text asks for structural change by splitting the paper, not
    ''' for a wording edit.
    ''' </summary>
    Sub TwoSubjects(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="You are dealing with two different subjects/theses. Separate these into distinct sections or papers, each with a clearer focus.")
        End With

    End Sub
    ''' <summary>
    ''' The conclusion group starts here. RestateThesis, PointOutSignificance and FurtherResearch
    ''' read as a sequence of steps for building a conclusion.
    ''' </summary>
    Sub RestateThesis(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="Begin your conclusion by restating in more detail the central claim or thesis of your paper.")
        End With

    End Sub
    Sub PointOutSignificance(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="After restating your paper's central claim or thesis, frame the importance of your paper for your readers; highlight why the topic is traditionally significant, new contexts in which the topic is or may be important, or new applications for the ideas, approaches, or findings in your paper.")
        End With

    End Sub
    Sub FurtherResearch(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="A single paper is rarely the definitive word on any particular topic. Identify and suggest to readers future avenues of exploration or research that would complement or extend the ideas or research in your paper.")
        End With

    End Sub
    ''' <summary>
    ''' This Sub and WeakConclusion criticize the conclusion, while the three before them say what
    ''' it should contain.
    ''' </summary>
    Sub UnsupportedConclusion(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="The conclusion is not sufficiently supported by what is written in the paper.")
        End With

    End Sub
    Sub WeakConclusion(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="The conclusion is too weak. Revisit the main points of the paper and revise the conclusions to be relevant, focused, and supported by the rest of the paper.")
        End With

    End Sub
    ''' <summary>
    ''' Appendix stands alone between the conclusion and punctuation groups.
    ''' </summary>
    Sub Appendix(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="Include supplemental materials in appendices. Appendices might include brief information that is easily printed, a discussion of any complicated tools used, and any article lists that were not previously mentioned but bear source data for the paper.")
        End With

    End Sub
    ''' <summary>
    ''' The punctuation group starts here. Each text shows its mark inside spaced parentheses so the
    ''' symbol stands apart from the surrounding text.
    ''' </summary>
    Sub PunctPeriods(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="Periods ( . ) are most frequently used to end declarative sentences. They are also used in many abbreviations (e.g., Ph.D., Dr., Mrs.) and when noting initials in a name, such as D. B. Cooper.")
        End With

    End Sub
    Sub PunctCommas(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="When presenting lists of three or more items, be sure to separate each item with a comma (e.g., milk, bread, and butter). Commas may also be used to assist the reader in making sense of long passages or compound sentences by indicating opportunities for brief pauses.")
        End With

    End Sub
    Sub PunctExclmationMark(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="Use an exclamation point ( ! ) to convey emphasis of a particular point or an outburst/outcry in dialogue, but use it sparingly to avoid undermining the strength of your text. This mark should appear within quotes, brackets, and parentheses only when it is part of the original text.")
        End With

    End Sub
    Sub PunctColons(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="Add a colon ( : ) after a key phrase/clause in order to add subsequent text that emphasizes or elaborates upon the meaning of the key phrase/clause.")
        End With

    End Sub
    Sub PunctSemicolons(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="A semicolon ( ; ) should be used to separate independent clauses within a sentence.")
        End With

    End Sub
    ''' <summary>
    ''' Curly quotes, curly apostrophes and the double-prime mark are stored directly in the source.
    ''' The file's encoding must preserve them, or the inserted comment text will change.
    ''' </summary>
    Sub PunctSingleQuote(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="Single quotation marks ( ‘ ) can be used within double quotation marks to denote text that was originally contained within double quotes in the original passage or source material.")
        End With

    End Sub
    ''' <summary>
    ''' This is the last canned comment. Adding another one means copying this pattern and, if a
    ''' ribbon control should call it, naming the new Sub in the embedded ribbon markup.
    ''' </summary>
    Sub PunctDoubleQuote(ByVal control As Core.IRibbonControl)

        With applicationObject.Selection.Comments
            .Add(Range:=applicationObject.Selection.Range, Text:="Double quotation marks ( ″ ) are used at the beginning and ending of a (non-block) direct quotation. They can also be used to convey the ironic or slang nature of a word or phrase or to identify article or chapter titles within text.")
        End With

    End Sub
End Class
