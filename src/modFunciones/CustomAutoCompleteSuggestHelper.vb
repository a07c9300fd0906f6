Imports Telerik.WinControls.UI

Namespace Global.modFunciones

    ''' <summary>The suggest helper that the report screens put on their drop-down lists, to match any part of an item's text.</summary>
    Public Class CustomAutoCompleteSuggestHelper
        Inherits AutoCompleteSuggestHelper

        Public Sub New(owner As RadDropDownListElement)
            MyBase.New(owner)
        End Sub

    End Class

End Namespace
