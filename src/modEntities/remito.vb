Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' A delivery note (table remito): goods that leave a branch or an entity (origen) for another
    ''' (destino); entregado is when the destination received them. adicional holds extra values as JSON.
    ''' </summary>
    Public Class remito
        Inherits EntidadBase

        Public Property id As Integer
        Public Property num_remito As String = ""
        Public Property fechahora As Date
        Public Property entregado As Date
        Public Property sucursal_origen_id As Integer
        Public Property sucursal_destino_id As Integer
        Public Property entidad_origen_id As Integer
        Public Property entidad_destino_id As Integer
        Public Property cliente_sucursal_id As Integer
        Public Property transporte_id As Integer
        Public Property usuario_id As Integer
        Public Property factura_id As Integer
        Public Property ordencompra_id As Integer
        Public Property orden_entrega_id As Integer
        Public Property pto_vta_id As Integer
        Public Property pertenece As String = ""
        Public Property observaciones As String = ""
        Public Property nro_acta As String = ""
        Public Property anulado As Boolean
        Public Property adicional As String = ""
        Public Property form_config As formulario_configuracion

        Private _lst_RemitoLinea As List(Of remito_linea)
        ''' <summary>
        ''' Reading goes through Hijos on remito_linea.remito_id; the setter lets CargarRelaciones
        ''' and Clone put in their own list.
        ''' </summary>
        Public Property lst_RemitoLinea As List(Of remito_linea)
            Get
                Return Hijos(_lst_RemitoLinea, "remito_linea", "remito_id", id)
            End Get
            Set(value As List(Of remito_linea))
                _lst_RemitoLinea = value
            End Set
        End Property

        Private _ClienteSucursal As cliente_sucursal
        Public Property ClienteSucursal As cliente_sucursal
            Get
                Return Referencia(_ClienteSucursal, "cliente_sucursal", cliente_sucursal_id)
            End Get
            Set(value As cliente_sucursal)
                _ClienteSucursal = value
            End Set
        End Property

        Private _EntidadOrigen As entidad
        Public Property EntidadOrigen As entidad
            Get
                Return Referencia(_EntidadOrigen, "entidad", entidad_origen_id)
            End Get
            Set(value As entidad)
                _EntidadOrigen = value
            End Set
        End Property

        Private _EntidadDestino As entidad
        Public Property EntidadDestino As entidad
            Get
                Return Referencia(_EntidadDestino, "entidad", entidad_destino_id)
            End Get
            Set(value As entidad)
                _EntidadDestino = value
            End Set
        End Property

        Private _Sucursal_origen As sucursal
        Public Property Sucursal_origen As sucursal
            Get
                Return Referencia(_Sucursal_origen, "sucursal", sucursal_origen_id)
            End Get
            Set(value As sucursal)
                _Sucursal_origen = value
            End Set
        End Property

        Private _Sucursal_destino As sucursal
        Public Property Sucursal_destino As sucursal
            Get
                Return Referencia(_Sucursal_destino, "sucursal", sucursal_destino_id)
            End Get
            Set(value As sucursal)
                _Sucursal_destino = value
            End Set
        End Property

        Private _Transporte As entidad
        Public Property Transporte As entidad
            Get
                Return Referencia(_Transporte, "entidad", transporte_id)
            End Get
            Set(value As entidad)
                _Transporte = value
            End Set
        End Property

        Private _Usuario As usuario
        Public Property Usuario As usuario
            Get
                ' usuario.GetById is called only when usuario_id > 0; with no user, or when
                ' GetById returns Nothing, an empty usuario is cached, so v_Usuario can read
                ' ApeyNom without a null check.
                If _Usuario Is Nothing Then _Usuario = If(If(usuario_id > 0, usuario.GetById(usuario_id), Nothing), New usuario)
                Return _Usuario
            End Get
            Set(value As usuario)
                _Usuario = value
            End Set
        End Property

        Public ReadOnly Property v_fecha As String
            Get
                Return fechahora.ToShortDateString
            End Get
        End Property

        Public ReadOnly Property v_Usuario As String
            Get
                Return Usuario.ApeyNom
            End Get
        End Property

        Public ReadOnly Property v_UsuarioConfeciono As String
            Get
                Return v_Usuario
            End Get
        End Property

        Public ReadOnly Property v_ClienteSucursal As String
            Get
                ' The id check means a note with no client branch shows "" and never reads
                ' cliente_sucursal.
                Return If(cliente_sucursal_id > 0, ClienteSucursal.v_NombreDireccion, "")
            End Get
        End Property

        Public ReadOnly Property v_EmpresaSucursalOrigen As String
            Get
                Return Sucursal_origen.v_EmpresaSucursal
            End Get
        End Property

        Public ReadOnly Property v_EntidadDestino_ApeyNom As String
            Get
                Return EntidadDestino.ApeyNom
            End Get
        End Property

        Public ReadOnly Property v_EntidadDestino_AyN As String
            Get
                Return EntidadDestino.AyN
            End Get
        End Property

        ''' <summary>The number of the invoice the note belongs to, "" when none.</summary>
        Public ReadOnly Property v_FacturaNro As String
            Get
                If factura_id = 0 Then Return ""
                ' Unlike the cached references, this reads the invoice again on every access.
                Return PorId(Of factura)(ClsVariablesSesion.Instancia.getConn, "factura", factura_id).v_PrefijoTipoNro
            End Get
        End Property

        Public ReadOnly Property v_NroOrdenEntrega As String
            Get
                If orden_entrega_id = 0 Then Return ""
                ' This queries orden_entrega on every read; with no order set it returns ""
                ' without a query.
                Return CStr(Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT nro_orden FROM orden_entrega WHERE id = @p0", orden_entrega_id))
            End Get
        End Property

        Public ReadOnly Property vTieneOrdenCompra As Boolean
            Get
                Return ordencompra_id > 0
            End Get
        End Property

        Public ReadOnly Property vNroOrdenCompra As String
            Get
                If ordencompra_id = 0 Then Return ""
                Return CStr(Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT nro_orden FROM ordencompra WHERE id = @p0", ordencompra_id))
            End Get
        End Property

        ''' <summary>INTERNO between two branches, else CLIENTE or PROVEEDOR by the entity involved.</summary>
        Public ReadOnly Property vPertenece As String
            Get
                ' Two branches always give INTERNO, even when an entity is also set. For example,
                ' branch 3 to branch 5 gives INTERNO, an entity as origin alone gives PROVEEDOR,
                ' and anything else, including a note with neither side set, gives CLIENTE.
                If sucursal_origen_id > 0 AndAlso sucursal_destino_id > 0 Then Return "INTERNO"
                Return If(entidad_origen_id > 0, "PROVEEDOR", "CLIENTE")
            End Get
        End Property

        ''' <summary>INGRESO when the goods come into the session's branch or from a supplier, else EGRESO.</summary>
        Public ReadOnly Property v_Tipo As String
            Get
                ' The result depends on the session's branch, so a note from branch 3 to branch 5
                ' reads INGRESO when the session is at branch 5 and EGRESO when it is at branch 3.
                ' A supplier note is INGRESO wherever the session is.
                Return If(sucursal_destino_id = ClsVariablesSesion.Instancia.Sucursal.id OrElse entidad_origen_id > 0, "INGRESO", "EGRESO")
            End Get
        End Property

        Public ReadOnly Property tipo As String
            Get
                Return v_Tipo
            End Get
        End Property

        ''' <summary>The other side of the note seen from the branch sucursal_id: a branch or an entity.</summary>
        Public Function vContraparte(ByVal sucursal_id As Integer) As String
            ' When the note leaves sucursal_id, or comes from an entity, the other side is the
            ' destination. Seen from branch 3, a note from 3 to 5 returns branch 5's name, and a
            ' note from a supplier returns its destination.
            If sucursal_origen_id = sucursal_id OrElse entidad_origen_id > 0 Then
                Return If(sucursal_destino_id > 0, Sucursal_destino.v_EmpresaSucursal, If(entidad_destino_id > 0, EntidadDestino.ApeyNom, ""))
            End If
            ' Otherwise the other side is the origin: seen from branch 5, the note from 3 to 5
            ' returns branch 3. When neither id of the chosen side is set, the result is "".
            Return If(sucursal_origen_id > 0, Sucursal_origen.v_EmpresaSucursal, If(entidad_origen_id > 0, EntidadOrigen.ApeyNom, ""))
        End Function

        Public ReadOnly Property empresa_proveedor_id As String
            Get
                ' This holds the counterpart's name as text, taken from the session's branch
                ' through vContraparte.
                Return vContraparte(ClsVariablesSesion.Instancia.Sucursal.id)
            End Get
        End Property

        Public ReadOnly Property get_Cliente_ApeyNom As String
            Get
                Return If(entidad_destino_id > 0, EntidadDestino.ApeyNom, "")
            End Get
        End Property

        Public ReadOnly Property fecha As Date
            Get
                Return fechahora
            End Get
        End Property

        Public ReadOnly Property v_Numero As String
            Get
                Return num_remito
            End Get
        End Property

        ''' <summary>The printed number, Nothing when the note has none (nro, its id, stands instead).</summary>
        Public ReadOnly Property v_NroRemito As String
            Get
                ' An empty num_remito becomes Nothing rather than "", so a reader can tell that
                ' there is no printed number.
                Return If(num_remito = "", Nothing, num_remito)
            End Get
        End Property

        Public ReadOnly Property nro As Integer
            Get
                Return id
            End Get
        End Property

        Public ReadOnly Property estado_id As Integer
            Get
                ' A voided note gives 1 and any other note gives 0.
                Return If(anulado, 1, 0)
            End Get
        End Property

        Public ReadOnly Property fecha_baja As String
            Get
                ' A voided note shows its own fechahora here.
                Return If(anulado, fechahora.ToShortDateString, "")
            End Get
        End Property

        ''' <summary>A note carries no discount.</summary>
        Public ReadOnly Property v_descuento As Decimal
            Get
                Return 0@
            End Get
        End Property

        Public ReadOnly Property v_total As Decimal
            Get
                ' Each line's precio × cantidad is added unrounded, unlike remito_linea.vSubTotal,
                ' which rounds per line. For example, 3 × 0.335 adds 1.005 here, while that line's
                ' vSubTotal is 1.00. An empty note gives 0.
                Return lst_RemitoLinea.Sum(Function(l) l.precio * l.cantidad)
            End Get
        End Property

        ''' <summary>A note is paid through its invoice: it has no payments of its own.</summary>
        Public ReadOnly Property lst_Pago As List(Of pago)
            Get
                Return New List(Of pago)
            End Get
        End Property

        Public Property vTransporteAdic As String
            Get
                Return CStr(getAdicional("transporte"))
            End Get
            Set(value As String)
                SetAdicional("transporte", value)
            End Set
        End Property

        Public Property vValorDeclaradoAdic As Decimal
            Get
                ' A missing key gives 0 through the If fallback.
                Return CDec(If(getAdicional("valor_declarado"), 0))
            End Get
            Set(value As Decimal)
                ' The value goes into the JSON through SetAdicional, so the other keys of
                ' adicional are kept.
                SetAdicional("valor_declarado", value)
            End Set
        End Property

        Private Sub SetAdicional(ByVal Nombre As String, ByVal Valor As Object)
            ' Blank text starts a new object; otherwise the current JSON is parsed so that other
            ' keys survive. JObject.Parse throws on text that is not a JSON object.
            Dim J = If(String.IsNullOrWhiteSpace(adicional), New Newtonsoft.Json.Linq.JObject, Newtonsoft.Json.Linq.JObject.Parse(adicional))
            ' Nothing is stored as a JSON null under the key, not removed. A null key stays in
            ' adicional.
            J(Nombre) = If(Valor Is Nothing, Newtonsoft.Json.Linq.JValue.CreateNull, Newtonsoft.Json.Linq.JToken.FromObject(Valor))
            ' The text is written without indentation, as one compact line.
            adicional = J.ToString(Newtonsoft.Json.Formatting.None)
            ' adicional is updated first, so Valores receives the same new text.
            Valores("adicional") = adicional
        End Sub

        Public ReadOnly Property v_cantidadLineas As Integer
            Get
                Return lst_RemitoLinea.Count
            End Get
        End Property

        Public ReadOnly Property v_SumaCantidad As Decimal
            Get
                Return lst_RemitoLinea.Sum(Function(l) l.cantidad)
            End Get
        End Property

        Public ReadOnly Property v_totalCosto As Decimal
            Get
                ' Cost uses the line's stored costo (v_costo) times its quantity, summed without
                ' rounding.
                Return lst_RemitoLinea.Sum(Function(l) l.v_costo * l.cantidad)
            End Get
        End Property

        Public ReadOnly Property v_detalle As String
            Get
                ' A note with no lines gives "".
                Return String.Join(", ", lst_RemitoLinea.Select(Function(l) l.v_Descripcion))
            End Get
        End Property

        Public Function Clone() As remito
            ' MemberwiseClone copies the fields shallowly: the copy shares form_config and every
            ' cached referenced object with the original.
            Dim Copia = DirectCast(MemberwiseClone(), remito)
            ' The copy gets its own list, so adding or removing lines on it leaves the original's
            ' list alone. The remito_linea objects in the two lists are still the same instances.
            Copia.lst_RemitoLinea = New List(Of remito_linea)(lst_RemitoLinea)
            Return Copia
        End Function

        ''' <summary>Loads the note with that id into this object.</summary>
        Public Sub FillByremito(ByVal remito_id As Integer, ByRef _Conexion As MySqlConnection)
            Dim Dt = Tabla(_Conexion, "SELECT * FROM remito WHERE id = @p0", remito_id)
            ' When no row has that id, the object is left unchanged.
            If Dt.Rows.Count > 0 Then Cargar(Dt.Rows(0), Me)
        End Sub

        Public Shared Function FillListByIds(ByVal Ids As List(Of Integer), ByRef _Conexion As MySqlConnection) As List(Of remito)
            Return Consultar(Of remito)(_Conexion, "SELECT * FROM remito WHERE id IN (@p0) ORDER BY id", Ids)
        End Function

        ''' <summary>
        ''' The notes issued by the branch IdSucEmisor or received by IdSucReceptor (either when EmisorReceptor,
        ''' else both that are &gt; 0), of the id, pending (estado "si": not received, "no": received, "ambos"),
        ''' between the days F1 and F2 (Nothing: any), voided or not when anulado is set, of the entity IdPv
        ''' (destination) or IdPr (origin) when &gt; 0; the other arguments are options passed neutral.
        ''' </summary>
        Public Shared Function FillListByParameters(ByVal EmisorReceptor As Boolean, ByVal IdSucEmisor As Integer, ByVal IdSucReceptor As Integer, Optional ByVal IdRem As Integer = 0, Optional ByVal estado As String = "ambos",
                                                    Optional ByVal F1 As Date = Nothing, Optional ByVal F2 As Date = Nothing, Optional ByVal FactEstado As Boolean? = Nothing, Optional ByVal RetParcial As Boolean = True,
                                                    Optional ByVal CargarEntidades As Boolean = False, Optional ByVal IdPv As Integer = 0, Optional ByVal IdPr As Integer = 0, Optional ByVal anulado As Boolean? = Nothing,
                                                    Optional ByVal p14 As Object = Nothing, Optional ByVal filtrarPorHora As Boolean = False) As List(Of remito)
            Dim F As New Filtro
            ' F.P takes each value as a parameter of the filter, so ids never enter the SQL text
            ' as literals.
            Dim Emisor = If(IdSucEmisor > 0, "r.sucursal_origen_id = " & F.P(IdSucEmisor), "")
            Dim Receptor = If(IdSucReceptor > 0, "r.sucursal_destino_id = " & F.P(IdSucReceptor), "")
            ' With both branches, for example emitter 3 and receiver 5, EmisorReceptor gives
            ' "(origin = 3 OR destination = 5)", and False gives the two joined by AND.
            If Emisor <> "" AndAlso Receptor <> "" Then
                F.Donde("(" & Emisor & If(EmisorReceptor, " OR ", " AND ") & Receptor & ")")
            ElseIf Emisor & Receptor <> "" Then
                F.Donde(Emisor & Receptor)
            End If
            If IdRem > 0 Then F.Donde("r.id = " & F.P(IdRem))
            ' The check ignores case. Any estado other than "si" or "no", such as "ambos", adds no
            ' delivery condition.
            If String.Equals(estado, "si", StringComparison.OrdinalIgnoreCase) Then F.Donde("r.entregado IS NULL")
            If String.Equals(estado, "no", StringComparison.OrdinalIgnoreCase) Then F.Donde("r.entregado IS NOT NULL")
            ' A Date left as Nothing is Date.MinValue, so it adds no bound. Without filtrarPorHora
            ' the start is cut to midnight of F1's day.
            If F1 <> Nothing Then F.Donde("r.fechahora >= " & F.P(If(filtrarPorHora, F1, F1.Date)))
            ' Without filtrarPorHora the end is exclusive at midnight after F2's day, so an F2 of
            ' 14:30 still takes that whole day. With filtrarPorHora both ends are the exact times,
            ' and both are inclusive.
            If F2 <> Nothing Then F.Donde("r.fechahora " & If(filtrarPorHora, "<= ", "< ") & F.P(If(filtrarPorHora, F2, F2.Date.AddDays(1))))
            ' The void state is filtered only when anulado has a value; Nothing returns voided and
            ' live notes alike.
            If anulado.HasValue Then F.Donde("r.anulado = " & F.P(anulado.Value))
            If IdPv > 0 Then F.Donde("r.entidad_destino_id = " & F.P(IdPv))
            If IdPr > 0 Then F.Donde("r.entidad_origen_id = " & F.P(IdPr))
            ' All conditions added through Donde are applied to this base query. Results come by
            ' time, with id breaking ties.
            Return F.Consultar(Of remito)("SELECT r.* FROM remito r", "ORDER BY r.fechahora, r.id")
        End Function

        ''' <summary>The notes between the days Desde and Hasta (whole days) that take goods out of the deposit (Egresos) or into it (Ingresos).</summary>
        Public Shared Function FillListByRemitosPorDeposito(ByVal Deposito As deposito, ByVal Desde As Date, ByVal Hasta As Date, ByVal Egresos As Boolean, ByVal Ingresos As Boolean) As List(Of remito)
            Dim Lados As New List(Of String)
            ' Egresos matches lines that leave the deposit and Ingresos lines that enter it. With
            ' both set the two are joined by OR.
            If Egresos Then Lados.Add("rl.deposito_origen_id = @p0")
            If Ingresos Then Lados.Add("rl.deposito_destino_id = @p0")
            ' With neither flag set, an empty list is returned and no query runs.
            If Lados.Count = 0 Then Return New List(Of remito)
            ' DISTINCT is needed because the join yields one row per matching line, so a note with
            ' three lines in the deposit would otherwise come back three times. The date range
            ' runs from midnight of Desde to the midnight after Hasta, exclusive.
            Return Consultar(Of remito)(ClsVariablesSesion.Instancia.getConn, "SELECT DISTINCT r.* FROM remito r JOIN remito_linea rl ON rl.remito_id = r.id
 WHERE (" & String.Join(" OR ", Lados) & ") AND r.fechahora >= @p1 AND r.fechahora < @p2 ORDER BY r.fechahora, r.id", Deposito.id, Desde.Date, Hasta.Date.AddDays(1))
        End Function

        ''' <summary>Links the notes with their lines (loaded when lstLineas is Nothing) and returns the notes.</summary>
        Public Shared Function CargarRelaciones(ByVal lstRemitos As List(Of remito), Optional ByRef lstLineas As List(Of remito_linea) = Nothing, Optional ByVal p3 As Object = Nothing) As List(Of remito)
            ' Lines are loaded only when the caller passes none. Because lstLineas is ByRef, the
            ' caller gets the loaded list back and can reuse it. Duplicate note ids are removed
            ' before the query.
            If lstLineas Is Nothing Then lstLineas = remito_linea.FillListByRemitoIds(lstRemitos.Select(Function(r) r.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            For Each r In lstRemitos
                ' rc is the note that the lambdas below compare with and assign.
                Dim rc = r
                ' FindAll builds a new list for each note, so a note with no lines gets an empty
                ' list instead of a later read through Hijos.
                r.lst_RemitoLinea = lstLineas.FindAll(Function(x) x.remito_id = rc.id)
                ' Each line gets its note set directly, so line.Remito does not query for it
                ' again.
                r.lst_RemitoLinea.ForEach(Sub(x) x.Remito = rc)
            Next
            Return lstRemitos
        End Function

        ''' <summary>The note's lines as a document prints them: invoice line, description, quantity, bar code, price and the line itself.</summary>
        Public Function getSourceLineas() As IList
            ' ToList builds the rows at once, so the result does not change when lst_RemitoLinea
            ' later changes. The anonymous properties are named factura_linea_id, descripcion,
            ' v_cantidad, cod_bar, vPrecioVta and RemitoLinea.
            Return lst_RemitoLinea.Select(Function(l) New With {l.factura_linea_id, .descripcion = l.v_Descripcion, .v_cantidad = l.cantidad, l.cod_bar, l.vPrecioVta, .RemitoLinea = l}).ToList()
        End Function

    End Class

End Namespace
