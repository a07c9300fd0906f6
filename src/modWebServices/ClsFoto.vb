Imports System.Net
Imports modEntities

Namespace Global.modWebServices

    ''' <summary>Client of the photo web service: fetches the picture of each foto row by its id.</summary>
    Public Class ClsFoto

        ''' <summary>
        ''' Fills the foto property of each photo with the bytes the service returns for GET {URL WS FOTOS}{id};
        ''' with soloFaltantes, only the photos that have none yet. A photo the service does not answer stays empty.
        ''' </summary>
        Public Shared Sub GetWsFotos(fotos As IEnumerable, soloFaltantes As Boolean)
            Dim url = parametro.GetValor("URL WS FOTOS", "http://127.0.0.1:8087/fotos/", "Dirección del servicio web de fotos de productos", ClsEnumerados.Acceso.EntrConfig, "SISTEMA")
            Using cliente As New WebClient
                For Each f As Object In fotos
                    If soloFaltantes AndAlso f.foto IsNot Nothing Then Continue For
                    Try
                        f.foto = cliente.DownloadData(url & CStr(f.id))
                    Catch ex As WebException
                    End Try
                Next
            End Using
        End Sub

    End Class

End Namespace
