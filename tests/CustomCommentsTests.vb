Imports System.Windows.Forms
Imports Xunit

Public Class CustomCommentsTests
    Inherits AddInTest

    <Fact>
    Public Sub SavedCommentsBecomeMenuButtonsThatInsertTheirText()
        Dim addIn = ConnectInTrial()

        AddThroughEditor(addIn, "Good source", "This source supports the claim well.", "Cite it", "Cite this source.")

        Assert.Equal(1, Ribbon.Invalidations)
        Assert.True(addIn.RootMenuGetVisible(Control("MyCommentsMenu")))
        Dim buttons = Content(addIn).Elements().ToList()
        ' Each label comes from calling, by name, whichever method the button's getLabel attribute
        ' names, so the test follows the markup's own binding. Labels must come back in the order
        ' the comments were added.
        Assert.Equal({"Good source", "Cite it"}, buttons.Select(Function(b) CStr(CallByName(addIn, b.@getLabel, CallType.Method, Control(b.@id)))))
        ' Index 1 is the second button. Clicking it must insert its comment text, not its label.
        Click(addIn, buttons(1))
        Assert.Equal("Cite this source.", Word.ActiveDocument.Comments.Single().Text)
    End Sub

    <Fact>
    Public Sub RestartedAddInStillListsTheSavedComments()
        AddThroughEditor(ConnectInTrial(), "Good source", "This source supports the claim well.")

        ' A second connection must list the comments that the first one saved.
        Dim restarted = Connect()

        Dim button = Content(restarted).Elements().Single()
        Assert.Equal("Good source", restarted.RootMenuGetLabel(Control(button.@id)))
        Assert.Equal("This source supports the claim well.", restarted.RootMenuGetCommentText(Control(button.@id)))
    End Sub

    <Fact>
    Public Sub ChangedAndRemovedCommentsAreSaved()
        Dim addIn = ConnectInTrial()
        AddThroughEditor(addIn, "Good source", "This source supports the claim well.", "Cite it", "Cite this source.")

        Edit(addIn,
            Sub(editor)
                Dim list = CType(editor.Controls("CommentList"), ListBox)
                ' Selecting an entry must fill the text box with that entry's text, and the next
                ' line checks this before the text is changed.
                list.SelectedIndex = 1
                Assert.Equal("Cite this source.", editor.Controls("CommentTextBox").Text)
                Type(editor, "Cite it", "Cite this source in MLA style.")
                Press(editor, "ChangeButton")
                ' Removing entry 0 after the change leaves only the changed comment, which the
                ' restarted menu must show.
                list.SelectedIndex = 0
                Press(editor, "RemoveButton")
                Press(editor, "OkButton")
            End Sub)

        Dim restarted = Connect()
        Dim button = Content(restarted).Elements().Single()
        Assert.Equal("Cite this source in MLA style.", restarted.RootMenuGetCommentText(Control(button.@id)))
    End Sub

    <Fact>
    Public Sub CancelledEditKeepsTheCommentsAsTheyWere()
        Dim addIn = ConnectInTrial()
        AddThroughEditor(addIn, "Good source", "This source supports the claim well.")

        Edit(addIn,
            Sub(editor)
                CType(editor.Controls("CommentList"), ListBox).SelectedIndex = 0
                Press(editor, "RemoveButton")
                Type(editor, "Cite it", "Cite this source.")
                Press(editor, "AddButton")
                ' Cancel must drop both the removal and the addition made above.
                Press(editor, "CancelButton")
            End Sub)

        ' The count is still one, from the first addition only, so a cancelled edit must not
        ' rebuild the ribbon.
        Assert.Equal(1, Ribbon.Invalidations)
        ' A fresh connection is expected to expose the first saved comment under the id
        ' CustomComment0.
        Assert.Equal("Good source", Connect().RootMenuGetLabel(Control("CustomComment0")))
        ' The original instance's menu must also still hold just the one comment.
        Assert.Single(Content(addIn).Elements())
    End Sub

    <Fact>
    Public Sub WithoutACommentsFileTheMenuIsEmptyAndHidden()
        Dim addIn = ConnectInTrial()

        Assert.Empty(Content(addIn).Elements())
        Assert.False(addIn.RootMenuGetVisible(Control("MyCommentsMenu")))
        ' The menu is hidden when it is empty, but its label stays fixed.
        Assert.Equal("My Comments", addIn.RootMenuGetLabel(Control("MyCommentsMenu")))
    End Sub

End Class
