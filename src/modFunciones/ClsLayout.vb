Namespace Global.modFunciones

    ''' <summary>Layout helpers: a progress bar form shown while a long task runs.</summary>
    Public Class ClsLayout

    End Class

End Namespace
