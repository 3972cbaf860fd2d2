Imports System.IO
Imports System.Text
Imports System.Windows.Forms
Imports Microsoft.Office.Core

Namespace Global.CustomComments

    ''' <summary>
    ''' The teacher's own comments, each a label and a text. They are kept in a file in the folder
    ''' that the add-in uses for its other files, so they are there after Word restarts. This class
    ''' owns the ribbon reference and invalidates it after an edit, so that Word asks again for the
    ''' menu's content and shows the new list.
    ''' </summary>
    Public Class Comments
        Implements IComments

        ''' <summary>
        ''' A menu button's id is this prefix followed by the comment's index in the list.
        ''' </summary>
        Private Const ButtonPrefix As String = "CustomComment"
        Private Const MenuLabel As String = "My Comments"

        Private ReadOnly fileName As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Veldafen, Inc", "Comments.xml")
        Private ribbon As IRibbonUI
        Private items As List(Of CustomComment)

        Public Sub New()
            items = New List(Of CustomComment)
            If File.Exists(fileName) Then
                For Each saved In XElement.Load(fileName).<comment>
                    items.Add(New CustomComment(saved.@label, saved.Value))
                Next
            End If
        End Sub

        Public Sub OnRibbonLoaded(ByVal ribbon As IRibbonUI) Implements IComments.OnRibbonLoaded
            Me.ribbon = ribbon
        End Sub

        ''' <summary>
        ''' The menu is shown only while it has a comment to offer.
        ''' </summary>
        Public Function RootMenuGetVisible(ByVal control As IRibbonControl) As Boolean Implements IComments.RootMenuGetVisible
            Return items.Count > 0
        End Function

        Public Function RootMenuGetContent(ByVal control As IRibbonControl) As String Implements IComments.RootMenuGetContent
            Dim content As New StringBuilder("<menu xmlns=""http://schemas.microsoft.com/office/2009/07/customui"">")
            For index = 0 To items.Count - 1
                content.Append("<button id=""" & ButtonPrefix & index & """ getLabel=""RootMenuGetLabel"" onAction=""InsertCustomComment"" />")
            Next
            Return content.Append("</menu>").ToString()
        End Function

        ''' <summary>
        ''' A comment's button gets that comment's label; any other control, the menu itself, gets
        ''' the menu's label.
        ''' </summary>
        Public Function RootMenuGetLabel(ByVal control As IRibbonControl) As String Implements IComments.RootMenuGetLabel
            Dim item = Find(control)
            Return If(item Is Nothing, MenuLabel, item.Label)
        End Function

        Public Function RootMenuGetCommentText(ByVal control As IRibbonControl) As String Implements IComments.RootMenuGetCommentText
            Return Find(control)?.Text
        End Function

        ''' <summary>
        ''' The dialog edits a copy of the list. Only OK saves it and refreshes the menu.
        ''' </summary>
        Public Sub EditComments(ByVal control As IRibbonControl) Implements IComments.EditComments
            Using editor As New CommentsEditor(items)
                If editor.ShowDialog() = DialogResult.OK Then
                    items = editor.Result
                    Directory.CreateDirectory(Path.GetDirectoryName(fileName))
                    Dim saved = <comments><%= From item In items Select <comment label=<%= item.Label %>><%= item.Text %></comment> %></comments>
                    saved.Save(fileName)
                    ribbon.Invalidate()
                End If
            End Using
        End Sub

        Private Function Find(ByVal control As IRibbonControl) As CustomComment
            Dim index As Integer
            If control.Id.StartsWith(ButtonPrefix) AndAlso Integer.TryParse(control.Id.Substring(ButtonPrefix.Length), index) AndAlso index >= 0 AndAlso index < items.Count Then
                Return items(index)
            End If
            Return Nothing
        End Function

    End Class

    Friend Class CustomComment
        Public ReadOnly Property Label As String
        Public ReadOnly Property Text As String

        Public Sub New(ByVal label As String, ByVal text As String)
            Me.Label = label
            Me.Text = text
        End Sub

        ''' <summary>
        ''' The editor's list shows each comment by its label.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return Label
        End Function
    End Class

End Namespace
