Imports Telerik.WinControls.UI

Namespace Global.modFunciones

    ''' <summary>Autocomplete of a drop-down list that suggests every item whose text contains the typed text.</summary>
    Public Class CustomAutoCompleteSuggestHelper
        Inherits AutoCompleteSuggestHelper

        Public Sub New(elemento As RadDropDownListElement)
            MyBase.New(elemento)
            SuggestMode = Telerik.WinControls.UI.SuggestMode.Contains
        End Sub

    End Class

End Namespace
