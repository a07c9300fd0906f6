Namespace Global.modFunciones

    ''' <summary>A dialog that shows a list of items as a tree of checkable nodes; the checked items are left in Tag.</summary>
    Public Class DlgArbol
        Inherits Form

    End Class

End Namespace
