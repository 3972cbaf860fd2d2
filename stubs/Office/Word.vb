' Stand-in for Microsoft.Office.Interop.Word: a document that holds plain text, a selection into
' it and the comments anchored to its ranges. Word can't be had here; only the members the add-in
' and the host example use.
Namespace Microsoft.Office.Interop.Word

    Public Class Application
        Public ReadOnly Property ActiveDocument As Document
        Public ReadOnly Property Selection As Selection

        Public Sub New(ByVal text As String)
            ActiveDocument = New Document(text)
            Selection = New Selection(ActiveDocument)
        End Sub
    End Class

    Public Class Document
        Public ReadOnly Property Text As String
        Public ReadOnly Property Comments As New Comments()

        Public Sub New(ByVal text As String)
            Me.Text = text
        End Sub
    End Class

    ''' <summary>
    ''' Characters Start up to End of the document; Start = End is an insertion point.
    ''' </summary>
    Public Class Range
        Public ReadOnly Property Document As Document
        Public ReadOnly Property Start As Integer
        Public ReadOnly Property [End] As Integer

        Public Sub New(ByVal document As Document, ByVal start As Integer, ByVal [end] As Integer)
            If start < 0 OrElse [end] < start OrElse [end] > document.Text.Length Then
                Throw New ArgumentOutOfRangeException(NameOf(start), "The range lies outside the document.")
            End If
            Me.Document = document
            Me.Start = start
            Me.End = [end]
        End Sub

        Public ReadOnly Property Text As String
            Get
                Return Document.Text.Substring(Start, [End] - Start)
            End Get
        End Property
    End Class

    Public Class Selection
        Private ReadOnly document As Document
        Private selected As Range

        Public Sub New(ByVal document As Document)
            Me.document = document
            selected = New Range(document, 0, 0)
        End Sub

        Public ReadOnly Property Range As Range
            Get
                Return selected
            End Get
        End Property

        Public Sub SetRange(ByVal start As Integer, ByVal [end] As Integer)
            selected = New Range(document, start, [end])
        End Sub

        ''' <summary>
        ''' Add on this collection puts the comment into the document, as in Word.
        ''' </summary>
        Public ReadOnly Property Comments As Comments
            Get
                Return document.Comments
            End Get
        End Property
    End Class

    Public Class Comment
        Public ReadOnly Property Scope As Range
        Public ReadOnly Property Text As String

        Public Sub New(ByVal scope As Range, ByVal text As String)
            Me.Scope = scope
            Me.Text = text
        End Sub
    End Class

    Public Class Comments
        Implements IEnumerable(Of Comment)

        Private ReadOnly items As New List(Of Comment)

        ''' <summary>
        ''' Anchors a new comment with the given text to Range and keeps it, like Word's Add, whose
        ''' Text is an optional by-reference Object.
        ''' </summary>
        Public Function Add(ByVal Range As Range, Optional ByRef Text As Object = Nothing) As Comment
            Dim added As New Comment(Range, If(Text Is Nothing, "", CStr(Text)))
            items.Add(added)
            Return added
        End Function

        Public Function GetEnumerator() As IEnumerator(Of Comment) Implements IEnumerable(Of Comment).GetEnumerator
            Return items.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

End Namespace
