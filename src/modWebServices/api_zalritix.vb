Imports System.Net
Imports modEntities
Imports Newtonsoft.Json

Namespace Global.modWebServices

    ''' <summary>
    ''' Client of the web shop's API: posts products and their prices as JSON to the address in the parameter
    ''' "URL API VENTA WEB". A failure is returned in msg.
    ''' </summary>
    Public Class api_zalritix

        Public Shared Sub SendProductPrices(productos As List(Of producto), ByRef msg As String)
            Enviar("products/prices", productos.Select(Function(p) Datos(p)).ToList, msg)
        End Sub

        Public Shared Sub SendProduct(prod As producto, ByRef msg As String)
            Enviar("products", Datos(prod), msg)
        End Sub

        Private Shared Function Datos(prod As Object) As Object
            Return New With {.id = prod.id, .codigo = prod.v_CodigoBarra, .descripcion = prod.descripcion, .precio = prod.vPrecioVta}
        End Function

        Private Shared Sub Enviar(ruta As String, datos As Object, ByRef msg As String)
            Dim url = parametro.GetValor("URL API VENTA WEB", "http://127.0.0.1:8088/api/", "Dirección de la api del sistema de Venta Web", ClsEnumerados.Acceso.EntrConfig, "SISTEMA")
            Try
                Using cliente As New WebClient
                    cliente.Headers(HttpRequestHeader.ContentType) = "application/json"
                    cliente.UploadString(url & ruta, "POST", JsonConvert.SerializeObject(datos))
                End Using
            Catch ex As WebException
                msg &= ex.Message
            End Try
        End Sub

    End Class

End Namespace
