' Stand-in for Office's ribbon interfaces (Microsoft.Office.Core): Word and Office do not run here.
' The host program that loads the add-in implements IRibbonControl and IRibbonUI, as Office does.
Namespace Microsoft.Office.Core

    ''' <summary>The ribbon control whose callback is being called.</summary>
    Public Interface IRibbonControl
        ReadOnly Property Id As String
    End Interface

    ''' <summary>The loaded ribbon, handed to the onLoad callback.</summary>
    Public Interface IRibbonUI
        ''' <summary>Makes the host ask again for every callback-driven property of the ribbon.</summary>
        Sub Invalidate()
    End Interface

    ''' <summary>An add-in that supplies ribbon markup.</summary>
    Public Interface IRibbonExtensibility
        Function GetCustomUI(ByVal RibbonID As String) As String
    End Interface

End Namespace
