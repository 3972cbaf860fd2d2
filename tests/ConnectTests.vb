Imports System.IO
Imports Xunit

''' <summary>
''' Each test starts from the folder the base constructor emptied, so a first Connect finds no trial
''' file unless the test wrote one.
''' </summary>
Public Class ConnectTests
    Inherits AddInTest

    <Fact>
    Public Sub ConnectedAddInCommentsOnTheSelectionOfWordsDocument()
        Dim addIn = ConnectInTrial()

        ' The base constructor selected characters 4 to 9 of "The title of this paper is short.",
        ' which is "title", so the comment is expected on that range.
        addIn.TitleTooShort(Control("TitleTooShort"))

        Dim added = Word.ActiveDocument.Comments.Single()
        Assert.Equal("title", added.Scope.Text)
        Assert.Equal("The title is too short. The title is not sufficiently descriptive of the paper.", added.Text)
    End Sub

    <Fact>
    Public Sub FirstStartWritesTheTrialFileAndThePastExpiryDateDisables()
        Dim addIn = Connect()

        Assert.True(File.Exists(TrialFile))
        Assert.False(addIn.EnableButton(Control("Comment")))
        Assert.True(addIn.NotEnableButton(Control("TrialEnded")))
    End Sub

    <Fact>
    Public Sub NextStartInsideTheTrialPeriodEnables()
        Connect()

        Dim addIn = Connect()

        Assert.True(addIn.EnableButton(Control("Comment")))
        Assert.False(addIn.NotEnableButton(Control("TrialEnded")))
    End Sub

    <Fact>
    Public Sub TrialWhoseStoredEndHasPassedDisables()
        Directory.CreateDirectory(Path.GetDirectoryName(TrialFile))
        ' Stores the ticks of a moment one minute ago, so the stored end has already passed when
        ' Connect reads it.
        File.WriteAllText(TrialFile, Date.Now.AddMinutes(-1).Ticks & Environment.NewLine)

        Dim addIn = Connect()

        Assert.False(addIn.EnableButton(Control("Comment")))
        Assert.True(addIn.NotEnableButton(Control("TrialEnded")))
    End Sub

    <Fact>
    Public Sub TrialFileThatHoldsNoNumberStopsTheConnection()
        Directory.CreateDirectory(Path.GetDirectoryName(TrialFile))
        ' This text holds no number, and the test expects Connect itself to throw
        ' InvalidCastException.
        File.WriteAllText(TrialFile, "fourteen days" & Environment.NewLine)

        Assert.Throws(Of InvalidCastException)(Sub() Connect())
    End Sub

End Class
