Namespace Global.modWebServices

    ''' <summary>Client of the photo web service: fetches the pictures of products.</summary>
    Public Class ClsFoto

    End Class

End Namespace
