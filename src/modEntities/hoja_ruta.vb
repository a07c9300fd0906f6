Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A route sheet (table hoja_ruta): a driver and a vehicle take the documents of its hoja_ruta_comprobante rows out for delivery.</summary>
    Public Class hoja_ruta
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nro As String = ""
        Public Property chofer_id As Integer
        Public Property vehiculo_id As Integer
        Public Property fecha_despachada As Date
        Public Property descarga_validada As Boolean
        Public Property liquidada As Boolean

        Private _lst As List(Of hoja_ruta_comprobante)
        Public Property lstHojaRutaComprobante As List(Of hoja_ruta_comprobante)
            Get
                ' The entries load only while _lst is Nothing, using the session connection rather
                ' than a caller's. They are the rows with hoja_ruta_id = id, in id order. A read
                ' made before id is set queries id 0, and later reads keep that result.
                If _lst Is Nothing Then _lst = Consultar(Of hoja_ruta_comprobante)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM hoja_ruta_comprobante WHERE hoja_ruta_id = @p0 ORDER BY id", id)
                Return _lst
            End Get
            Set(value As List(Of hoja_ruta_comprobante))
                ' Assigning a list, even an empty one, stops the query. Assigning Nothing makes
                ' the next read query again.
                _lst = value
            End Set
        End Property

        Public ReadOnly Property v_ComprobantesHojaRuta As List(Of hoja_ruta_comprobante)
            Get
                ' Returns the same list instance as lstHojaRutaComprobante, so it also triggers
                ' the lazy load.
                Return lstHojaRutaComprobante
            End Get
        End Property

        ''' <summary>The receipt lines of each invoice of the sheet, handed in by the report that loaded them.</summary>
        Public Property setReciboLineaPorFactura As Dictionary(Of Integer, List(Of recibo_linea))

        Private _Chofer As usuario
        Public ReadOnly Property Chofer As usuario
            Get
                ' The driver is a usuario row fetched through Relacion with chofer_id. The vehicle
                ' below uses Referencia instead.
                Return Relacion(_Chofer, "usuario", chofer_id)
            End Get
        End Property

        Private _Vehiculo As vehiculo
        Public ReadOnly Property Vehiculo As vehiculo
            Get
                ' The vehicle is resolved from vehiculo_id.
                Return Referencia(_Vehiculo, "vehiculo", vehiculo_id)
            End Get
        End Property

        Public ReadOnly Property v_fechaDespachada As Date
            Get
                Return fecha_despachada
            End Get
        End Property

        Public ReadOnly Property v_descargaValidada As Boolean
            Get
                Return descarga_validada
            End Get
        End Property

        Public ReadOnly Property v_liquidada As Boolean
            Get
                Return liquidada
            End Get
        End Property

        Public Shared Function FillListByIds(ByVal ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of hoja_ruta)
            ' The sheets of the given ids are bound to @p0 and returned in id order.
            Return Consultar(Of hoja_ruta)(Conn, "SELECT * FROM hoja_ruta WHERE id IN (@p0) ORDER BY id", ids)
        End Function

    End Class

End Namespace
