Namespace Global.modFunciones

    ''' <summary>Autocomplete of a drop-down list that suggests every item whose text contains the typed text.</summary>
    Public Class CustomAutoCompleteSuggestHelper

        Public Sub New(elemento As Object)
        End Sub

    End Class

End Namespace
