' Fetches a per-vehicle fleet summary for a date range from a remote REST API using HTTP basic
' authentication, and turns the JSON reply into a list of VehiculoSiut objects. The API address,
' user and password are read from configuration parameters through the properties below.
' getVehiculosCliente formats the dates, builds the query URL and calls getJson, retrying while
' the reply is empty or contains ZERO_RESULTS. Failures end in an empty list rather than an
' exception reaching the caller.
Imports System.IO
Imports MySql.Data.MySqlClient
Imports modFunciones.FuncUtiles
Imports modEntities
Imports modEntities.parametro
Imports modEntities.ClsEnumerados
Imports System.Net
Imports Newtonsoft.Json

Public Class ClsWebServices
    Inherits ClsMain
    Private _urlApi As String
    Private _usuarioApi As String
    Private _claveApi As String

#Region "PROPIEDADES"
    'URL
    Public Property urlApi As String
        Set(value As String)
            _urlApi = value
        End Set
        Get
            ' Each read replaces the stored field with the URL_API parameter, so the value
            ' returned comes from configuration and not from whatever was last set.
            _urlApi = parametro.GetValor("URL_API", "http://siut.example/ws_siut/1.0/rest/", "Path de la api del SIUT", Acceso.EntrConfig, "SISTEMA")
            Return _urlApi
        End Get
    End Property
    'USUARIO
    Public Property usuarioApi As String
        Set(value As String)
            _usuarioApi = value
        End Set
        Get
            _usuarioApi = parametro.GetValor("USUARIO_API", "usuario_demo", "Usuario de la api definido en el servidor en servidor_usuarios.ini", Acceso.EntrConfig, "SISTEMA")
            Return _usuarioApi
        End Get
    End Property
    'CLAVE
    Public Property claveApi As String
        Set(value As String)
            _claveApi = value
        End Set
        Get
            _claveApi = parametro.GetValor("CLAVE_API", "<CLAVE_API>", "Clave de la api definido en el servidor en servidor_usuarios.ini", Acceso.EntrConfig, "SISTEMA")
            Return _claveApi
        End Get
    End Property
#End Region

    Public Function getVehiculosCliente(desde As Date, hasta As Date) As List(Of VehiculoSiut)
        Try
            Dim desdeFmt As String = getFormatoFechaWs(desde)
            Dim hastaFmt As String = getFormatoFechaWs(hasta)

            Dim result As New List(Of VehiculoSiut)

            ' The configured client user id is sent as the user_id query argument, which selects
            ' whose fleets the report covers.
            Dim usuarioIdSiut As String = parametro.GetValor("USUARIO_ID_SIUT", "29", "id de la tabla sf_guard_user para el usuario del SIUT del cliente", Acceso.EntrConfig, "SISTEMA")

            Dim fullUrl As String = urlApi & "/reports/fleets/summary?user_id=" & usuarioIdSiut & "&date_from=" & desdeFmt & "&date_to=" & hastaFmt
            ' Seeding json with ZERO_RESULTS makes the loop below run at least once.
            Dim json As String = "ZERO_RESULTS"

            Dim repetir As Integer = 3

            ' The loop makes at most three calls. An empty reply (getJson returns "" on any error)
            ' or one containing ZERO_RESULTS triggers another try. A reply that is not a JSON
            ' array makes the deserializer throw, and the catch returns an empty list.
            Do While (json.Contains("ZERO_RESULTS") OrElse json.Length = 0) AndAlso repetir > 0
                json = getJson(fullUrl)
                result = JsonConvert.DeserializeObject(Of List(Of VehiculoSiut))(json)
                repetir -= 1
            Loop

            ' Deserializing an empty string gives Nothing, so this guarantees callers never
            ' receive Nothing.
            If result Is Nothing Then result = New List(Of VehiculoSiut)
            Return result
        Catch ex As Exception
            Return New List(Of VehiculoSiut)
        End Try
    End Function

    Private Function getFormatoFechaWs(fecha As Date) As String
        ' Joins year, month and day with hyphens, passing month and day through CerosAIzq at width
        ' 2 with "0", giving the date_from and date_to form the API query uses.
        Dim ano As String = fecha.Year
        Dim mes As String = CerosAIzq(fecha.Month, 2, "0", True)
        Dim dia As String = CerosAIzq(fecha.Day, 2, "0", True)

        Return ano & "-" & mes & "-" & dia
    End Function

    Public Function getJson(url As String) As String
        ' The read timeout and the connect timeout are both 30 seconds.
        Dim Request As HttpWebRequest = WebRequest.Create(url)
        Request.UserAgent = "Mozilla/5.0"
        Request.AllowAutoRedirect = True
        Request.ReadWriteTimeout = 30000
        Request.Timeout = 30000
        Request.CookieContainer = New Net.CookieContainer()
        Request.Referer = ""
        Request.Headers.Set("Accept-Language", "es, es-ES")
        Dim myCredentials As New CredentialCache
        ' CredentialCache matches request URIs by prefix, so any URL under the API base gets these
        ' basic credentials.
        myCredentials.Add(New Uri(urlApi), "basic", New NetworkCredential(usuarioApi, claveApi))
        Request.Credentials = myCredentials
        Dim Response As HttpWebResponse = Nothing
        Dim Reader As StreamReader = Nothing
        Dim html As String = ""

        ' GetResponse throws for timeouts and HTTP error statuses. The message only goes to the
        ' console and html stays "", which the caller treats as a reason to retry.
        Try
            Response = DirectCast(Request.GetResponse(), HttpWebResponse)
            Reader = New StreamReader(Response.GetResponseStream())
            html = Reader.ReadToEnd()
        Catch ex As Exception
            Console.WriteLine(ex.Message)
        Finally
            ' Runs whether or not reading succeeded, so the reader and the response are closed on
            ' both paths.
            If Reader IsNot Nothing Then Reader.Close()
            If Response IsNot Nothing Then Response.Close()
        End Try

        Return html
    End Function

End Class

''' <summary>
''' Holds one vehicle from the fleet summary. Property names match the JSON keys, while the backing
''' fields use different names, so renaming a property changes the JSON mapping. Distance and speeds
''' are kept as strings, exactly as received.
''' </summary>
Public Class VehiculoSiut
#Region "PROPIEDADES"
    Private _id As Integer
    Private _marca As String
    Private _chapa As String
    Private _cliente_id As Integer
    Private _codigo As String
    Private _distancia_conducida As String
    Private _velocidad_promedio As String
    Private _velocidad_maxima As String

    Public Property id As Integer
        Set(value As Integer)
            _id = value
        End Set
        Get
            Return _id
        End Get
    End Property

    Public Property brand As String
        Set(value As String)
            _marca = value
        End Set
        Get
            Return _marca
        End Get
    End Property

    Public Property plate As String
        Set(value As String)
            _chapa = value
        End Set
        Get
            Return _chapa
        End Get
    End Property

    Public Property cliente_id As Integer
        Set(value As Integer)
            _cliente_id = value
        End Set
        Get
            Return _cliente_id
        End Get
    End Property

    Public Property code As String
        Set(value As String)
            _codigo = value
        End Set
        Get
            Return _codigo
        End Get
    End Property

    Public Property distance_driven As String
        Set(value As String)
            _distancia_conducida = value
        End Set
        Get
            Return _distancia_conducida
        End Get
    End Property

    Public Property average_speed As String
        Set(value As String)
            _velocidad_promedio = value
        End Set
        Get
            Return _velocidad_promedio
        End Get
    End Property

    Public Property max_speed As String
        Set(value As String)
            _velocidad_maxima = value
        End Set
        Get
            Return _velocidad_maxima
        End Get
    End Property
#End Region
End Class
