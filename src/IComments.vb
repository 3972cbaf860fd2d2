Imports Microsoft.Office.Core

Namespace Global.CustomComments

    ''' <summary>
    ''' The ribbon callbacks of the teacher's own comments: the dynamic menu that lists them and the
    ''' button that opens their editor.
    ''' </summary>
    Public Interface IComments
        Sub OnRibbonLoaded(ByVal ribbon As IRibbonUI)
        Function RootMenuGetVisible(ByVal control As IRibbonControl) As Boolean
        Function RootMenuGetContent(ByVal control As IRibbonControl) As String
        Function RootMenuGetLabel(ByVal control As IRibbonControl) As String
        Function RootMenuGetCommentText(ByVal control As IRibbonControl) As String
        Sub EditComments(ByVal control As IRibbonControl)
    End Interface

End Namespace
