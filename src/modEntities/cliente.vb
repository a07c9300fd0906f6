Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' A row of the table cliente joined to its entidad (cliente.entidad_id = entidad.id): the
    ''' entity's fields plus the client's own, its categories, salespeople and branches.
    ''' </summary>
    Public Class cliente
        Inherits entidad

        ''' <summary>The columns of a client's row; c is cliente, e is entidad.</summary>
        Public Const CAMPOS As String = "e.*, c.entidad_id, c.legajo, c.fecha_alta, c.cupo, c.exdomicilio, c.domicilio_laboral, c.fecha_actualizacion, " &
            "c.fecha_casamiento, c.valora, c.personalidad, c.sucursal_id, c.profesion_id, c.ocupacion_id, c.estado_id, c.usuario_id, c.lista_precio_id, " &
            "c.comision, c.cliente_titulo, c.trabajo_sector, c.trabajo_oficina, c.trabajo_localidad_id, c.fecha_ingreso_laboral"

        ''' <summary>
        ''' The entity's id, which identifies the client; every lazy lookup below and the list
        ''' queries key on it.
        ''' </summary>
        Public Property entidad_id As Integer
        Public Property legajo As String = ""
        Public Property fecha_alta As Date
        Public Property cupo As Decimal
        Public Property exdomicilio As String = ""
        Public Property domicilio_laboral As String = ""
        ''' <summary>
        ''' Compared with Actualizacion in FillListPorFecha to keep only clients updated since that
        ''' date.
        ''' </summary>
        Public Property fecha_actualizacion As Date
        Public Property fecha_casamiento As Date
        Public Property valora As String = ""
        Public Property personalidad As String = ""
        Public Property sucursal_id As Integer
        Public Property profesion_id As Integer
        Public Property ocupacion_id As Integer
        Public Property estado_id As Integer
        Public Property usuario_id As Integer
        Public Property lista_precio_id As Integer
        Public Property comision As Boolean
        Public Property trabajo_sector As String = ""
        Public Property trabajo_oficina As String = ""
        Public Property trabajo_localidad_id As Integer
        Public Property fecha_ingreso_laboral As Date

        ''' <summary>
        ''' Returns the object itself: the entity fields are inherited, so code that expects an
        ''' entidad can use the client directly.
        ''' </summary>
        Public ReadOnly Property Entidad As entidad
            Get
                Return Me
            End Get
        End Property

        Public Property Sucursal As sucursal
            Get
                ' Loaded on first read from sucursal_id, with an empty sucursal in place of a
                ' missing branch so callers need not check for Nothing. The setter lets a caller
                ' supply one already loaded, and a later change of sucursal_id does not reload it.
                If _Sucursal Is Nothing Then _Sucursal = If(PorId(Of sucursal)(ClsVariablesSesion.Instancia.getConn, "sucursal", sucursal_id), New sucursal)
                Return _Sucursal
            End Get
            Set(value As sucursal)
                _Sucursal = value
            End Set
        End Property
        Private _Sucursal As sucursal

        Public ReadOnly Property ListaPrecio As lista_precio
            Get
                If _ListaPrecio Is Nothing Then _ListaPrecio = If(PorId(Of lista_precio)(ClsVariablesSesion.Instancia.getConn, "lista_precio", lista_precio_id), New lista_precio)
                Return _ListaPrecio
            End Get
        End Property
        Private _ListaPrecio As lista_precio

        Public ReadOnly Property Dato_Crediticio As dato_crediticio
            Get
                ' Looked up by the column entidad_id, not by id, because the credit data row
                ' belongs to the entity; an empty dato_crediticio stands in when there is none.
                If _Dato_Crediticio Is Nothing Then _Dato_Crediticio = If(PorId(Of dato_crediticio)(ClsVariablesSesion.Instancia.getConn, "dato_crediticio", entidad_id, "entidad_id"), New dato_crediticio)
                Return _Dato_Crediticio
            End Get
        End Property
        Private _Dato_Crediticio As dato_crediticio

        Public Property lst_ClienteClienteCat As List(Of cliente_cliente_cat)
            Get
                ' Loaded on first read by passing entidad_id as a one-element list of client ids,
                ' since client ids are entity ids; the setter lets a caller preset the links.
                If _lst_ClienteClienteCat Is Nothing Then _lst_ClienteClienteCat = cliente_cliente_cat.FillListByClienteIds(New List(Of Integer) From {entidad_id}, ClsVariablesSesion.Instancia.getConn)
                Return _lst_ClienteClienteCat
            End Get
            Set(value As List(Of cliente_cliente_cat))
                _lst_ClienteClienteCat = value
            End Set
        End Property
        Private _lst_ClienteClienteCat As List(Of cliente_cliente_cat)

        Public Property lst_ClienteUsuarioSucursal As List(Of cliente_usuario_sucursal)
            Get
                If _lst_ClienteUsuarioSucursal Is Nothing Then _lst_ClienteUsuarioSucursal = cliente_usuario_sucursal.FillListByEntidadIds(New List(Of Integer) From {entidad_id}, ClsVariablesSesion.Instancia.getConn)
                Return _lst_ClienteUsuarioSucursal
            End Get
            Set(value As List(Of cliente_usuario_sucursal))
                _lst_ClienteUsuarioSucursal = value
            End Set
        End Property
        Private _lst_ClienteUsuarioSucursal As List(Of cliente_usuario_sucursal)

        Public Property lst_Relacion As List(Of relacion)
            Get
                ' Same lazy pattern: the entity's relations are loaded once by entidad_id, unless
                ' a list was assigned first.
                If _lst_Relacion Is Nothing Then _lst_Relacion = modEntities.relacion.FillListByEntidadIds(New List(Of Integer) From {entidad_id}, ClsVariablesSesion.Instancia.getConn)
                Return _lst_Relacion
            End Get
            Set(value As List(Of relacion))
                _lst_Relacion = value
            End Set
        End Property
        Private _lst_Relacion As List(Of relacion)

        ''' <summary>The client's categories.</summary>
        Public ReadOnly Property lstCategoria As List(Of modEntities.cliente_categoria)
            Get
                ' Builds a new list on every read from the cached links, resolving each link's
                ' Cliente_categoria, so it reflects changes made to lst_ClienteClienteCat.
                Return lst_ClienteClienteCat.Select(Function(x) x.Cliente_categoria).ToList
            End Get
        End Property

        Public ReadOnly Property cliente_categoria As List(Of modEntities.cliente_categoria)
            Get
                Return lstCategoria
            End Get
        End Property

        ''' <summary>The names of the client's categories, comma separated.</summary>
        Public ReadOnly Property vCategorias As String
            Get
                ' Joins the categoria names with ", "; a client without categories gives "".
                Return String.Join(", ", lstCategoria.Select(Function(x) x.categoria))
            End Get
        End Property

        ''' <summary>The client's first category link (an empty one when it has none).</summary>
        Public ReadOnly Property vPrimerCliCategoria As cliente_cliente_cat
            Get
                ' The first link in the order the loader returned them, or an empty
                ' cliente_cliente_cat when the list is empty.
                Return If(lst_ClienteClienteCat.FirstOrDefault, New cliente_cliente_cat)
            End Get
        End Property

        ''' <summary>The jurisdiction (caracteristica of type CLIENTE.JURISDICCION) of the client.</summary>
        Public ReadOnly Property vCaracteristicaJurisdiccion As caracteristica
            Get
                ' Takes the first entity characteristic whose tipo is CLIENTE.JURISDICCION,
                ' resolving Caracteristica for each element as it searches; if none matches, an
                ' empty caracteristica is returned.
                Dim ec = lstEntidadCaracteristica.Find(Function(x) x.Caracteristica.tipo = "CLIENTE.JURISDICCION")
                Return If(ec Is Nothing, New caracteristica, ec.Caracteristica)
            End Get
        End Property

        Public ReadOnly Property vAdicTrabajoSector As String
            Get
                Return trabajo_sector
            End Get
        End Property

        Public ReadOnly Property vAdicTrabajoOficina As String
            Get
                Return trabajo_oficina
            End Get
        End Property

        Public ReadOnly Property vAdicTrabajoLocalidad As localidad
            Get
                ' Not cached: every read queries localidad again, and an id with no row gives an
                ' empty localidad.
                Return If(PorId(Of localidad)(ClsVariablesSesion.Instancia.getConn, "localidad", trabajo_localidad_id), New localidad)
            End Get
        End Property

        ''' <summary>Whole years since fecha_ingreso_laboral, "" when it is not set.</summary>
        Public ReadOnly Property vAntiguedadLaboral As String
            Get
                If fecha_ingreso_laboral = Date.MinValue Then Return ""
                ' Subtracting years counts an anniversary that may not have arrived yet this year;
                ' the next line takes one off in that case.
                Dim Hoy = Date.Today, Anios = Hoy.Year - fecha_ingreso_laboral.Year
                ' Example: the client joined in month 9 of one year, and today is in month 3 nine
                ' years later. Anios is 9, but adding 9 years lands after today, so it becomes 8
                ' and the text is "8 años".
                If fecha_ingreso_laboral.AddYears(Anios) > Hoy Then Anios -= 1
                Return Anios & " años"
            End Get
        End Property

        ''' <summary>
        ''' The leading and trailing spaces let it sit between the column list and the WHERE clause.
        ''' </summary>
        Private Const DESDE As String = " FROM cliente c JOIN entidad e ON e.id = c.entidad_id "

        ''' <summary>The client of the entity Id with all the columns of its entidad and its cliente rows, or Nothing.</summary>
        Public Shared Function GetByEntidadId(Id As Integer) As cliente
            ' Selects c.* instead of CAMPOS, so every column of the cliente row comes back, not
            ' only the listed ones.
            Return ConsultarUno(Of cliente)(ClsVariablesSesion.Instancia.getConn, "SELECT e.*, c.*" & DESDE & "WHERE c.entidad_id = @p0", Id)
        End Function

        ''' <summary>The clients whose entity ids are Ids.</summary>
        Public Shared Function FillListByClienteIds(Ids As List(Of Integer), Conn As MySqlConnection) As List(Of cliente)
            ' Ids are entity ids matched on c.entidad_id; the order of the rows is not set.
            Return Consultar(Of cliente)(Conn, "SELECT " & CAMPOS & DESDE & "WHERE c.entidad_id IN (@p0)", Ids)
        End Function

        Public Shared Function FillListByEntidadIdsCliente(Ids As List(Of Integer), Conn As MySqlConnection, Optional ConEntidad As Boolean = True) As List(Of cliente)
            Return FillListByClienteIds(Ids, Conn)
        End Function

        ''' <summary>The active clients born (day and month) from Fecha1 to Fecha2; see FillListPorFecha.</summary>
        Public Shared Function FillListByCompleanos(Fecha1 As Date, Fecha2 As Date, Actualizacion As Date, UsuarioID As Integer, Conn As MySqlConnection, Optional ConDomicilio As Boolean = False) As List(Of cliente)
            Return FillListPorFecha("e.fecha_nacimiento", Fecha1, Fecha2, Actualizacion, UsuarioID, Conn, ConDomicilio)
        End Function

        ''' <summary>The active clients married (day and month) from Fecha1 to Fecha2; see FillListPorFecha.</summary>
        Public Shared Function FillListByAniversario(Fecha1 As Date, Fecha2 As Date, Actualizacion As Date, UsuarioID As Integer, Conn As MySqlConnection, Optional ConDomicilio As Boolean = False) As List(Of cliente)
            Return FillListPorFecha("c.fecha_casamiento", Fecha1, Fecha2, Actualizacion, UsuarioID, Conn, ConDomicilio)
        End Function

        ''' <summary>
        ''' Active clients whose date Columna falls, by day and month, from Fecha1 to Fecha2 (across
        ''' the new year when Fecha2's day comes first), in that order; only those updated since
        ''' Actualizacion when it is set, assigned to the salesperson UsuarioID when above 0, and
        ''' with an address when ConDomicilio.
        ''' </summary>
        Private Shared Function FillListPorFecha(Columna As String, Fecha1 As Date, Fecha2 As Date, Actualizacion As Date, UsuarioID As Integer, Conn As MySqlConnection, ConDomicilio As Boolean) As List(Of cliente)
            ' Reduces a date to its month and day as zero-padded "MMDD" text, so comparing these
            ' strings compares positions within a year and ignores the year; March 5 is "0305".
            Dim Dia = "DATE_FORMAT(" & Columna & ", '%m%d')"
            ' Keeps only active entities (baja 0) whose date is present. The first test handles a
            ' range within one year. The second applies when Fecha1's MMDD is greater than
            ' Fecha2's, as in "1220" to "0110": BETWEEN matches nothing there, so the range is
            ' taken as MMDD of at least "1220" or at most "0110".
            Dim Sql = "SELECT " & CAMPOS & DESDE & "WHERE e.baja = 0 AND " & Columna & " IS NOT NULL AND " &
                "(" & Dia & " BETWEEN DATE_FORMAT(@p0, '%m%d') AND DATE_FORMAT(@p1, '%m%d') OR " &
                "(DATE_FORMAT(@p0, '%m%d') > DATE_FORMAT(@p1, '%m%d') AND (" & Dia & " >= DATE_FORMAT(@p0, '%m%d') OR " & Dia & " <= DATE_FORMAT(@p1, '%m%d'))))"
            ' Date.MinValue means no update filter; the value is still passed as @p2 below but is
            ' not referenced by the SQL.
            If Actualizacion > Date.MinValue Then Sql &= " AND c.fecha_actualizacion >= @p2"
            ' Keeps only clients linked to that salesperson in cliente_usuario_sucursal; with
            ' UsuarioID 0 the @p3 argument is passed but not referenced.
            If UsuarioID > 0 Then Sql &= " AND EXISTS (SELECT 1 FROM cliente_usuario_sucursal cus WHERE cus.cliente_id = c.entidad_id AND cus.usuario_id = @p3)"
            ' IFNULL and TRIM make a null, empty or spaces-only address count as no address.
            If ConDomicilio Then Sql &= " AND TRIM(IFNULL(e.domicilio, '')) <> ''"
            ' Days from Fecha1 onward sort first, then those after the year wraps, each by MMDD,
            ' then by surname and name; in the "1220" to "0110" range, "1225" comes before "0105".
            Sql &= " ORDER BY IF(" & Dia & " >= DATE_FORMAT(@p0, '%m%d'), 0, 1), " & Dia & ", e.apellido, e.nombre"
            ' .Date drops the time of day from both bounds; the four arguments fill @p0 to @p3 by
            ' position.
            Return Consultar(Of cliente)(Conn, Sql, Fecha1.Date, Fecha2.Date, Actualizacion, UsuarioID)
        End Function

    End Class

End Namespace
