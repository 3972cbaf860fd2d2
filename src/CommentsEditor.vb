Imports System.Drawing
Imports System.Windows.Forms

Namespace Global.CustomComments

    ''' <summary>
    ''' The dialog in which the teacher adds, changes and removes custom comments. Choosing a comment
    ''' in the list puts its label and text in the boxes; Add appends the boxes as a new comment,
    ''' Change replaces the chosen one with them and Remove deletes it.
    ''' </summary>
    Friend Class CommentsEditor
        Inherits Form

        Private ReadOnly list As New ListBox With {.Name = "CommentList", .Location = New Point(12, 12), .Size = New Size(180, 260)}
        Private ReadOnly labelBox As New TextBox With {.Name = "LabelBox", .Location = New Point(204, 30), .Width = 304}
        Private ReadOnly textBox As New TextBox With {.Name = "CommentTextBox", .Location = New Point(204, 78), .Size = New Size(304, 150), .Multiline = True, .AcceptsReturn = True, .ScrollBars = ScrollBars.Vertical}

        Public Sub New(ByVal comments As IEnumerable(Of CustomComment))
            Text = "Edit Comments"
            ClientSize = New Size(520, 320)
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterScreen
            MaximizeBox = False
            MinimizeBox = False
            list.Items.AddRange(comments.ToArray())
            AddHandler list.SelectedIndexChanged, AddressOf ShowChosen

            Dim ok As New Button With {.Name = "OkButton", .Text = "OK", .Location = New Point(352, 284), .DialogResult = DialogResult.OK}
            Dim cancel As New Button With {.Name = "CancelButton", .Text = "Cancel", .Location = New Point(433, 284), .DialogResult = DialogResult.Cancel}
            AcceptButton = ok
            CancelButton = cancel
            Controls.AddRange({list, labelBox, textBox, ok, cancel,
                New Label With {.Text = "Label:", .Location = New Point(204, 12), .AutoSize = True},
                New Label With {.Text = "Comment:", .Location = New Point(204, 60), .AutoSize = True},
                NewButton("AddButton", "Add", 204, AddressOf AddComment),
                NewButton("ChangeButton", "Change", 285, AddressOf ChangeComment),
                NewButton("RemoveButton", "Remove", 366, AddressOf RemoveComment)})
        End Sub

        ''' <summary>
        ''' The list as the user left it, read when the dialog closes with OK.
        ''' </summary>
        Public ReadOnly Property Result As List(Of CustomComment)
            Get
                Return list.Items.Cast(Of CustomComment)().ToList()
            End Get
        End Property

        Private Function NewButton(ByVal name As String, ByVal caption As String, ByVal left As Integer, ByVal click As EventHandler) As Button
            Dim button As New Button With {.Name = name, .Text = caption, .Location = New Point(left, 240)}
            AddHandler button.Click, click
            Return button
        End Function

        Private Sub ShowChosen(ByVal sender As Object, ByVal e As EventArgs)
            If list.SelectedIndex >= 0 Then
                Dim chosen = CType(list.SelectedItem, CustomComment)
                labelBox.Text = chosen.Label
                textBox.Text = chosen.Text
            End If
        End Sub

        ''' <summary>
        ''' A comment needs a label, since the label is all its menu button shows.
        ''' </summary>
        Private Sub AddComment(ByVal sender As Object, ByVal e As EventArgs)
            If labelBox.Text.Trim() <> "" Then
                list.SelectedIndex = list.Items.Add(New CustomComment(labelBox.Text.Trim(), textBox.Text))
            End If
        End Sub

        Private Sub ChangeComment(ByVal sender As Object, ByVal e As EventArgs)
            If list.SelectedIndex >= 0 AndAlso labelBox.Text.Trim() <> "" Then
                list.Items(list.SelectedIndex) = New CustomComment(labelBox.Text.Trim(), textBox.Text)
            End If
        End Sub

        Private Sub RemoveComment(ByVal sender As Object, ByVal e As EventArgs)
            If list.SelectedIndex >= 0 Then
                list.Items.RemoveAt(list.SelectedIndex)
            End If
        End Sub

    End Class

End Namespace
