Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A row of the table cliente_sucursal: a delivery address of a client, in a zone.</summary>
    Public Class cliente_sucursal
        Inherits EntidadBase

        Public Property id As Integer
        Public Property cliente_id As Integer
        Public Property nombre As String = ""
        Public Property direccion As String = ""
        Public Property localidad_id As Integer
        Public Property zona_id As Integer
        Public Property orden_preventa As Integer
        Public Property orden_reparto As Integer
        Public Property observaciones As String = ""
        Public Property baja As Boolean

        Public ReadOnly Property v_baja As Boolean
            Get
                Return baja
            End Get
        End Property

        Public Property Cliente As cliente
            Get
                ' The type must be written as modEntities.cliente because, inside this class, the
                ' name Cliente means this property. The client is loaded through a one-element id
                ' list and the first match is taken; a new empty client is cached when none is
                ' found.
                If _Cliente Is Nothing Then _Cliente = If(modEntities.cliente.FillListByClienteIds(New List(Of Integer) From {cliente_id}, ClsVariablesSesion.Instancia.getConn).FirstOrDefault, New cliente)
                Return _Cliente
            End Get
            Set(value As cliente)
                _Cliente = value
            End Set
        End Property
        Private _Cliente As cliente

        Public Property Zona As zona
            Get
                ' Loaded once and cached, with a new empty zona when PorId finds no row, so
                ' vZonaNombre does not fail on a missing zone.
                If _Zona Is Nothing Then _Zona = If(PorId(Of zona)(ClsVariablesSesion.Instancia.getConn, "zona", zona_id), New zona)
                Return _Zona
            End Get
            Set(value As zona)
                _Zona = value
            End Set
        End Property
        Private _Zona As zona

        Public Property Localidad As localidad
            Get
                ' Same lazy pattern as Zona: query on first read, cache the result, and fall back
                ' to a new empty localidad.
                If _Localidad Is Nothing Then _Localidad = If(PorId(Of localidad)(ClsVariablesSesion.Instancia.getConn, "localidad", localidad_id), New localidad)
                Return _Localidad
            End Get
            Set(value As localidad)
                _Localidad = value
            End Set
        End Property
        Private _Localidad As localidad

        Public ReadOnly Property vClienteAyN As String
            Get
                ' The first read of this, or of vClienteCodigo, triggers the client query through
                ' Cliente; the two then share the cached client.
                Return Cliente.AyN
            End Get
        End Property

        ''' <summary>The client's file number (legajo).</summary>
        Public ReadOnly Property vClienteCodigo As String
            Get
                Return Cliente.legajo
            End Get
        End Property

        Public ReadOnly Property vZonaNombre As String
            Get
                Return Zona.nombre
            End Get
        End Property

        ''' <summary>"nombre - direccion", or the one that is set.</summary>
        Public ReadOnly Property v_NombreDireccion As String
            Get
                ' Each part is trimmed, and empty or Nothing parts are dropped before joining. For
                ' example, "Casa" and "Calle 1" give "Casa - Calle 1"; "Casa" and " " give "Casa";
                ' two empty parts give "".
                Return String.Join(" - ", {nombre, direccion}.Select(Function(x) If(x, "").Trim).Where(Function(x) x <> ""))
            End Get
        End Property

        ''' <summary>"direccion (observaciones)", or the address alone.</summary>
        Public ReadOnly Property v_DireccionObservacion As String
            Get
                ' Both values are trimmed and Nothing becomes "". An empty address with
                ' observaciones "x" gives " (x)", with a leading space.
                Dim d = If(direccion, "").Trim, o = If(observaciones, "").Trim
                Return If(o = "", d, d & " (" & o & ")")
            End Get
        End Property

        Public Shared Function FillListByClienteSucursalIds(Ids As List(Of Integer), Conn As MySqlConnection) As List(Of cliente_sucursal)
            ' The ids are branch ids (column id), not client ids.
            Return Consultar(Of cliente_sucursal)(Conn, "SELECT * FROM cliente_sucursal WHERE id IN (@p0)", Ids)
        End Function

        ''' <summary>The branches of Ids that lie in one of the zones ZonaIds (any zone when none is given).</summary>
        Public Shared Function FillListByClienteZona(Ids As List(Of Integer), ZonaIds As List(Of Integer), Conn As MySqlConnection) As List(Of cliente_sucursal)
            ' A Nothing or empty zone list means no zone filter, so the call falls through to the
            ' id-only query.
            If ZonaIds Is Nothing OrElse ZonaIds.Count = 0 Then Return FillListByClienteSucursalIds(Ids, Conn)
            ' Ids are branch ids here too; only rows matching both lists are returned.
            Return Consultar(Of cliente_sucursal)(Conn, "SELECT * FROM cliente_sucursal WHERE id IN (@p0) AND zona_id IN (@p1)", Ids, ZonaIds)
        End Function

        ''' <summary>The branches of the clients that have no invoice dated from Desde to Hasta.</summary>
        Public Shared Function FillListSinFacturasIn(Desde As Date, Hasta As Date, Conn As MySqlConnection) As List(Of cliente_sucursal)
            ' Hasta is pushed to 23:59:59 of its day so BETWEEN covers the whole day; for example,
            ' 10 Mar 15:00 becomes 10 Mar 23:59:59. One invoice in the range for a client excludes
            ' every branch of that client.
            Return Consultar(Of cliente_sucursal)(Conn, "SELECT cs.* FROM cliente_sucursal cs WHERE NOT EXISTS " &
                "(SELECT 1 FROM factura f WHERE f.entidad_id = cs.cliente_id AND f.fecha BETWEEN @p0 AND @p1)", Desde.Date, Hasta.Date.AddDays(1).AddSeconds(-1))
        End Function

    End Class

End Namespace
