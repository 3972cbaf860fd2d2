' Stand-in for Microsoft.Office.Core (office.dll): the ribbon interfaces between Office and an
' add-in. Office can't be had here; the host example implements IRibbonUI and IRibbonControl.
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

End Namespace
