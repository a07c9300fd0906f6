' Stand-in for the Thinfinity VirtualUI host (the browser-remoting host the ERP may run under).
' There is no VirtualUI session on this machine: Active is always False, so printing and export
' take the report viewer's own path. PrintPdf and DownloadFile are never reached while Active is False.
Namespace Global.modFunciones.Cybele.Thinfinity

    Public Class VirtualUI

        Public ReadOnly Property Active As Boolean
            Get
                Return False
            End Get
        End Property

        Public Sub PrintPdf(ByVal fileName As String)
            Throw New InvalidOperationException("No VirtualUI session is active.")
        End Sub

        Public Sub DownloadFile(ByVal fileName As String, Optional ByVal remoteName As String = "")
            Throw New InvalidOperationException("No VirtualUI session is active.")
        End Sub

    End Class

End Namespace
