Imports System.Drawing
Imports System.Reflection
Imports Microsoft.Office.Core
Imports Xunit

''' <summary>
''' Checks the ribbon markup against the add-in's callbacks by reflection, and spot-checks what
''' buttons insert and which images load.
''' </summary>
Public Class RibbonTests
    Inherits AddInTest

    ''' <summary>
    ''' The parameter and return types Office calls each kind of callback with.
    ''' </summary>
    Private Shared ReadOnly CallbackForms As New Dictionary(Of String, Type()) From {
        {"onLoad", {GetType(Void), GetType(IRibbonUI)}},
        {"loadImage", {GetType(Bitmap), GetType(String)}},
        {"onAction", {GetType(Void), GetType(IRibbonControl)}},
        {"getEnabled", {GetType(Boolean), GetType(IRibbonControl)}},
        {"getVisible", {GetType(Boolean), GetType(IRibbonControl)}},
        {"getLabel", {GetType(String), GetType(IRibbonControl)}},
        {"getContent", {GetType(String), GetType(IRibbonControl)}}}

    <Fact>
    Public Sub EveryCallbackIsBoundAndEveryHandlerHasAControl()
        Dim addIn = ConnectInTrial()
        AddThroughEditor(addIn, "Praise", "Well argued.")
        ' Both the static markup, root included, and the dynamic menu content are scanned. A
        ' comment is saved first so that the content has elements whose callbacks get checked too.
        Dim elements = Markup(addIn).DescendantsAndSelf().Concat(Content(addIn).Descendants()).ToList()

        Dim named As New HashSet(Of String)
        ' Only attributes named after a known callback kind are checked, so ones such as id are
        ' skipped.
        For Each attribute In elements.Attributes().Where(Function(a) CallbackForms.ContainsKey(a.Name.LocalName))
            Dim method = GetType(ConnectMLA41).GetMethod(attribute.Value, BindingFlags.Public Or BindingFlags.Instance)
            Assert.True(method IsNot Nothing, attribute.Value & " is no public method")
            Dim form = CallbackForms(attribute.Name.LocalName)
            Dim parameters = method.GetParameters()
            Assert.Equal(form(0), method.ReturnType)
            ' GetElementType unwraps a ByRef parameter's reference type and yields Nothing for a
            ' plain one, so the If falls back to the type itself. Single also requires exactly one
            ' parameter.
            Assert.Equal(form(1), If(parameters.Single().ParameterType.GetElementType(), parameters.Single().ParameterType))
            named.Add(attribute.Value)
        Next

        ' Any public method with no return value and one IRibbonControl parameter counts as a
        ' handler, whatever its name.
        Dim handlers = GetType(ConnectMLA41).GetMethods().Where(Function(m) m.ReturnType Is GetType(Void) AndAlso m.GetParameters().Length = 1 AndAlso m.GetParameters()(0).ParameterType Is GetType(IRibbonControl))
        ' Every such handler must be named by some markup attribute, so no handler is left without
        ' a control.
        Assert.Empty(handlers.Select(Function(m) m.Name).Where(Function(name) Not named.Contains(name)))
        ' This pins the handler count, so adding or removing a handler method means updating the
        ' number.
        Assert.Equal(603, handlers.Count())
    End Sub

    <Fact>
    Public Sub ButtonClickAddsItsTextAtTheSelection()
        Dim addIn = ConnectInTrial()
        Dim buttons = Markup(addIn).Descendants(Ui & "button")

        Click(addIn, buttons.Single(Function(b) b.@id = "PunctSemicolons"))
        ' The Comment button is expected to add an empty comment, which gives the second expected
        ' text.
        Click(addIn, buttons.Single(Function(b) b.@id = "Comment"))

        Assert.Equal({"A semicolon ( ; ) should be used to separate independent clauses within a sentence.", ""}, Word.ActiveDocument.Comments.Select(Function(c) c.Text))
        ' Both comments must anchor on the same selected text, title.
        Assert.All(Word.ActiveDocument.Comments, Sub(c) Assert.Equal("title", c.Scope.Text))
    End Sub

    <Fact>
    Public Sub ButtonTextsAgreeWithTheCaseTheyName()
        Dim addIn = ConnectInTrial()
        Dim buttons = Markup(addIn).Descendants(Ui & "button")

        ' The ids are clicked in this order, so the expected texts below must keep the same order.
        For Each id In {"endine", "vowelconsvowelunstressed", "PronounisMasculinefeminine", "ParagraphTypeCompareContrastTransitionSimilarities"}
            Click(addIn, buttons.Single(Function(b) b.@id = id))
        Next

        Assert.Equal({
            "If the regular verb ends in -e remove the -e and add -ing to from the present participle (e.g., make-making).",
            "If the regular verb of two or more syllables ends in an unstressed consonant-vowel-consonant combination add -ing to form the present participle (e.g., visit-visiting). ",
            "The pronoun is masculine and refers to a feminine noun. The noun and pronoun should be in agreement.",
            "Transitional phrases or words that emphasize similarities (e.g., at the same time, in the same way, and similarly) are effective in compare-contrast paragraphs."},
            Word.ActiveDocument.Comments.Select(Function(c) c.Text))
    End Sub

    <Fact>
    Public Sub LoadImageServesTheImagesTheRibbonNames()
        Dim addIn = Connect()
        Dim names = Markup(addIn).Descendants().Select(Function(e) e.@image).Where(Function(name) name IsNot Nothing).Distinct().ToList()

        ' This keeps the loop from passing vacuously when no element names an image.
        Assert.NotEmpty(names)
        For Each name In names
            ' Each bitmap is disposed after its width is checked.
            Using image = addIn.LoadImage(name)
                Assert.True(image.Width > 0)
            End Using
        Next
    End Sub

End Class
