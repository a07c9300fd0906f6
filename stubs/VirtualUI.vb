' Stand-in for the Thinfinity VirtualUI host (the browser-remoting host the ERP may run under).
' A browser session is open when the environment variable VIRTUALUI_CARPETA names an existing folder:
' that folder plays the browser, and PrintPdf and DownloadFile copy the file into it. Without the
' variable Active is False, so printing and export take the report viewer's own path.
Namespace Global.modFunciones.Cybele.Thinfinity

    Public Class VirtualUI

        Private ReadOnly Property Carpeta As String
            Get
                Return Environment.GetEnvironmentVariable("VIRTUALUI_CARPETA")
            End Get
        End Property

        Public ReadOnly Property Active As Boolean
            Get
                Return Not String.IsNullOrEmpty(Carpeta) AndAlso IO.Directory.Exists(Carpeta)
            End Get
        End Property

        ''' <summary>The browser prints the PDF: it is copied into the folder under its own name.</summary>
        Public Sub PrintPdf(ByVal fileName As String)
            DownloadFile(fileName)
        End Sub

        ''' <summary>The browser downloads the file: it is copied into the folder as the file name of remoteName (its own name if none).</summary>
        Public Sub DownloadFile(ByVal fileName As String, Optional ByVal remoteName As String = "")
            If Not Active Then Throw New InvalidOperationException("No VirtualUI session is active.")
            IO.File.Copy(fileName, IO.Path.Combine(Carpeta, IO.Path.GetFileName(If(remoteName = "", fileName, remoteName))), True)
        End Sub

    End Class

End Namespace
