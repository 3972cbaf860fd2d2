' Stand-in for Microsoft.Office.Core (office.dll): the ribbon interfaces between Office and an
' add-in, and the control that Office hands to a callback. Office can't be had here; the host
' example implements IRibbonUI.
Namespace Microsoft.Office.Core

    Public Interface IRibbonExtensibility
        Function GetCustomUI(ByVal RibbonID As String) As String
    End Interface

    Public Interface IRibbonControl
        ReadOnly Property Id As String
    End Interface

    Public Interface IRibbonUI
        Sub Invalidate()
    End Interface

    ''' <summary>
    ''' The control that a callback is called for, known by its id.
    ''' </summary>
    Public Class RibbonControl
        Implements IRibbonControl

        Public Sub New(ByVal id As String)
            Me.Id = id
        End Sub

        Public ReadOnly Property Id As String Implements IRibbonControl.Id
    End Class

End Namespace
