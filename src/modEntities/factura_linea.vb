Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' A line of an invoice, credit or debit note or purchase (table factura_linea). precio is the unit
    ''' price with IVA and suntuario included (iva and suntuario are rates in percent); bonificacion is the
    ''' discount of the whole line.
    ''' </summary>
    Public Class factura_linea
        Inherits EntidadBase

        Public Const CAMPOS As String = "fl.id, fl.factura_id, fl.producto_stk_id, fl.producto_id, fl.servicio_id, fl.gasto_tipo_id, fl.trabajo_precio_id, fl.promocion_linea_id, fl.orden_id, fl.contrato_id, fl.deposito_id, fl.sucursal_id, fl.entidad_id, fl.moneda_id, fl.descripcion, fl.cod_bar, fl.cantidad, fl.precio, fl.bonificacion, fl.iva, fl.suntuario, fl.interes, fl.costo, fl.vencimiento, fl.cambio, fl.cant_bultos, fl.adicional"

        Public Const vNombreAdicPromocionFactura As String = "promocion_factura_"

        Public Property id As Integer
        Public Property factura_id As Integer
        Public Property producto_stk_id As Integer
        Public Property producto_id As Integer
        Public Property servicio_id As Integer
        Public Property gasto_tipo_id As Integer
        Public Property trabajo_precio_id As Integer
        Public Property promocion_linea_id As Integer
        Public Property orden_id As Integer
        Public Property contrato_id As Integer
        Public Property deposito_id As Integer
        Public Property sucursal_id As Integer
        Public Property entidad_id As Integer
        Public Property moneda_id As Integer
        Public Property descripcion As String = ""
        Public Property cod_bar As String = ""
        Public Property cantidad As Decimal
        Public Property precio As Decimal
        Public Property bonificacion As Decimal
        Public Property iva As Decimal
        Public Property suntuario As Decimal
        Public Property interes As Decimal
        Public Property costo As Decimal
        Public Property vencimiento As Date
        Public Property cambio As Boolean

        ' Columns that the sales queries join in from the invoice, product and currency.
        Public Property proceso_id As Integer
        Public Property fecha As Date
        Public Property rubro_id As Integer
        Public Property StringRubro As String = ""
        Public Property marca_id As Integer
        Public Property v_Marca As String = ""
        Public Property proveedor_id As Integer
        Public Property cod_bar_proveedor As String = ""
        Public Property cant As Decimal
        Public Property precioSinImp As Decimal
        Public Property costovar As Decimal
        Public Property mix As Decimal
        Public Property mixPromo As Decimal
        Public Property nombre_moneda As String = ""
        Public Property moneda_base_id As Integer
        Public Property vOrden As String = ""
        Public Property lstPV As String = ""

        ''' <summary>A quantity the reports set for their own totals.</summary>
        Public Property npCantidad As Decimal

        Public Property lst_Factura_Linea_Precio As New List(Of factura_linea_precio)
        Private _lst_OrdenEntregaLinea As List(Of orden_entrega_linea)
        ''' <summary>The delivery-order lines that deliver this line.</summary>
        Public Property lst_OrdenEntregaLinea As List(Of orden_entrega_linea)
            Get
                Return Hijos(_lst_OrdenEntregaLinea, "orden_entrega_linea", "factura_linea_id", id)
            End Get
            Set(value As List(Of orden_entrega_linea))
                _lst_OrdenEntregaLinea = value
            End Set
        End Property

        Private _Factura As factura
        Public Property Factura As factura
            Get
                If _Factura Is Nothing Then _Factura = factura.Cargada(factura_id)
                Return Referencia(_Factura, "factura", factura_id)
            End Get
            Set(value As factura)
                _Factura = value
            End Set
        End Property

        Private _Producto_stk As producto_stk
        Public Property Producto_stk As producto_stk
            Get
                Return Referencia(_Producto_stk, "producto_stk", producto_stk_id)
            End Get
            Set(value As producto_stk)
                _Producto_stk = value
            End Set
        End Property

        Private _Producto As producto
        Public Property Producto As producto
            Get
                Return Referencia(_Producto, "producto", producto_id)
            End Get
            Set(value As producto)
                _Producto = value
            End Set
        End Property

        Private _Servicio As servicio
        Public Property Servicio As servicio
            Get
                Return Referencia(_Servicio, "servicio", servicio_id)
            End Get
            Set(value As servicio)
                _Servicio = value
            End Set
        End Property

        Private _Gasto_tipo As gasto_tipo
        Public Property Gasto_tipo As gasto_tipo
            Get
                Return Referencia(_Gasto_tipo, "gasto_tipo", gasto_tipo_id)
            End Get
            Set(value As gasto_tipo)
                _Gasto_tipo = value
            End Set
        End Property

        Private _TrabajoPrecio As trabajo_precio
        Public Property TrabajoPrecio As trabajo_precio
            Get
                Return Referencia(_TrabajoPrecio, "trabajo_precio", trabajo_precio_id)
            End Get
            Set(value As trabajo_precio)
                _TrabajoPrecio = value
            End Set
        End Property

        Private _Promocion_linea As promocion_linea
        Public Property Promocion_linea As promocion_linea
            Get
                Return Referencia(_Promocion_linea, "promocion_linea", promocion_linea_id)
            End Get
            Set(value As promocion_linea)
                _Promocion_linea = value
            End Set
        End Property

        Private _Pedido_linea As pedido_linea
        ''' <summary>The order line that this invoice line billed (pedido_linea.factura_linea_id).</summary>
        Public Property Pedido_linea As pedido_linea
            Get
                If _Pedido_linea Is Nothing AndAlso id > 0 Then _Pedido_linea = If(ConsultarUno(Of pedido_linea)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM pedido_linea WHERE factura_linea_id = @p0", id), New pedido_linea)
                Return _Pedido_linea
            End Get
            Set(value As pedido_linea)
                _Pedido_linea = value
            End Set
        End Property

        Private _Entidad As entidad
        Public Property Entidad As entidad
            Get
                Return Relacion(_Entidad, "entidad", entidad_id)
            End Get
            Set(value As entidad)
                _Entidad = value
            End Set
        End Property

        Private _Sucursal As sucursal
        Public ReadOnly Property Sucursal As sucursal
            Get
                Return Referencia(_Sucursal, "sucursal", sucursal_id)
            End Get
        End Property

        Private _Moneda As moneda
        Public Property Moneda As moneda
            Get
                Return Referencia(_Moneda, "moneda", moneda_id)
            End Get
            Set(value As moneda)
                _Moneda = value
            End Set
        End Property

        ''' <summary>The unit price in pesos: in the line's currency converted by its rate.</summary>
        Public ReadOnly Property PrecioPeso As Decimal
            Get
                Return If(Moneda Is Nothing, precio, Moneda.Cotizar(precio))
            End Get
        End Property

        Private _Contrato As contrato
        Public ReadOnly Property Contrato As contrato
            Get
                Return Referencia(_Contrato, "contrato", contrato_id)
            End Get
        End Property

        Private ReadOnly Property FactorImpuestos As Decimal
            Get
                Return 1 + (iva + suntuario) / 100
            End Get
        End Property

        Public ReadOnly Property v_Subtotal As Decimal
            Get
                Return Math.Round(cantidad * precio - bonificacion, 2)
            End Get
        End Property

        Public ReadOnly Property v_PrecioBonificado As Decimal
            Get
                Return If(cantidad = 0, precio, v_Subtotal / cantidad)
            End Get
        End Property

        Public ReadOnly Property v_PrecioSinIva As Decimal
            Get
                Return precio / FactorImpuestos
            End Get
        End Property

        Public ReadOnly Property vBonificacionUnitaria As Decimal
            Get
                Return If(cantidad = 0, 0, bonificacion / cantidad)
            End Get
        End Property

        ''' <summary>The discount as a percent of the line's gross amount.</summary>
        Public ReadOnly Property vAdicPorcPromocion As Decimal
            Get
                Return If(cantidad * precio = 0, 0, Math.Round(bonificacion * 100 / (cantidad * precio), 2))
            End Get
        End Property

        ''' <summary>The IVA in the gross amount (cantidad * precio).</summary>
        Public ReadOnly Property v_montoIva As Decimal
            Get
                Return cantidad * precio / FactorImpuestos * iva / 100
            End Get
        End Property

        Public ReadOnly Property v_montoSuntuario As Decimal
            Get
                Return cantidad * precio / FactorImpuestos * suntuario / 100
            End Get
        End Property

        Public ReadOnly Property v_montoIvaPeso As Decimal
            Get
                Return v_montoIva
            End Get
        End Property

        Public ReadOnly Property v_montoSuntuarioPeso As Decimal
            Get
                Return v_montoSuntuario
            End Get
        End Property

        ''' <summary>The IVA in the discount.</summary>
        Public ReadOnly Property v_iva_bonificacion As Decimal
            Get
                Return bonificacion / FactorImpuestos * iva / 100
            End Get
        End Property

        Public ReadOnly Property v_suntuario_bonificacion As Decimal
            Get
                Return bonificacion / FactorImpuestos * suntuario / 100
            End Get
        End Property

        Public ReadOnly Property v_CodigoBarra As String
            Get
                Return cod_bar
            End Get
        End Property

        Public ReadOnly Property vEsCambio As Boolean
            Get
                Return cambio
            End Get
        End Property

        Public ReadOnly Property vEsLineaPromocion As Boolean
            Get
                Return promocion_linea_id > 0
            End Get
        End Property

        ''' <summary>The share of an invoice-wide promotion given to this line (the joined column promocion_factura_{id}).</summary>
        Public Function vAdicPromocionFactura(ByVal promocion_linea_id As Integer) As Decimal
            Dim V = getAdicional(vNombreAdicPromocionFactura & promocion_linea_id)
            Return If(V Is Nothing, 0D, CDec(V))
        End Function

        Public ReadOnly Property vSubtotalMenosPromocionFactura As Decimal
            Get
                Dim Promo As Decimal = 0
                For Each Nombre In vLstNombresAdicionales.Where(Function(x) x.StartsWith(vNombreAdicPromocionFactura))
                    Promo += CDec(If(getAdicional(Nombre), 0D))
                Next
                Return v_Subtotal - Promo
            End Get
        End Property

        Public Property cant_bultos As Decimal
        Public Property producto_unidad_mult As Decimal = 1
        ''' <summary>The line's additional data, a JSON object (tipo_iva, orden, ...).</summary>
        Public Property adicional As String = ""

        ''' <summary>The unit the line was sold in (adicional unidad); "" when unset.</summary>
        Public ReadOnly Property vUnidad As String
            Get
                Return If(getAdicional("unidad"), "").ToString()
            End Get
        End Property

        Public ReadOnly Property total As Decimal
            Get
                Return v_Subtotal
            End Get
        End Property

        ''' <summary>The subtotal without IVA and suntuario.</summary>
        Public ReadOnly Property vSubtotalSinIva As Decimal
            Get
                Return v_Subtotal / FactorImpuestos
            End Get
        End Property

        ''' <summary>The taxable base of the IVA book: the subtotal without taxes.</summary>
        Public ReadOnly Property v_SubtotalBruto As Decimal
            Get
                Return vSubtotalSinIva
            End Get
        End Property

        ''' <summary>The IVA in the interest.</summary>
        Public ReadOnly Property vMontoIvaInteresPeso As Decimal
            Get
                Return interes / FactorImpuestos * iva / 100
            End Get
        End Property

        Public ReadOnly Property TotIvaBonif As Decimal
            Get
                Return v_iva_bonificacion
            End Get
        End Property

        Public ReadOnly Property TotIvaInteres As Decimal
            Get
                Return vMontoIvaInteresPeso
            End Get
        End Property

        ''' <summary>The line's IVA: of the gross amount, less the discount's, plus the interest's.</summary>
        Public ReadOnly Property TotIvaPeso As Decimal
            Get
                Return v_montoIvaPeso - v_iva_bonificacion + vMontoIvaInteresPeso
            End Get
        End Property

        ''' <summary>G (taxed), E (exempt) or N (not taxed): the adicional tipo_iva, else G with IVA and E without.</summary>
        Public ReadOnly Property vTipoIvaAdic As String
            Get
                Dim V = getAdicional("tipo_iva")
                Return If(V Is Nothing, If(iva > 0, "G", "E"), V.ToString())
            End Get
        End Property

        ''' <summary>The place of the line on the printed document (adicional orden; 0 when unset).</summary>
        Public ReadOnly Property vOrdenAdic As Integer
            Get
                Dim V = getAdicional("orden")
                Return If(V Is Nothing, 0, CInt(V))
            End Get
        End Property

        Public ReadOnly Property vDescripcionConfigurada As String
            Get
                Return descripcion
            End Get
        End Property

        Public ReadOnly Property vGastoTipo As String
            Get
                Return If(Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT descripcion FROM gasto_tipo WHERE id = @p0", gasto_tipo_id), "").ToString()
            End Get
        End Property

        Public ReadOnly Property vServicio As String
            Get
                Return If(Servicio Is Nothing, "", Servicio.descripcion)
            End Get
        End Property

        ''' <summary>The expense type's description, else the service's.</summary>
        Public ReadOnly Property vGastoOServicio As String
            Get
                Return If(gasto_tipo_id > 0, vGastoTipo, vServicio)
            End Get
        End Property

        ''' <summary>The name of the line's entity (its cost centre).</summary>
        Public ReadOnly Property vEntidad As String
            Get
                Return If(Entidad Is Nothing, "", Entidad.ApeyNom)
            End Get
        End Property

        Private _CredDeb As cred_deb
        ''' <summary>The credit or debit link whose note line is this one (cred_deb_linea_id).</summary>
        Public ReadOnly Property CredDeb As cred_deb
            Get
                If _CredDeb Is Nothing Then _CredDeb = If(ConsultarUno(Of cred_deb)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM cred_deb WHERE cred_deb_linea_id = @p0 ORDER BY id", id), New cred_deb)
                Return _CredDeb
            End Get
        End Property

        ''' <summary>The quantity not yet received or delivered on remito lines.</summary>
        Public ReadOnly Property v_CantidadPendienteRemitoLinea As Decimal
            Get
                Return cantidad - CDec(If(Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT SUM(cantidad) FROM remito_linea WHERE factura_linea_id = @p0", id), 0D))
            End Get
        End Property

        ''' <summary>The subtotal of the pending quantity.</summary>
        Public ReadOnly Property v_SubtotalParcial As Decimal
            Get
                Return Math.Round(v_CantidadPendienteRemitoLinea * v_PrecioBonificado, 2)
            End Get
        End Property

        Public Sub FillByfactura_linea(ByVal id As Integer, ByVal Conn As MySqlConnection)
            Dim Dt = Tabla(Conn, "SELECT * FROM factura_linea WHERE id = @p0", id)
            If Dt.Rows.Count > 0 Then Cargar(Dt.Rows(0), Me)
        End Sub

        Public Shared Function FillListByFacturaIDS(ByVal ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of factura_linea)
            Return Consultar(Of factura_linea)(Conn, "SELECT fl.*, f.proceso_id, f.fecha FROM factura_linea fl JOIN factura f ON f.id = fl.factura_id WHERE fl.factura_id IN (@p0) ORDER BY fl.id", ids)
        End Function

        Public Shared Function FillListByFacturaLineaIDS(ByVal ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of factura_linea)
            Return Consultar(Of factura_linea)(Conn, "SELECT fl.*, f.proceso_id, f.fecha FROM factura_linea fl JOIN factura f ON f.id = fl.factura_id WHERE fl.id IN (@p0) ORDER BY fl.id", ids)
        End Function

        Public Shared Function FillListByOrdenIds(ByVal ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of factura_linea)
            Return Consultar(Of factura_linea)(Conn, "SELECT fl.*, f.proceso_id, f.fecha FROM factura_linea fl JOIN factura f ON f.id = fl.factura_id WHERE fl.orden_id IN (@p0) ORDER BY fl.id", ids)
        End Function

        ''' <summary>The lines of the invoices of the given processes.</summary>
        Public Shared Function FillListByProcesoIDS(ByVal ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of factura_linea)
            Return Consultar(Of factura_linea)(Conn, "SELECT fl.*, f.proceso_id, f.fecha FROM factura_linea fl JOIN factura f ON f.id = fl.factura_id WHERE f.proceso_id IN (@p0) ORDER BY fl.id", ids)
        End Function

        Public Shared Function GetAll() As List(Of factura_linea)
            Return Consultar(Of factura_linea)(ClsVariablesSesion.Instancia.getConn, "SELECT fl.*, f.proceso_id, f.fecha FROM factura_linea fl JOIN factura f ON f.id = fl.factura_id ORDER BY fl.id")
        End Function

        ''' <summary>The filter of a sales query: VENTA, NOTA DE CREDITO and NOTA DE DEBITO invoices of the branch (0: every branch) between the dates, with conciliados "SI", "NO" or "AMBOS".</summary>
        Private Shared Function FiltroVentas(ByVal Desde As Date, ByVal Hasta As Date, ByVal sucursal_id As Integer, ByVal conciliados As String, ByVal Valores As List(Of Object)) As String
            Valores.Add(Desde) : Valores.Add(Hasta)
            Dim Sql = " WHERE f.tipo_factura IN ('VENTA','NOTA DE CREDITO','NOTA DE DEBITO') AND f.fecha BETWEEN @p0 AND @p1"
            If sucursal_id > 0 Then
                Sql &= " AND f.sucursal_id = @p" & Valores.Count
                Valores.Add(sucursal_id)
            End If
            Return Sql & factura.FiltroConciliado(conciliados, "f")
        End Function

        ''' <summary>The sold lines of stock products of the given rubros (none: every rubro) from the day Desde to the day Hasta, reconciled or not (Nothing: both), with the product's rubro, brand, supplier and the invoice's date.</summary>
        Public Shared Function FillListVentasByFechasRubros(ByVal Conn As MySqlConnection, ByVal Desde As Date, ByVal Hasta As Date, ByVal lstRubro As IEnumerable, ByVal sucursal_id As Integer, Optional ByVal conciliados As Boolean? = Nothing) As List(Of factura_linea)
            Dim Valores As New List(Of Object)
            Dim Sql = "SELECT fl.*, f.proceso_id, f.fecha, fl.cantidad AS cant, p.rubro_id, r.descripcion AS StringRubro, p.marca_id, ps.proveedor_id, ps.cod_bar AS cod_bar_proveedor, fl.precio / (1 + (fl.iva + fl.suntuario) / 100) AS precioSinImp" &
                " FROM factura_linea fl JOIN factura f ON f.id = fl.factura_id JOIN producto_stk ps ON ps.id = fl.producto_stk_id JOIN producto p ON p.id = ps.producto_id LEFT JOIN rubro r ON r.id = p.rubro_id" &
                FiltroVentas(Desde.Date, Hasta.Date.AddDays(1).AddSeconds(-1), sucursal_id, If(conciliados.HasValue, conciliados.ToString, "AMBOS"), Valores)
            Dim Rubros = IdsDe(lstRubro)
            If Rubros.Count > 0 Then
                Sql &= " AND p.rubro_id IN (@p" & Valores.Count & ")"
                Valores.Add(Rubros)
            End If
            Return Consultar(Of factura_linea)(Conn, Sql & " ORDER BY f.fecha, fl.id", Valores.ToArray())
        End Function

        ''' <summary>The sold lines that carry a work order (orden_id), of products of the given rubros (none: every rubro), as FillListVentasByFechasRubros.</summary>
        Public Shared Function FillListVentasOrdenesByRubros(ByVal Conn As MySqlConnection, ByVal Desde As Date, ByVal Hasta As Date, ByVal lstRubro As IEnumerable, ByVal sucursal_id As Integer, Optional ByVal conciliados As Boolean? = Nothing) As List(Of factura_linea)
            Dim Valores As New List(Of Object)
            Dim Sql = "SELECT fl.*, f.proceso_id, f.fecha, fl.cantidad AS cant FROM factura_linea fl JOIN factura f ON f.id = fl.factura_id LEFT JOIN producto_stk ps ON ps.id = fl.producto_stk_id LEFT JOIN producto p ON p.id = ps.producto_id" &
                FiltroVentas(Desde.Date, Hasta.Date.AddDays(1).AddSeconds(-1), sucursal_id, If(conciliados.HasValue, conciliados.ToString, "AMBOS"), Valores) & " AND fl.orden_id > 0"
            Dim Rubros = IdsDe(lstRubro)
            If Rubros.Count > 0 Then
                Sql &= " AND p.rubro_id IN (@p" & Valores.Count & ")"
                Valores.Add(Rubros)
            End If
            Return Consultar(Of factura_linea)(Conn, Sql & " ORDER BY f.fecha, fl.id", Valores.ToArray())
        End Function

        ''' <summary>
        ''' The sold lines between the dates (whole days unless filtrarPorHora) of a seller (0: all), of
        ''' products of the given rubros (none: all), of a branch (0: all), with conciliados "SI", "NO" or
        ''' "AMBOS"; soloProductos keeps lines of products, conServicios adds the lines of services and jobs.
        ''' </summary>
        Public Shared Function FillListVentasByFilter(ByVal Conn As MySqlConnection, ByVal Desde As Date, ByVal Hasta As Date, ByVal filtrarPorHora As Boolean, ByVal usuario_id As Integer, ByVal lstRubros As IEnumerable, ByVal sucursal_id As Integer, ByVal conciliados As String, Optional ByVal soloProductos As Boolean = False, Optional ByVal conServicios As Boolean = True) As List(Of factura_linea)
            If Not filtrarPorHora Then
                Desde = Desde.Date
                Hasta = Hasta.Date.AddDays(1).AddSeconds(-1)
            End If
            Dim Valores As New List(Of Object)
            Dim Sql = "SELECT fl.*, f.proceso_id, f.fecha, p.rubro_id, p.marca_id FROM factura_linea fl JOIN factura f ON f.id = fl.factura_id LEFT JOIN producto_stk ps ON ps.id = fl.producto_stk_id LEFT JOIN producto p ON p.id = IF(fl.producto_id > 0, fl.producto_id, ps.producto_id)" &
                FiltroVentas(Desde, Hasta, sucursal_id, conciliados, Valores)
            If usuario_id > 0 Then
                Sql &= " AND f.usuario_id = @p" & Valores.Count
                Valores.Add(usuario_id)
            End If
            Dim Rubros = IdsDe(lstRubros)
            If Rubros.Count > 0 Then
                Sql &= " AND (p.rubro_id IN (@p" & Valores.Count & ")" & If(conServicios, " OR p.id IS NULL)", ")")
                Valores.Add(Rubros)
            End If
            If soloProductos Then Sql &= " AND (fl.producto_stk_id > 0 OR fl.producto_id > 0)"
            If Not conServicios Then Sql &= " AND fl.servicio_id = 0 AND fl.trabajo_precio_id = 0"
            Return Consultar(Of factura_linea)(Conn, Sql & " ORDER BY f.fecha, fl.id", Valores.ToArray())
        End Function

        ''' <summary>The service lines (servicio_id) of the sales in force (VENTA, NOTA DE CREDITO, NOTA DE DEBITO not voided), by date.</summary>
        Public Shared Function FillListServiciosVendidos(ByVal Conn As MySqlConnection) As List(Of factura_linea)
            Return Consultar(Of factura_linea)(Conn, "SELECT fl.*, f.proceso_id, f.fecha FROM factura_linea fl JOIN factura f ON f.id = fl.factura_id WHERE fl.servicio_id > 0 AND f.anulado = 0" &
                " AND f.tipo_factura IN ('VENTA','NOTA DE CREDITO','NOTA DE DEBITO') ORDER BY f.fecha, fl.id")
        End Function

        ''' <summary>
        ''' The expense lines (gasto_tipo_id) of the purchases of a branch (0: all) between the dates, with
        ''' conciliados "SI" or True, "NO" or False, "AMBOS" or Nothing and real (Nothing: both).
        ''' </summary>
        Public Shared Function FillListGastos(ByVal Conn As MySqlConnection, ByVal Desde As Date, ByVal Hasta As Date, ByVal sucursal_id As Integer, ByVal conciliados As Object, ByVal real As Boolean?, ByVal p6 As Boolean, ByVal p7 As Boolean, ByVal p8 As Boolean) As List(Of factura_linea)
            Dim Valores As New List(Of Object) From {Desde.Date, Hasta.Date.AddDays(1).AddSeconds(-1)}
            Dim Sql = "SELECT fl.*, f.proceso_id, f.fecha FROM factura_linea fl JOIN factura f ON f.id = fl.factura_id WHERE f.tipo_factura IN ('COMPRA','ND COMPRA','NC COMPRA') AND fl.gasto_tipo_id > 0 AND f.fecha BETWEEN @p0 AND @p1"
            If sucursal_id > 0 Then
                Sql &= " AND IF(fl.sucursal_id > 0, fl.sucursal_id, f.sucursal_id) = @p" & Valores.Count
                Valores.Add(sucursal_id)
            End If
            Sql &= factura.FiltroConciliado(conciliados, "f")
            If real.HasValue Then Sql &= If(real.Value, " AND f.`real`", " AND NOT f.`real`")
            Return Consultar(Of factura_linea)(Conn, Sql & " ORDER BY f.fecha, fl.id", Valores.ToArray())
        End Function

        ''' <summary>Links each line to its invoice in lstFacturas (or loads the missing ones) and returns the lines.</summary>
        Public Shared Function CargarRelaciones(ByVal lstLineas As List(Of factura_linea), ByVal lstFacturas As List(Of factura)) As List(Of factura_linea)
            For Each fl In lstLineas
                fl.Factura = lstFacturas.Find(Function(f) f.id = fl.factura_id)
            Next
            Return lstLineas
        End Function

        ''' <summary>Loads the invoices of the lines, links them both ways and returns the invoices.</summary>
        Public Shared Function CargarRelaciones(ByVal lstLineas As List(Of factura_linea)) As List(Of factura)
            Dim lstFacturas = factura.FillListByIds(lstLineas.Select(Function(x) x.factura_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            For Each f In lstFacturas
                f.lst_FacturaLinea = lstLineas.FindAll(Function(x) x.factura_id = f.id)
            Next
            CargarRelaciones(lstLineas, lstFacturas)
            Return lstFacturas
        End Function

        ''' <summary>The ids of a list of ids or of entities with an id.</summary>
        Friend Shared Function IdsDe(ByVal Lista As IEnumerable) As List(Of Integer)
            Dim Ids As New List(Of Integer)
            If Lista Is Nothing Then Return Ids
            For Each Item In Lista
                Ids.Add(If(TypeOf Item Is Integer, CInt(Item), CInt(CallByName(Item, "id", CallType.Get))))
            Next
            Return Ids
        End Function

        ''' <summary>The discounted unit price without its taxes, as a positive amount.</summary>
        Public ReadOnly Property ImporteNeto As Decimal
            Get
                Return Math.Abs(v_PrecioBonificado / FactorImpuestos)
            End Get
        End Property

        ''' <summary>The bundles the line fills, e.g. "2 bultos"; "" when none.</summary>
        Public ReadOnly Property vStrEmpaque As String
            Get
                Return If(cant_bultos > 0, cant_bultos.ToString("G29") & " bultos", "")
            End Get
        End Property

    End Class

End Namespace
