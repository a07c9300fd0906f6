Namespace Global.modWebServices

    ''' <summary>Client of the web shop's API: sends products and their prices.</summary>
    Public Class api_zalritix

    End Class

End Namespace
