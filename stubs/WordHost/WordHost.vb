' Stand-in for Word: it does Word's part for the add-in and no more. It opens a text file as the
' document, selects characters START to END, creates the add-in by its ProgId, connects it, loads
' its ribbon and images, then prints the ribbon or clicks the controls named, and prints the
' document's comments.
Imports System.Drawing
Imports System.IO
Imports <xmlns:ui="http://schemas.microsoft.com/office/2009/07/customui">
Imports Microsoft.Office.Core
Imports Word = Microsoft.Office.Interop.Word

Module WordHost

    Private addIn As Object
    Private customUI As XElement
    ''' <summary>
    ''' customUI with each dynamic menu's content filled in; Nothing after Invalidate, so that the
    ''' content is asked for again.
    ''' </summary>
    Private shown As XElement

    Function Main(ByVal args() As String) As Integer
        If args.Length < 3 Then
            Console.Error.WriteLine("usage: WordHost.exe DOCUMENT START END [CONTROL_ID ...]")
            Return 2
        End If
        Dim application As New Word.Application(File.ReadAllText(args(0)))
        application.Selection.SetRange(CInt(args(1)), CInt(args(2)))

        Dim custom As Array = New Object() {}
        addIn = CreateObject("MLAComments4.ConnectMLA41")
        addIn.OnConnection(application, Extensibility.ext_ConnectMode.ext_cm_Startup, Nothing, custom)
        addIn.OnStartupComplete(custom)

        customUI = XElement.Parse(addIn.GetCustomUI("Microsoft.Word.Document"))
        Callback(customUI.@onLoad, customUI, New RibbonUI())
        For Each name In customUI.Descendants().Select(Function(element) element.@image).Where(Function(image) image IsNot Nothing).Distinct()
            Using image = CType(Callback(customUI.@loadImage, customUI, name), Image)
                Console.WriteLine("image {0}: {1}x{2}", name, image.Width, image.Height)
            End Using
        Next

        If args.Length = 3 Then
            Print(Ribbon(), 0)
        End If
        For Each id In args.Skip(3)
            Click(id)
        Next

        For Each comment In application.ActiveDocument.Comments
            Console.WriteLine("comment on {0}-{1} ""{2}"": {3}", comment.Scope.Start, comment.Scope.End, comment.Scope.Text, comment.Text)
        Next
        addIn.OnBeginShutdown(custom)
        addIn.OnDisconnection(Extensibility.ext_DisconnectMode.ext_dm_HostShutdown, custom)
        Return 0
    End Function

    Private Function Ribbon() As XElement
        If shown Is Nothing Then
            shown = New XElement(customUI)
            For Each menu In shown...<ui:dynamicMenu>
                menu.Add(XElement.Parse(Callback(menu.@getContent, menu)).Elements())
            Next
        End If
        Return shown
    End Function

    ''' <summary>
    ''' Calls the add-in's callback of that name by late binding, as Office does, with a control that
    ''' carries the element's id, or with the argument given.
    ''' </summary>
    Private Function Callback(ByVal name As String, ByVal element As XElement, Optional ByVal argument As Object = Nothing) As Object
        Return CallByName(addIn, name, CallType.Method, If(argument, New RibbonControl(element.@id)))
    End Function

    Private Function Label(ByVal element As XElement) As String
        Return If(element.@getLabel Is Nothing, element.@label, CStr(Callback(element.@getLabel, element)))
    End Function

    Private Function IsEnabled(ByVal element As XElement) As Boolean
        Return element.@getEnabled Is Nothing OrElse CBool(Callback(element.@getEnabled, element))
    End Function

    Private Function IsVisible(ByVal element As XElement) As Boolean
        Return element.@getVisible Is Nothing OrElse CBool(Callback(element.@getVisible, element))
    End Function

    Private Sub Print(ByVal parent As XElement, ByVal depth As Integer)
        For Each element In parent.Elements()
            If element.@id Is Nothing Then
                Print(element, depth)
            Else
                Console.WriteLine("{0}{1} {2} ""{3}"" {4} {5}", New String(" "c, depth * 2), element.Name.LocalName, element.@id, Label(element),
                                  If(IsEnabled(element), "enabled", "disabled"), If(IsVisible(element), "visible", "hidden"))
                Print(element, depth + 1)
            End If
        Next
    End Sub

    ''' <summary>
    ''' A control inside a disabled menu is disabled too, since Word does not open that menu.
    ''' </summary>
    Private Sub Click(ByVal id As String)
        Dim control = Ribbon().Descendants().FirstOrDefault(Function(element) element.@id = id)
        If control Is Nothing Then
            Console.WriteLine("no control has the id {0}", id)
        ElseIf Not control.AncestorsAndSelf().All(AddressOf IsEnabled) Then
            Console.WriteLine("{0} is disabled; not clicked", id)
        ElseIf control.@onAction Is Nothing Then
            Console.WriteLine("{0} has no action", id)
        Else
            Console.WriteLine("click {0} ""{1}""", id, Label(control))
            Callback(control.@onAction, control)
        End If
    End Sub

    Private Class RibbonUI
        Implements IRibbonUI

        Public Sub Invalidate() Implements IRibbonUI.Invalidate
            shown = Nothing
        End Sub
    End Class

End Module
