Imports System.IO
Imports System.Windows.Forms
Imports Extensibility
Imports Microsoft.Office.Core
Imports Xunit

' Every test empties the add-in's folder in My Documents, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Word's part in the tests: the add-in's folder in My Documents emptied, a document whose word
''' "title" is selected, and the add-in created by its ProgId and connected to it as Word does.
''' </summary>
Public MustInherit Class AddInTest
    Implements IDisposable

    Protected Const Ui As String = "{http://schemas.microsoft.com/office/2009/07/customui}"
    Private ReadOnly folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Veldafen, Inc")
    Protected ReadOnly Word As New Microsoft.Office.Interop.Word.Application("The title of this paper is short.")
    Protected ReadOnly Ribbon As New RibbonUI()

    ''' <summary>
    ''' tests.runsettings points My Documents at a temporary folder; anywhere else the tests would
    ''' delete a teacher's own comments and trial file, so they stop.
    ''' </summary>
    Protected Sub New()
        Assert.StartsWith(Path.GetTempPath().TrimEnd("/"c), folder)
        Empty()
        Word.Selection.SetRange(4, 9)
    End Sub

    Private Sub Empty()
        If Directory.Exists(folder) Then
            Directory.Delete(folder, True)
        End If
    End Sub

    Protected ReadOnly Property TrialFile As String
        Get
            Return Path.Combine(folder, "GradeAssist41.txt")
        End Get
    End Property

    Protected Function Connect() As ConnectMLA41
        Dim addIn = CType(CreateObject("MLAComments4.ConnectMLA41"), ConnectMLA41)
        addIn.OnConnection(Word, ext_ConnectMode.ext_cm_Startup, Nothing, New Object() {})
        Return addIn
    End Function

    ''' <summary>
    ''' The first start writes the trial file and is decided by the past expiry date; the second,
    ''' inside the 14 days that file grants, is enabled. Its ribbon is loaded as Word loads it.
    ''' </summary>
    Protected Function ConnectInTrial() As ConnectMLA41
        Connect()
        Dim addIn = Connect()
        addIn.OnRibbonLoaded(Ribbon)
        Return addIn
    End Function

    Protected Shared Function Control(ByVal id As String) As IRibbonControl
        Return New RibbonControl(id)
    End Function

    Protected Shared Function Markup(ByVal addIn As ConnectMLA41) As XElement
        Return XElement.Parse(addIn.GetCustomUI("Microsoft.Word.Document"))
    End Function

    Protected Shared Function Content(ByVal addIn As ConnectMLA41) As XElement
        Return XElement.Parse(addIn.RootMenuGetContent(Control("MyCommentsMenu")))
    End Function

    ''' <summary>
    ''' Clicks the control as Word does: only when it and the menus around it are enabled, by the
    ''' name in its onAction.
    ''' </summary>
    Protected Shared Sub Click(ByVal addIn As ConnectMLA41, ByVal control As XElement)
        For Each element In control.AncestorsAndSelf().Where(Function(e) e.@getEnabled IsNot Nothing)
            Assert.True(CBool(CallByName(addIn, element.@getEnabled, CallType.Method, AddInTest.Control(element.@id))), element.@id & " is disabled")
        Next
        CallByName(addIn, control.@onAction, CallType.Method, AddInTest.Control(control.@id))
    End Sub

    ''' <summary>
    ''' Opens the Edit Comments dialog through the add-in and answers it as the teacher would. A
    ''' failed answer closes the dialog and is thrown once EditComments has returned.
    ''' </summary>
    Protected Shared Sub Edit(ByVal addIn As ConnectMLA41, ByVal answer As Action(Of Form))
        Dim failure As Exception = Nothing
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    Dim editor = System.Windows.Forms.Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(form) form.Text = "Edit Comments")
                    If editor Is Nothing Then Return
                    timer.Stop()
                    Try
                        answer(editor)
                    Catch ex As Exception
                        failure = ex
                        editor.Close()
                    End Try
                End Sub
            timer.Start()
            addIn.EditComments(Control("EditComments"))
        End Using
        If failure IsNot Nothing Then Throw failure
    End Sub

    Protected Shared Sub Press(ByVal editor As Form, ByVal button As String)
        CType(editor.Controls(button), Button).PerformClick()
    End Sub

    Protected Shared Sub Type(ByVal editor As Form, ByVal label As String, ByVal text As String)
        editor.Controls("LabelBox").Text = label
        editor.Controls("CommentTextBox").Text = text
    End Sub

    ''' <summary>
    ''' For each label and text: types them and presses Add; then presses OK.
    ''' </summary>
    Protected Shared Sub AddThroughEditor(ByVal addIn As ConnectMLA41, ParamArray ByVal labelsAndTexts() As String)
        Edit(addIn,
            Sub(editor)
                For index = 0 To labelsAndTexts.Length - 1 Step 2
                    Type(editor, labelsAndTexts(index), labelsAndTexts(index + 1))
                    Press(editor, "AddButton")
                Next
                Press(editor, "OkButton")
            End Sub)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Empty()
    End Sub

    Protected Class RibbonUI
        Implements IRibbonUI

        Public Property Invalidations As Integer

        Public Sub Invalidate() Implements IRibbonUI.Invalidate
            Invalidations += 1
        End Sub
    End Class

End Class
