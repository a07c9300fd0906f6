Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' An invoice, credit or debit note of a sale or a purchase (table factura). tipo_factura is the kind
    ''' (VENTA, NOTA DE CREDITO, NOTA DE DEBITO, COMPRA, NC COMPRA, ND COMPRA, ...), tipo the letter (A, B,
    ''' C, T, ...); anulado holds the process that voided it (0: in force). Its lines, taxes, extras and
    ''' payments load on first use or through CargarRelaciones.
    ''' </summary>
    Public Class factura
        Inherits EntidadBase

        Public Property id As Integer
        Public Property proceso_id As Integer
        Public Property anulado As Integer
        Public Property entidad_id As Integer
        Public Property usuario_id As Integer
        Public Property sucursal_id As Integer
        Public Property pto_vta_id As Integer
        Public Property cliente_sucursal_id As Integer
        Public Property caja_id As Integer
        Public Property lista_precio_id As Integer
        Public Property notacredito_id As Integer
        Public Property fecha As Date
        Public Property vencimiento As Date
        Public Property tipo_factura As String = ""
        Public Property tipo As String = ""
        Public Property nro_factura As String = ""
        Public Property conciliado As Boolean
        Public Property real As Boolean
        Public Property ticket_proforma As String = ""
        Public Property observacion As String = ""
        Public Property id_web As String = ""
        Public Property json As String = ""
        Public Property entrega_local As Boolean

        ''' <summary>A mark the reports set on the invoices they pick.</summary>
        Public Property marcado As Boolean

        ''' <summary>The invoices loaded, by id, while in use: a line read after its invoice points at that same object.</summary>
        Private Shared ReadOnly Cargadas As New Dictionary(Of Integer, WeakReference(Of factura))

        ''' <summary>
        ''' Each call records this instance under its id and replaces any earlier entry for that id,
        ''' so Cargada returns the newest instance. The lock serializes access to the shared
        ''' dictionary.
        ''' </summary>
        Protected Friend Overrides Sub AlCargar()
            SyncLock Cargadas
                Cargadas(id) = New WeakReference(Of factura)(Me)
            End SyncLock
        End Sub

        ''' <summary>
        ''' Gives Nothing when the id was never recorded or when its instance has been collected,
        ''' because the entry holds only a weak reference. A Nothing result therefore does not mean
        ''' the row is absent.
        ''' </summary>
        Friend Shared Function Cargada(ByVal id As Integer) As factura
            Dim R As WeakReference(Of factura) = Nothing, F As factura = Nothing
            SyncLock Cargadas
                If Cargadas.TryGetValue(id, R) Then R.TryGetTarget(F)
            End SyncLock
            Return F
        End Function

        Private _lst_FacturaLinea As List(Of factura_linea)
        Public Property lst_FacturaLinea As List(Of factura_linea)
            Get
                If _lst_FacturaLinea Is Nothing Then
                    _lst_FacturaLinea = modEntities.factura_linea.FillListByFacturaIDS(New List(Of Integer) From {id}, ClsVariablesSesion.Instancia.getConn)
                    ' Each loaded line gets this instance as its Factura. Code that walks from a
                    ' line back to its invoice then sees this same object and its loaded lists,
                    ' not a fresh copy.
                    _lst_FacturaLinea.ForEach(Sub(x) x.Factura = Me)
                End If
                Return _lst_FacturaLinea
            End Get
            Set(value As List(Of factura_linea))
                ' The setter stores the list as given and does not set each line's Factura;
                ' CargarRelaciones does that itself after assigning.
                _lst_FacturaLinea = value
            End Set
        End Property

        Private _lst_FacturaImpuesto As List(Of factura_impuesto)
        Public Property lst_FacturaImpuesto As List(Of factura_impuesto)
            Get
                ' Read once by this id and kept; v_TotalImpuestos and vTotalNoGravadoFactura both
                ' sum it.
                If _lst_FacturaImpuesto Is Nothing Then _lst_FacturaImpuesto = factura_impuesto.FillListByFacturaIDS(New List(Of Integer) From {id}, ClsVariablesSesion.Instancia.getConn)
                Return _lst_FacturaImpuesto
            End Get
            Set(value As List(Of factura_impuesto))
                _lst_FacturaImpuesto = value
            End Set
        End Property

        Private _lst_FacturaExtra As List(Of factura_extra)
        Public Property lst_FacturaExtra As List(Of factura_extra)
            Get
                If _lst_FacturaExtra Is Nothing Then _lst_FacturaExtra = factura_extra.FillListByFacturaIDS(New List(Of Integer) From {id}, ClsVariablesSesion.Instancia.getConn)
                Return _lst_FacturaExtra
            End Get
            Set(value As List(Of factura_extra))
                _lst_FacturaExtra = value
            End Set
        End Property

        Private _lst_Pago As List(Of pago)
        Public Property lst_Pago As List(Of pago)
            Get
                ' Payments come in the table's order. v_ViaPago, vDetallePagos and v_TotalEnCtaCte
                ' query pago separately and do not use this list.
                If _lst_Pago Is Nothing Then _lst_Pago = Consultar(Of pago)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM pago WHERE factura_id = @p0", id)
                Return _lst_Pago
            End Get
            Set(value As List(Of pago))
                _lst_Pago = value
            End Set
        End Property

        Private _lstHojaRutaComprobante As List(Of hoja_ruta_comprobante)
        ''' <summary>The route sheet entries of this invoice.</summary>
        Public ReadOnly Property lstHojaRutaComprobante As List(Of hoja_ruta_comprobante)
            Get
                ' The backing list can hold other invoices' entries when it is handed in through
                ' setLstHojaRutaComprobante. For that reason the result is filtered by factura_id
                ' on every read, and a new list is returned each time.
                If _lstHojaRutaComprobante Is Nothing Then _lstHojaRutaComprobante = hoja_ruta_comprobante.FillListByFacturaIds(New List(Of Integer) From {id}, ClsVariablesSesion.Instancia.getConn)
                Return _lstHojaRutaComprobante.FindAll(Function(x) x.factura_id = id)
            End Get
        End Property

        ''' <summary>The route sheet entries of this invoice's credit note (notacredito_id).</summary>
        Public ReadOnly Property lstHojaRutaComprobanteNC As List(Of hoja_ruta_comprobante)
            Get
                ' Shares its backing list with lstHojaRutaComprobante; when the list is filled
                ' here, it is loaded by this invoice's id. The filter keeps the entries whose
                ' nota_credito_id equals notacredito_id, so a notacredito_id of 0 gives an empty
                ' list.
                If _lstHojaRutaComprobante Is Nothing Then _lstHojaRutaComprobante = hoja_ruta_comprobante.FillListByFacturaIds(New List(Of Integer) From {id}, ClsVariablesSesion.Instancia.getConn)
                Return _lstHojaRutaComprobante.FindAll(Function(x) notacredito_id > 0 AndAlso x.nota_credito_id = notacredito_id)
            End Get
        End Property

        ''' <summary>Hands in the route sheet entries already loaded for this invoice and its credit notes.</summary>
        Public WriteOnly Property setLstHojaRutaComprobante As List(Of hoja_ruta_comprobante)
            Set(value As List(Of hoja_ruta_comprobante))
                ' Lets a caller load route sheet entries for many invoices once and give the same
                ' list to each invoice; the two getters above filter it per invoice.
                _lstHojaRutaComprobante = value
            End Set
        End Property

        Private _Sucursal As sucursal
        Public Property Sucursal As sucursal
            Get
                ' Here and in the properties below, each setter writes the backing field passed to
                ' Referencia or Relacion, so an object assigned by a caller is what the getter
                ' hands on.
                Return Referencia(_Sucursal, "sucursal", sucursal_id)
            End Get
            Set(value As sucursal)
                _Sucursal = value
            End Set
        End Property

        Private _Entidad As entidad
        Public Property Entidad As entidad
            Get
                ' Read through Relacion. estado_cliente, RazonSocial and NomYAp check its result
                ' for Nothing before using it.
                Return Relacion(_Entidad, "entidad", entidad_id)
            End Get
            Set(value As entidad)
                _Entidad = value
            End Set
        End Property

        Private _Cliente As cliente
        ''' <summary>The client of a sale: the row of cliente of entidad_id, with its entidad's columns.</summary>
        Public Property Cliente As cliente
            Get
                ' Not read while entidad_id is 0, so a sale without a client leaves this Nothing.
                If _Cliente Is Nothing AndAlso entidad_id > 0 Then _Cliente = cliente.GetByEntidadId(entidad_id)
                Return _Cliente
            End Get
            Set(value As cliente)
                _Cliente = value
            End Set
        End Property

        Private _Proveedor As proveedor
        ''' <summary>The supplier of a purchase: the row of proveedor of entidad_id, with its entidad's columns.</summary>
        Public Property Proveedor As proveedor
            Get
                ' The join puts the entidad columns in the same row as the proveedor columns. This
                ' match is on p.entidad_id, while ProveedorOrdenBeneficio matches on p.id.
                If _Proveedor Is Nothing AndAlso entidad_id > 0 Then _Proveedor = ConsultarUno(Of proveedor)(ClsVariablesSesion.Instancia.getConn, "SELECT e.*, p.* FROM proveedor p JOIN entidad e ON e.id = p.entidad_id WHERE p.entidad_id = @p0", entidad_id)
                Return _Proveedor
            End Get
            Set(value As proveedor)
                _Proveedor = value
            End Set
        End Property

        Private _Usuario As usuario
        Public Property Usuario As usuario
            Get
                ' A usuario_id of 0 leaves this Nothing; v_Vendedor returns this same object.
                If _Usuario Is Nothing AndAlso usuario_id > 0 Then _Usuario = usuario.GetById(usuario_id)
                Return _Usuario
            End Get
            Set(value As usuario)
                _Usuario = value
            End Set
        End Property

        Private _Pto_vta As pto_vta
        Public Property Pto_vta As pto_vta
            Get
                Return Referencia(_Pto_vta, "pto_vta", pto_vta_id)
            End Get
            Set(value As pto_vta)
                _Pto_vta = value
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

        Private _Proceso As proceso
        Public Property Proceso As proceso
            Get
                Return Referencia(_Proceso, "proceso", proceso_id)
            End Get
            Set(value As proceso)
                _Proceso = value
            End Set
        End Property

        Private _ListaPrecio As lista_precio
        Public ReadOnly Property vListaPrecio As lista_precio
            Get
                Return Referencia(_ListaPrecio, "lista_precio", lista_precio_id)
            End Get
        End Property

        Public Property condicion_iva_id As Integer
        Public Property tipo_comprobante_id As Integer

        ''' <summary>The process that made the invoice (proceso_id).</summary>
        Public ReadOnly Property proceso_facturacion As Integer
            Get
                Return proceso_id
            End Get
        End Property

        Public ReadOnly Property punto_venta_id As Integer
            Get
                Return pto_vta_id
            End Get
        End Property

        Private _punto_venta As punto_venta
        ''' <summary>Its point of sale (pto_vta_id); as text, its number.</summary>
        Public ReadOnly Property punto_venta As punto_venta
            Get
                ' Reads the same pto_vta row as Pto_vta, but typed as punto_venta and kept in its
                ' own backing field.
                Return Referencia(_punto_venta, "pto_vta", pto_vta_id)
            End Get
        End Property

        Private _tipo_comprobante As tipo_comprobante
        Public ReadOnly Property tipo_comprobante As tipo_comprobante
            Get
                Return Referencia(_tipo_comprobante, "tipo_comprobante", tipo_comprobante_id)
            End Get
        End Property

        Private _v_condicion_iva As condicion_iva
        Public ReadOnly Property v_condicion_iva As condicion_iva
            Get
                Return Referencia(_v_condicion_iva, "condicion_iva", condicion_iva_id)
            End Get
        End Property

        ''' <summary>The seller's id: the user who made it.</summary>
        Public ReadOnly Property vendedor_id As Integer
            Get
                Return usuario_id
            End Get
        End Property

        Public ReadOnly Property activo As Boolean
            Get
                ' Any non-zero anulado, which holds the id of the voiding process, marks the
                ' invoice as voided; anulada is the negation of this.
                Return anulado = 0
            End Get
        End Property

        Public ReadOnly Property anulada As Boolean
            Get
                Return anulado <> 0
            End Get
        End Property

        Public ReadOnly Property fecha_y_hora As Date
            Get
                Return fecha
            End Get
        End Property

        Public ReadOnly Property confirmado As Boolean
            Get
                Return conciliado
            End Get
        End Property

        ''' <summary>The seller: the user who made it.</summary>
        Public ReadOnly Property v_Vendedor As usuario
            Get
                Return Usuario
            End Get
        End Property

        Public ReadOnly Property lstFacturaLinea As List(Of factura_linea)
            Get
                Return lst_FacturaLinea
            End Get
        End Property

        Private _lstLibroDiario As List(Of libro_diario)
        ''' <summary>The journal entries of its process.</summary>
        Public ReadOnly Property lstLibroDiario As List(Of libro_diario)
            Get
                ' Loaded by proceso_id rather than by this id, so every journal entry of the
                ' process is included. v_LstLibroDiarioComprobanteEntidad narrows the list to this
                ' invoice's entity.
                If _lstLibroDiario Is Nothing Then _lstLibroDiario = libro_diario.FillListByProcesoIds(New List(Of Integer) From {proceso_id}, ClsVariablesSesion.Instancia.getConn)
                Return _lstLibroDiario
            End Get
        End Property

        ''' <summary>The date its commission counts from: its own date.</summary>
        Public ReadOnly Property fecha_comision As Date
            Get
                Return fecha
            End Get
        End Property

        Private _v_ViaPago As forma_pago
        ''' <summary>The payment method of its first payment.</summary>
        Public ReadOnly Property v_ViaPago As forma_pago
            Get
                ' With no payment an empty forma_pago is kept, so later reads do not query again
                ' and callers read its defaults.
                If _v_ViaPago Is Nothing Then _v_ViaPago = If(ConsultarUno(Of forma_pago)(ClsVariablesSesion.Instancia.getConn, "SELECT fp.* FROM pago p JOIN forma_pago fp ON fp.id = p.forma_pago_id WHERE p.factura_id = @p0 ORDER BY p.id LIMIT 1", id), New forma_pago)
                Return _v_ViaPago
            End Get
        End Property

        Public ReadOnly Property letra As String
            Get
                Return tipo
            End Get
        End Property

        ''' <summary>The document's number: nro_factura after its point of sale ("0001-00000012" gives "00000012").</summary>
        Public ReadOnly Property nro_cbte As String
            Get
                ' Without a dash, LastIndexOf gives -1 and Substring(0) returns the whole text, so
                ' "12" stays "12".
                Return nro_factura.Substring(nro_factura.LastIndexOf("-"c) + 1)
            End Get
        End Property

        Public ReadOnly Property numero As String
            Get
                Return nro_cbte
            End Get
        End Property

        Private _NotaCredito As factura
        ''' <summary>The credit note that cancels it (notacredito_id); Nothing when none.</summary>
        Private ReadOnly Property NotaCredito As factura
            Get
                Return Relacion(_NotaCredito, "factura", notacredito_id)
            End Get
        End Property

        ''' <summary>The point of sale of its credit note, "" when none.</summary>
        Public ReadOnly Property lst_punto_venta As String
            Get
                ' When a credit note exists, this property and lst_nro_cbte read its point of sale
                ' (through punto_venta's v_punto_venta) and its number.
                Return If(NotaCredito Is Nothing, "", NotaCredito.punto_venta.v_punto_venta)
            End Get
        End Property

        ''' <summary>The number of its credit note, "" when none.</summary>
        Public ReadOnly Property lst_nro_cbte As String
            Get
                Return If(NotaCredito Is Nothing, "", NotaCredito.nro_cbte)
            End Get
        End Property

        Public ReadOnly Property fecha_factura As Date
            Get
                Return fecha
            End Get
        End Property

        ''' <summary>The delivery state of its route sheet entries (else its credit note's): the first that is not NO ENTREGADO, else the first; "" when none.</summary>
        Public ReadOnly Property estadoDesde_Hasta As String
            Get
                ' The invoice's own entries are preferred; the credit note's entries are used only
                ' when it has none.
                Dim Lst = If(lstHojaRutaComprobante.Any, lstHojaRutaComprobante, lstHojaRutaComprobanteNC)
                ' Example: entries NO ENTREGADO then ENTREGADO give ENTREGADO, a single NO
                ' ENTREGADO gives NO ENTREGADO, and no entries give "".
                Dim H = If(Lst.Find(Function(x) x.estado <> "NO ENTREGADO"), Lst.FirstOrDefault())
                Return If(H Is Nothing, "", H.estado)
            End Get
        End Property

        ''' <summary>BAJA when its client's entity is dropped, else ACTIVO.</summary>
        Public ReadOnly Property estado_cliente As String
            Get
                ' A document whose entity Relacion does not find counts as ACTIVO.
                Return If(Entidad IsNot Nothing AndAlso Entidad.baja, "BAJA", "ACTIVO")
            End Get
        End Property

        Public ReadOnly Property RazonSocial As String
            Get
                ' Without an entity both this and NomYAp give ""; otherwise both give the
                ' "apellido, nombre" text built by ApeyNom.
                Return If(Entidad Is Nothing, "", Entidad.ApeyNom)
            End Get
        End Property

        Public ReadOnly Property NomYAp As String
            Get
                Return If(Entidad Is Nothing, "", Entidad.AyN)
            End Get
        End Property

        Public ReadOnly Property total As Decimal
            Get
                Return v_TotalFactura
            End Get
        End Property

        ''' <summary>The numbers of the receipts that pay it, comma-separated.</summary>
        Public ReadOnly Property recibos As String
            Get
                ' One query on each read. The subquery finds every receipt that has a line for
                ' this invoice, and a Nothing result gives "".
                Return If(Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT GROUP_CONCAT(nro_recibo ORDER BY id SEPARATOR ', ') FROM recibo WHERE id IN (SELECT recibo_id FROM recibo_linea WHERE factura_id = @p0)", id), "").ToString()
            End Get
        End Property

        ''' <summary>The invoices that Condicion accepts.</summary>
        Public Shared Function GetWhere(ByVal Condicion As Func(Of factura, Boolean)) As List(Of factura)
            Return Todos(Of factura)("factura").Where(Condicion).ToList()
        End Function

        Public Property proveedor_id As Integer

        Public ReadOnly Property factura_linea As List(Of factura_linea)
            Get
                Return lst_FacturaLinea
            End Get
        End Property

        Public ReadOnly Property Cliente_Sucursal As cliente_sucursal
            Get
                Return ClienteSucursal
            End Get
        End Property

        ''' <summary>The kind and letter of the document (FC A).</summary>
        Public ReadOnly Property v_Prefijo As String
            Get
                ' Unlike v_TipoComprobante this is not trimmed, so an unknown kind with an empty
                ' letter keeps a trailing space.
                Return vAbreviacionTipoFac & " " & tipo
            End Get
        End Property

        ''' <summary>Its name on the listings (FC A 0001-00000012).</summary>
        Public ReadOnly Property nombre As String
            Get
                ' Example: kind VENTA, letter A and number 0001-00000012 read "FC A
                ' 0001-00000012".
                Return v_PrefijoTipoNro
            End Get
        End Property

        Public ReadOnly Property emision As Date
            Get
                Return fecha
            End Get
        End Property

        ''' <summary>The journal entries of its process that belong to its entity.</summary>
        Public ReadOnly Property v_LstLibroDiarioComprobanteEntidad As List(Of libro_diario)
            Get
                Return lstLibroDiario.FindAll(Function(x) x.entidad_id = entidad_id)
            End Get
        End Property

        Private _ProveedorOrdenBeneficio As proveedor
        ''' <summary>The supplier that gives the benefit of a benefit order (proveedor_id), with its entidad's columns.</summary>
        Public ReadOnly Property ProveedorOrdenBeneficio As proveedor
            Get
                ' Matched on proveedor.id, not on entidad_id. An empty proveedor is kept when
                ' proveedor_id matches no row, so this never returns Nothing.
                If _ProveedorOrdenBeneficio Is Nothing Then _ProveedorOrdenBeneficio = If(ConsultarUno(Of proveedor)(ClsVariablesSesion.Instancia.getConn, "SELECT e.*, p.* FROM proveedor p JOIN entidad e ON e.id = p.entidad_id WHERE p.id = @p0", proveedor_id), New proveedor)
                Return _ProveedorOrdenBeneficio
            End Get
        End Property

        Private _nplstGarantesContratoCtaCte As List(Of entidad)
        ''' <summary>The guarantors of its client: the entities related to it as GARANTE.</summary>
        Public Property nplstGarantesContratoCtaCte As List(Of entidad)
            Get
                ' Loaded once for the invoice's entidad_id; the setter lets a caller hand in a
                ' list loaded elsewhere.
                If _nplstGarantesContratoCtaCte Is Nothing Then _nplstGarantesContratoCtaCte = Garantes(entidad_id)
                Return _nplstGarantesContratoCtaCte
            End Get
            Set(value As List(Of entidad))
                _nplstGarantesContratoCtaCte = value
            End Set
        End Property

        ''' <summary>
        ''' The printable lines: in vOrdenAdic order, the lines of the same product, service, expense type,
        ''' description, code, price and IVA merged, with their quantities, discounts, interest, subtotals
        ''' and packages summed.
        ''' </summary>
        ''' <summary>The entities related to the client as its GARANTE.</summary>
        Friend Shared Function Garantes(ByVal entidad_id As Integer) As List(Of entidad)
            ' The client is the relation's origin and each guarantor is its destination;
            ' guarantors come in r.id order.
            Return Consultar(Of entidad)(ClsVariablesSesion.Instancia.getConn, "SELECT e.* FROM relacion r JOIN entidad e ON e.id = r.entidad_id_Destino WHERE r.entidad_id_Origen = @p0 AND r.relacion = 'GARANTE' ORDER BY r.id", entidad_id)
        End Function

        ''' <summary>The lines grouped by product, price and rate; cant is the quantity without trailing zeros (2, not 2.0000).</summary>
        Public Function getSourceLineas() As IList
            ' Lines that agree on every key merge into one row. precio and iva are keys, so one
            ' product sold at two prices stays as two rows. Group.First, the earliest line in
            ' vOrdenAdic order, supplies the row's id, unit and expense type. Dividing by one
            ' written with 28 decimal places trims trailing zeros, because Decimal division keeps
            ' the smallest exact scale: 2.0000 gives 2. vAdicPorcPromocion is the discount as a
            ' percentage of quantity times price: quantity 2, price 50 and discount 10 give 10. A
            ' zero product gives 0 instead of dividing by zero.
            Return (From x In lst_FacturaLinea.OrderBy(Function(l) l.vOrdenAdic)
                    Group By x.producto_stk_id, x.producto_id, x.servicio_id, x.gasto_tipo_id, x.promocion_linea_id, x.descripcion, x.cod_bar, x.precio, x.iva Into Group
                    Let cantidad = Group.Sum(Function(l) l.cantidad), bonificacion = Group.Sum(Function(l) l.bonificacion)
                    Select New With {.factura_linea_id = Group.First.id, .factura_id = id, producto_stk_id, producto_id, servicio_id, gasto_tipo_id, promocion_linea_id,
                                     descripcion, .vDescLinea = descripcion, cod_bar, precio, iva, cantidad, .cant = cantidad / 1.0000000000000000000000000000D, bonificacion,
                                     .interes = Group.Sum(Function(l) l.interes), .v_Subtotal = Group.Sum(Function(l) l.v_Subtotal),
                                     .vCantBultos = Group.Sum(Function(l) l.cant_bultos),
                                     .vAdicPorcPromocion = If(cantidad * precio = 0, 0D, Math.Round(bonificacion * 100 / (cantidad * precio), 2)),
                                     Group.First.vUnidad, Group.First.vGastoTipo}).ToList()
        End Function

        Public Function Clone() As factura
            ' A shallow copy: the clone shares the loaded line, tax and payment lists and the
            ' related objects with the original, so changing a list's contents affects both.
            Return DirectCast(MemberwiseClone(), factura)
        End Function

        Public ReadOnly Property v_TotalFacturaBruto As Decimal
            Get
                ' Sums each line's own subtotal; reading it loads the lines if they are not loaded
                ' yet.
                Return lst_FacturaLinea.Sum(Function(x) x.v_Subtotal)
            End Get
        End Property

        Public ReadOnly Property v_TotalImpuestos As Decimal
            Get
                Return lst_FacturaImpuesto.Sum(Function(x) x.importe)
            End Get
        End Property

        ''' <summary>The lines' subtotals plus the invoice's taxes.</summary>
        Public ReadOnly Property v_TotalFactura As Decimal
            Get
                ' Example: lines of 100 and 21 plus taxes of 5 give 126; the lines and the taxes
                ' are each loaded on first use.
                Return v_TotalFacturaBruto + v_TotalImpuestos
            End Get
        End Property

        Public ReadOnly Property vTotalFacturaAFecha As Decimal
            Get
                Return v_TotalFactura
            End Get
        End Property

        Public ReadOnly Property v_SubTotalPreImpreso As Decimal
            Get
                Return v_TotalFacturaBruto
            End Get
        End Property

        Public ReadOnly Property v_TotalBonificacion As Decimal
            Get
                Return lst_FacturaLinea.Sum(Function(x) x.bonificacion)
            End Get
        End Property

        Public ReadOnly Property v_TotalIva As Decimal
            Get
                Return lst_FacturaLinea.Sum(Function(x) x.v_montoIva)
            End Get
        End Property

        Public ReadOnly Property v_TotalIvaBonificacion As Decimal
            Get
                Return lst_FacturaLinea.Sum(Function(x) x.v_iva_bonificacion)
            End Get
        End Property

        Public ReadOnly Property v_TotalSuntuario As Decimal
            Get
                Return lst_FacturaLinea.Sum(Function(x) x.v_montoSuntuario)
            End Get
        End Property

        Public ReadOnly Property v_TotalSuntuarioBonificacion As Decimal
            Get
                Return lst_FacturaLinea.Sum(Function(x) x.v_suntuario_bonificacion)
            End Get
        End Property

        ''' <summary>The net amount of the lines with IVA, negative on a credit note as the journal's tax and total.</summary>
        Public ReadOnly Property vTotalNetoFactura As Decimal
            Get
                ' Only lines with IVA count. From each line's subtotal, its IVA and suntuario
                ' amounts are taken off, and the IVA and suntuario on its discount are added back.
                ' Example: a subtotal of 121 with IVA 21 and no discount gives 100, or -100 on a
                ' NOTA DE CREDITO or NC COMPRA.
                Return If(vEsDevolucion, -1, 1) * lst_FacturaLinea.Where(Function(x) x.iva <> 0).Sum(Function(x) x.v_Subtotal - x.v_montoIva - x.v_montoSuntuario + x.v_iva_bonificacion + x.v_suntuario_bonificacion)
            End Get
        End Property

        ''' <summary>The amount of the lines without IVA.</summary>
        Public ReadOnly Property vTotalExentoFactura As Decimal
            Get
                ' Only lines whose iva is exactly 0. Unlike vTotalNetoFactura, no sign is applied
                ' on credit notes.
                Return lst_FacturaLinea.Where(Function(x) x.iva = 0).Sum(Function(x) x.v_Subtotal)
            End Get
        End Property

        Public ReadOnly Property vTotalNoGravadoFactura As Decimal
            Get
                Return v_TotalImpuestos
            End Get
        End Property

        Public ReadOnly Property vEsDevolucion As Boolean
            Get
                ' NOTA DE DEBITO and ND COMPRA do not count; only the two credit kinds flip the
                ' sign in vTotalNetoFactura.
                Return tipo_factura = "NOTA DE CREDITO" OrElse tipo_factura = "NC COMPRA"
            End Get
        End Property

        Public ReadOnly Property visFcCliente As Boolean
            Get
                ' The same three sale kinds as TiposCliente.
                Return tipo_factura = "VENTA" OrElse tipo_factura = "NOTA DE CREDITO" OrElse tipo_factura = "NOTA DE DEBITO"
            End Get
        End Property

        ''' <summary>FC, NC or ND (purchases: FCC, NCC, NDC).</summary>
        Public ReadOnly Property vAbreviacionTipoFac As String
            Get
                Select Case tipo_factura
                    Case "VENTA" : Return "FC"
                    Case "NOTA DE CREDITO" : Return "NC"
                    Case "NOTA DE DEBITO" : Return "ND"
                    Case "COMPRA" : Return "FCC"
                    Case "NC COMPRA" : Return "NCC"
                    Case "ND COMPRA" : Return "NDC"
                    ' An unknown kind is shown as its full tipo_factura text.
                    Case Else : Return tipo_factura
                End Select
            End Get
        End Property

        Public ReadOnly Property v_PrefijoTipoNro As String
            Get
                Return vAbreviacionTipoFac & " " & tipo & " " & nro_factura
            End Get
        End Property

        ''' <summary>A sale of letter B or T to a client with no tax id counts as to a final consumer.</summary>
        Public ReadOnly Property vConsumidorFinal As Boolean
            Get
                ' Decided only by the letter and an entidad_id of 0, so a B sale to a saved entity
                ' does not count.
                Return (tipo = "B" OrElse tipo = "T") AndAlso entidad_id = 0
            End Get
        End Property

        Public ReadOnly Property vEntidadApeYNom As String
            Get
                ' Queried on each read; a Nothing result gives "".
                Return CStr(If(Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT CONCAT(apellido, ', ', nombre) FROM entidad WHERE id = @p0", entidad_id), ""))
            End Get
        End Property

        Public ReadOnly Property UsuarioNombre As String
            Get
                Return CStr(If(Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT usuario FROM usuario WHERE id = @p0", usuario_id), ""))
            End Get
        End Property

        Public ReadOnly Property v_SucursalNombre As String
            Get
                Return CStr(If(Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT nombre FROM sucursal WHERE id = @p0", sucursal_id), ""))
            End Get
        End Property

        Public ReadOnly Property v_SucursalNombreSimple As String
            Get
                Return v_SucursalNombre
            End Get
        End Property

        ''' <summary>The names of the payments' forms of payment.</summary>
        Public ReadOnly Property vDetalleFormaPago As String
            Get
                ' DISTINCT lists each form's name once, even when that form pays several times.
                Return String.Join(", ", Tabla(ClsVariablesSesion.Instancia.getConn, "SELECT DISTINCT fp.nombre FROM pago p JOIN forma_pago fp ON fp.id = p.forma_pago_id WHERE p.factura_id = @p0", id).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
            End Get
        End Property

        ''' <summary>Each payment as "form: amount".</summary>
        Public ReadOnly Property vDetallePagos As String
            Get
                ' One entry per payment row, each amount with two decimals and the current
                ' culture's decimal separator: cash 100 and card 20.5 give "cash: 100.00, card:
                ' 20.50".
                Return String.Join(", ", Tabla(ClsVariablesSesion.Instancia.getConn, "SELECT fp.nombre, p.importe FROM pago p JOIN forma_pago fp ON fp.id = p.forma_pago_id WHERE p.factura_id = @p0", id).Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString() & ": " & CDec(r(1)).ToString("0.00")))
            End Get
        End Property

        Public ReadOnly Property vDetallePagosAbrev As String
            Get
                Return vDetalleFormaPago
            End Get
        End Property

        ''' <summary>The amount of the payments in current account (forma_pago.tipo CTA CTE).</summary>
        Public ReadOnly Property v_TotalEnCtaCte As Decimal
            Get
                ' Only payments whose form has tipo CTA CTE count; If turns a Nothing result into
                ' 0.
                Return CDec(If(Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT SUM(p.importe) FROM pago p JOIN forma_pago fp ON fp.id = p.forma_pago_id WHERE p.factura_id = @p0 AND fp.tipo = 'CTA CTE'", id), 0D))
            End Get
        End Property

        ''' <summary>The due dates of the current account entries of this invoice's process.</summary>
        Public ReadOnly Property vVencimientoCtaCte As String
            Get
                ' Taken from the journal, not from the invoice's own vencimiento: the debit
                ' entries of its process that have a due date. Each date appears once, in date
                ' order, in the current culture's short date format.
                Return String.Join(", ", Tabla(ClsVariablesSesion.Instancia.getConn, "SELECT DISTINCT l.vencimiento FROM libro_diario l WHERE l.proceso_id = @p0 AND l.vencimiento IS NOT NULL AND l.debe > 0 ORDER BY l.vencimiento", proceso_id).Rows.Cast(Of DataRow).Select(Function(r) CDate(r(0)).ToShortDateString()))
            End Get
        End Property

        ''' <summary>The legend of the invoice's due date, empty without one.</summary>
        Public Function getLeyendaVencimiento() As String
            ' An unset vencimiento equals the Date default, which gives "".
            Return If(vencimiento = Nothing, "", "Vencimiento: " & vencimiento.ToShortDateString())
        End Function

        ''' <summary>The delivery orders of this invoice's lines.</summary>
        Public ReadOnly Property vLstOrdenEntrega As List(Of orden_entrega)
            Get
                ' Walks from this invoice's lines to their delivery-order lines and up to the
                ' orders; DISTINCT keeps an order that covers several lines only once.
                Return Consultar(Of orden_entrega)(ClsVariablesSesion.Instancia.getConn, "SELECT DISTINCT oe.* FROM orden_entrega oe JOIN orden_entrega_linea oel ON oel.orden_entrega_id = oe.id JOIN factura_linea fl ON fl.id = oel.factura_linea_id WHERE fl.factura_id = @p0", id)
            End Get
        End Property

        Public ReadOnly Property vNroOE As String
            Get
                Return String.Join(", ", Tabla(ClsVariablesSesion.Instancia.getConn, "SELECT DISTINCT oe.id FROM orden_entrega oe JOIN orden_entrega_linea oel ON oel.orden_entrega_id = oe.id JOIN factura_linea fl ON fl.id = oel.factura_linea_id WHERE fl.factura_id = @p0", id).Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString()))
            End Get
        End Property

        Public ReadOnly Property v_NroDeOrdenDeEntrega As String
            Get
                Return vNroOE
            End Get
        End Property

        Public ReadOnly Property vNroComprobanteContable As String
            Get
                ' The letter and the full number, without the kind abbreviation that
                ' v_PrefijoTipoNro adds.
                Return tipo & " " & nro_factura
            End Get
        End Property

        ''' <summary>A value of the invoice's additional data: its json, else a joined column of that name.</summary>
        Private Function Adicional(ByVal Nombre As String) As String
            ' The json is parsed as a flat string-to-string map on each call. A key found there
            ' wins over getAdicional, and the key lookup is case-sensitive.
            If Not String.IsNullOrWhiteSpace(json) Then
                Dim Datos = Newtonsoft.Json.JsonConvert.DeserializeObject(Of Dictionary(Of String, String))(json)
                If Datos IsNot Nothing AndAlso Datos.ContainsKey(Nombre) Then Return Datos(Nombre)
            End If
            ' Without json, or without the key in it, the value comes from getAdicional, and
            ' Nothing from there stays Nothing.
            Dim V = getAdicional(Nombre)
            Return If(V Is Nothing, Nothing, V.ToString())
        End Function

        Public ReadOnly Property vPieAdic As String
            Get
                ' The properties that wrap Adicional in If turn a missing value into ""; vFirma
                ' and vIdPagoWebAdic return Nothing instead.
                Return If(Adicional("pie"), "")
            End Get
        End Property

        Public ReadOnly Property vFirma As String
            Get
                Return Adicional("firma")
            End Get
        End Property

        Public ReadOnly Property vAclaracion As String
            Get
                Return If(Adicional("aclaracion"), "")
            End Get
        End Property

        Public ReadOnly Property vIdPagoWebAdic As String
            Get
                Return Adicional("id_pago_web")
            End Get
        End Property

        Public ReadOnly Property v_ComprobantePagoMPQR As String
            Get
                Return If(Adicional("comprobante_pago_mpqr"), "")
            End Get
        End Property

        Public ReadOnly Property vMedioPagoWeb As String
            Get
                Return If(Adicional("medio_pago_web"), "")
            End Get
        End Property

        Public ReadOnly Property vSectorDestino As String
            Get
                Return If(Adicional("sector_destino"), "")
            End Get
        End Property

        Public ReadOnly Property vCaracteristicaPieIdAdic As Integer
            Get
                Dim V = Adicional("caracteristica_pie_id")
                ' CInt of a text that is not a number throws; a missing value gives 0.
                Return If(V Is Nothing, 0, CInt(V))
            End Get
        End Property

        Public ReadOnly Property vRealAdic As Boolean
            Get
                Return real
            End Get
        End Property

        Public ReadOnly Property vMarcaAzul As Boolean
            Get
                ' True for invoices not marked real, the opposite of vRealAdic.
                Return Not real
            End Get
        End Property

        Public Sub FillByfactura(ByVal id As Integer, ByVal Conn As MySqlConnection)
            Dim Dt = Tabla(Conn, "SELECT * FROM factura WHERE id = @p0", id)
            ' With no row for id, this instance keeps its values; the id argument shadows the
            ' property of the same name.
            If Dt.Rows.Count > 0 Then Cargar(Dt.Rows(0), Me)
        End Sub

        Public Shared Function FillListByIds(ByVal ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of factura)
            ' Ordered by date and then by id, so invoices with the same date keep id order.
            Return Consultar(Of factura)(Conn, "SELECT * FROM factura WHERE id IN (@p0) ORDER BY fecha, id", ids)
        End Function

        Public Shared Function FillListByProcesoIds(ByVal ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of factura)
            Return Consultar(Of factura)(Conn, "SELECT * FROM factura WHERE proceso_id IN (@p0) ORDER BY fecha, id", ids)
        End Function

        ''' <summary>The invoices voided by the given processes.</summary>
        Public Shared Function FillListByProcesoAnuladoIds(ByVal ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of factura)
            ' anulado holds the voiding process's id, so this finds what those processes voided.
            Return Consultar(Of factura)(Conn, "SELECT * FROM factura WHERE anulado IN (@p0) ORDER BY fecha, id", ids)
        End Function

        Public Shared Function FillList(ByVal Conn As MySqlConnection, ByVal Filtro As String, ByVal Orden As String) As List(Of factura)
            ' Filtro and Orden are inserted as written after WHERE and ORDER BY, so they must name
            ' columns through the alias i. Empty text leaves the clause out.
            Return Consultar(Of factura)(Conn, "SELECT i.* FROM factura i" & If(Filtro <> "", " WHERE " & Filtro, "") & If(Orden <> "", " ORDER BY " & Orden, ""))
        End Function

        ''' <summary>" AND [NOT] alias.conciliado" for "SI" / "NO" (also True / False, 1 / 0); nothing for any other value.</summary>
        Friend Shared Function FiltroConciliado(ByVal conciliados As String, ByVal Alias_ As String) As String
            ' Trim and ToUpper let " si " or "true" match. Nothing and "AMBOS" add no condition,
            ' so both conciliated and unconciliated invoices are kept.
            Select Case If(conciliados, "").Trim().ToUpper()
                Case "SI", "TRUE", "1" : Return " AND " & Alias_ & ".conciliado"
                Case "NO", "FALSE", "0" : Return " AND NOT " & Alias_ & ".conciliado"
                Case Else : Return ""
            End Select
        End Function

        ''' <summary>
        ''' The kinds that tipoEntidad CLIENTE and PROVEEDOR select; the category and purchase
        ''' queries use them too.
        ''' </summary>
        Private Shared ReadOnly TiposCliente As String() = {"VENTA", "NOTA DE CREDITO", "NOTA DE DEBITO"}
        Private Shared ReadOnly TiposProveedor As String() = {"COMPRA", "NC COMPRA", "ND COMPRA"}

        ''' <summary>
        ''' The invoices between the dates (whole days unless filtrarPorHora) of a kind (tipo_factura, ""
        ''' all), of an entity (0: all), of the branch sucursal_id (left out: the session's; 0, "(TODAS)": all) unless
        ''' todasSucursales, of clients ("CLIENTE") or suppliers ("PROVEEDOR") or both (""), of a seller (0:
        ''' all), conciliated "SI" / "NO" / "AMBOS", credit notes unless Not conNotasCredito, real (Nothing:
        ''' both), and of a cash register (0: all). The other arguments are taken and not used.
        ''' </summary>
        Public Shared Function FillListByParameters(ByVal Conn As MySqlConnection, Optional ByVal tipo_factura As String = "", Optional ByVal desde As Date = Nothing, Optional ByVal hasta As Date = Nothing, Optional ByVal entidad_id As Integer = 0,
                                                    Optional ByVal todasSucursales As Boolean = False, Optional ByVal tipoEntidad As String = "", Optional ByVal usuario_id As Integer = 0, Optional ByVal conciliados As String = "AMBOS",
                                                    Optional ByVal conNotasCredito As Boolean = True, Optional ByVal sucursal_id As Integer = -1, Optional ByVal p11 As Integer = 0, Optional ByVal real As Boolean? = Nothing,
                                                    Optional ByVal p13 As Integer = 0, Optional ByVal p14 As Integer = 0, Optional ByVal filtrarPorHora As Boolean = False, Optional ByVal p16 As Integer = 0, Optional ByVal p17 As Integer = 0,
                                                    Optional ByVal p18 As Object = Nothing, Optional ByVal caja_id As Integer = 0, Optional ByVal p20 As Boolean = False, Optional ByVal p21 As Boolean = False, Optional ByVal p22 As Object = Nothing,
                                                    Optional ByVal p23 As Object = Nothing, Optional ByVal p24 As Object = Nothing, Optional ByVal p25 As Object = Nothing, Optional ByVal p26 As Object = Nothing, Optional ByVal p27 As Object = Nothing) As List(Of factura)
            If Not filtrarPorHora Then
                ' Whole days: a hasta at any time of day becomes 23:59:59 of that day, so BETWEEN
                ' covers the whole day. With filtrarPorHora the given times are used as they are.
                desde = desde.Date
                hasta = hasta.Date.AddDays(1).AddSeconds(-1)
            End If
            ' @p0 and @p1 are the dates. Each Igual below appends its value and takes the next
            ' index, so the order of these calls and the placeholders always agree.
            Dim Valores As New List(Of Object) From {desde, hasta}
            Dim Sql = "SELECT f.* FROM factura f WHERE f.fecha BETWEEN @p0 AND @p1"
            Sql &= Igual("f.tipo_factura", tipo_factura, tipo_factura <> "", Valores)
            Sql &= Igual("f.entidad_id", entidad_id, entidad_id > 0, Valores)
            ' Example: sucursal_id left at -1 filters by the session's branch, 5 filters by branch
            ' 5, and 0 or todasSucursales adds no branch condition.
            If Not todasSucursales AndAlso sucursal_id <> 0 Then Sql &= Igual("f.sucursal_id", If(sucursal_id > 0, sucursal_id, SucursalSesion()), True, Valores)
            Select Case If(tipoEntidad, "").ToUpper()
                ' Kind filters combine: tipo_factura VENTA with tipoEntidad PROVEEDOR matches
                ' nothing, since both conditions must hold.
                Case "CLIENTE" : Sql &= Igual("f.tipo_factura", TiposCliente.ToList(), True, Valores, " IN ")
                Case "PROVEEDOR" : Sql &= Igual("f.tipo_factura", TiposProveedor.ToList(), True, Valores, " IN ")
            End Select
            Sql &= Igual("f.usuario_id", usuario_id, usuario_id > 0, Valores)
            ' FiltroConciliado and the real test add literal SQL and no value, so they do not
            ' shift the placeholder numbering.
            Sql &= FiltroConciliado(conciliados, "f")
            ' Only sale credit notes are left out; NC COMPRA stays in.
            If Not conNotasCredito Then Sql &= " AND f.tipo_factura <> 'NOTA DE CREDITO'"
            ' The column is backquoted because REAL is a reserved word in MySQL.
            If real.HasValue Then Sql &= If(real.Value, " AND f.`real`", " AND NOT f.`real`")
            Sql &= Igual("f.caja_id", caja_id, caja_id > 0, Valores)
            Return Consultar(Of factura)(Conn, Sql & " ORDER BY f.fecha, f.id", Valores.ToArray())
        End Function

        ''' <summary>
        ''' The invoices between the dates of the kinds in tipos (none: all), of an entity, a branch and a
        ''' seller (Nothing or 0: all), conciliated "SI" / "NO" (any other value: both) and of the sellers in
        ''' usuarios (none: all). The other arguments are taken and not used.
        ''' </summary>
        Public Shared Function FillListByParameters(ByVal Conn As MySqlConnection, ByVal desde As Date, ByVal hasta As Date, ByVal entidad_id As Integer?, ByVal tipos As List(Of String),
                                                    Optional ByVal sucursal_id As Integer? = Nothing, Optional ByVal p6 As Integer? = Nothing, Optional ByVal usuario_id As Integer? = Nothing, Optional ByVal p8 As Integer? = Nothing,
                                                    Optional ByVal p9 As Boolean? = Nothing, Optional ByVal p10 As Object = Nothing, Optional ByVal p11 As Object = Nothing, Optional ByVal p12 As Object = Nothing,
                                                    Optional ByVal conciliados As String = Nothing, Optional ByVal p14 As Object = Nothing, Optional ByVal p15 As Object = Nothing, Optional ByVal p16 As Object = Nothing,
                                                    Optional ByVal usuarios As List(Of Integer) = Nothing) As List(Of factura)
            Dim Valores As New List(Of Object) From {desde, hasta}
            Dim Sql = "SELECT f.* FROM factura f WHERE f.fecha BETWEEN @p0 AND @p1"
            ' A Nothing or empty tipos list adds no condition; a non-empty list becomes IN (@pN)
            ' with the whole list as a single value.
            Sql &= Igual("f.tipo_factura", tipos, tipos IsNot Nothing AndAlso tipos.Count > 0, Valores, " IN ")
            ' GetValueOrDefault turns Nothing into 0, so Nothing and 0 both mean no filter here
            ' and in the two lines below.
            Sql &= Igual("f.entidad_id", entidad_id, entidad_id.GetValueOrDefault > 0, Valores)
            Sql &= Igual("f.sucursal_id", sucursal_id, sucursal_id.GetValueOrDefault > 0, Valores)
            Sql &= Igual("f.usuario_id", usuario_id, usuario_id.GetValueOrDefault > 0, Valores)
            ' In this overload "0" means both: it skips FiltroConciliado, which would read "0" as
            ' not conciliated. Nothing passes this test, and FiltroConciliado adds nothing for
            ' Nothing.
            If conciliados <> "0" Then Sql &= FiltroConciliado(conciliados, "f")
            ' Applied together with usuario_id, so both conditions must hold when both are given.
            Sql &= Igual("f.usuario_id", usuarios, usuarios IsNot Nothing AndAlso usuarios.Count > 0, Valores, " IN ")
            Return Consultar(Of factura)(Conn, Sql & " ORDER BY f.fecha, f.id", Valores.ToArray())
        End Function

        Public Shared Function FillListByParametersListaUsuarios(ByVal Conn As MySqlConnection, ByVal desde As Date, ByVal hasta As Date, Optional ByVal entidad_id As Integer? = Nothing, Optional ByVal tipos As List(Of String) = Nothing,
                                                    Optional ByVal sucursal_id As Integer? = Nothing, Optional ByVal p6 As Integer? = Nothing, Optional ByVal usuario_id As Integer? = Nothing, Optional ByVal p8 As Integer? = Nothing,
                                                    Optional ByVal p9 As Boolean? = Nothing, Optional ByVal p10 As Object = Nothing, Optional ByVal p11 As Object = Nothing, Optional ByVal p12 As Object = Nothing,
                                                    Optional ByVal conciliados As String = Nothing, Optional ByVal p14 As Object = Nothing, Optional ByVal p15 As Object = Nothing, Optional ByVal p16 As Object = Nothing,
                                                    Optional ByVal usuarios As List(Of Integer) = Nothing) As List(Of factura)
            ' Passes every argument unchanged to the second FillListByParameters.
            Return FillListByParameters(Conn, desde, hasta, entidad_id, tipos, sucursal_id, p6, usuario_id, p8, p9, p10, p11, p12, conciliados, p14, p15, p16, usuarios)
        End Function

        ''' <summary>The purchases (COMPRA, NC COMPRA, ND COMPRA) between the dates, conciliated "SI" / "NO" / "AMBOS", of the session company's branches or all, of suppliers of a province (0: all) and real (Nothing: both).</summary>
        Public Shared Function FillListByCompras(ByVal desde As Date, ByVal hasta As Date, ByVal conciliados As String, ByVal todasSucursales As Boolean, ByVal provincia_id As Integer, ByVal real As Boolean?) As List(Of factura)
            ' Whole days, as in FillListByParameters; this query runs on the session's connection,
            ' since none is passed in.
            Dim Valores As New List(Of Object) From {desde.Date, hasta.Date.AddDays(1).AddSeconds(-1)}
            Dim Sql = "SELECT f.* FROM factura f WHERE f.fecha BETWEEN @p0 AND @p1"
            Sql &= Igual("f.tipo_factura", TiposProveedor.ToList(), True, Valores, " IN ")
            ' The province comes from the supplier entity's town through a subquery. An entity
            ' without a town gives NULL, which equals no provincia_id, so its invoices drop out
            ' when a province is given.
            Sql &= Igual("(SELECT l.provincia_id FROM entidad e JOIN localidad l ON l.id = e.localidad_id WHERE e.id = f.entidad_id)", provincia_id, provincia_id > 0, Valores)
            ' Without todasSucursales, only the session's own branch (SucursalSesion) is kept.
            If Not todasSucursales Then Sql &= Igual("f.sucursal_id", SucursalSesion(), True, Valores)
            Sql &= FiltroConciliado(conciliados, "f")
            If real.HasValue Then Sql &= If(real.Value, " AND f.`real`", " AND NOT f.`real`")
            Return Consultar(Of factura)(ClsVariablesSesion.Instancia.getConn, Sql & " ORDER BY f.fecha, f.id", Valores.ToArray())
        End Function

        ''' <summary>The sales (VENTA, NOTA DE CREDITO, NOTA DE DEBITO) between the dates to clients of a category (cliente_cliente_cat), conciliated "SI" / "NO" / "AMBOS".</summary>
        Public Shared Function FillListByClienteCategoria(ByVal desde As Date, ByVal hasta As Date, ByVal cliente_categoria_id As Integer, ByVal conciliados As String, ByVal Conn As MySqlConnection) As List(Of factura)
            ' The values are positional: the dates, then the client kinds for IN (@p2), then the
            ' category for @p3. The conciliated filter adds no value.
            Dim Valores As New List(Of Object) From {desde.Date, hasta.Date.AddDays(1).AddSeconds(-1), TiposCliente.ToList(), cliente_categoria_id}
            Dim Sql = "SELECT f.* FROM factura f WHERE f.fecha BETWEEN @p0 AND @p1 AND f.tipo_factura IN (@p2)" &
                " AND f.entidad_id IN (SELECT c.entidad_id FROM cliente c JOIN cliente_cliente_cat ccc ON ccc.cliente_id = c.id WHERE ccc.cliente_categoria_id = @p3)" &
                FiltroConciliado(conciliados, "f")
            Return Consultar(Of factura)(Conn, Sql & " ORDER BY f.fecha, f.id", Valores.ToArray())
        End Function

        ''' <summary>The sales between the dates with a line of a product that the delivery orders (orden_entrega_linea) have not covered in full.</summary>
        Public Shared Function FillListByOEPendientes(ByVal Conn As MySqlConnection, ByVal desde As Date, ByVal hasta As Date) As List(Of factura)
            ' A line counts when it has a product and its quantity exceeds the sum of its
            ' delivery-order lines; IFNULL makes a line without orders compare against 0. Example:
            ' a line of 5 with orders totalling 3 keeps the sale, while orders totalling 5 do not.
            ' Voided sales are left out.
            Return Consultar(Of factura)(Conn, "SELECT f.* FROM factura f WHERE f.tipo_factura = 'VENTA' AND f.anulado = 0 AND f.fecha BETWEEN @p0 AND @p1" &
                " AND EXISTS (SELECT 1 FROM factura_linea fl WHERE fl.factura_id = f.id AND (fl.producto_stk_id > 0 OR fl.producto_id > 0)" &
                " AND fl.cantidad > (SELECT IFNULL(SUM(oel.cantidad), 0) FROM orden_entrega_linea oel WHERE oel.factura_linea_id = fl.id))" &
                " ORDER BY f.fecha, f.id", desde.Date, hasta.Date.AddDays(1).AddSeconds(-1))
        End Function

        ''' <summary>The sales between the dates with a line of one of the promotion lines, of the sellers (none: all) and branches (none: all), conciliated "SI" / "NO" / "AMBOS".</summary>
        Public Shared Function FillListByPromocionLineas(ByVal Conn As MySqlConnection, ByVal desde As Date, ByVal hasta As Date, ByVal promocion_linea_ids As List(Of Integer), ByVal usuario_ids As List(Of Integer), ByVal sucursal_ids As List(Of Integer), ByVal conciliados As String) As List(Of factura)
            ' promocion_linea_ids is not checked and always takes @p2, so the seller and branch
            ' filters continue from @p3.
            Dim Valores As New List(Of Object) From {desde.Date, hasta.Date.AddDays(1).AddSeconds(-1), promocion_linea_ids}
            Dim Sql = "SELECT f.* FROM factura f WHERE f.fecha BETWEEN @p0 AND @p1 AND EXISTS (SELECT 1 FROM factura_linea fl WHERE fl.factura_id = f.id AND fl.promocion_linea_id IN (@p2))"
            Sql &= Igual("f.usuario_id", usuario_ids, usuario_ids IsNot Nothing AndAlso usuario_ids.Count > 0, Valores, " IN ")
            Sql &= Igual("f.sucursal_id", sucursal_ids, sucursal_ids IsNot Nothing AndAlso sucursal_ids.Count > 0, Valores, " IN ")
            Sql &= FiltroConciliado(conciliados, "f")
            Return Consultar(Of factura)(Conn, Sql & " ORDER BY f.fecha, f.id", Valores.ToArray())
        End Function

        ''' <summary>For each client with a sale of the branch between the dates, its last sale in that range.</summary>
        Public Shared Function FillListByUltimaVentaCliente(ByVal desde As Date, ByVal hasta As Date, ByVal sucursal_id As Integer, ByVal Conn As MySqlConnection) As List(Of factura)
            ' The inner query finds each client's latest VENTA date in the range. Joining back on
            ' that date returns every sale of the client at that exact moment, so two sales with
            ' the same fecha both appear.
            Return Consultar(Of factura)(Conn, "SELECT f.* FROM factura f JOIN (SELECT entidad_id, MAX(fecha) AS fecha FROM factura WHERE tipo_factura = 'VENTA' AND anulado = 0 AND sucursal_id = @p2 AND fecha BETWEEN @p0 AND @p1 GROUP BY entidad_id) u" &
                " ON u.entidad_id = f.entidad_id AND u.fecha = f.fecha WHERE f.tipo_factura = 'VENTA' AND f.anulado = 0 AND f.sucursal_id = @p2 ORDER BY f.fecha, f.id", desde.Date, hasta.Date.AddDays(1).AddSeconds(-1), sucursal_id)
        End Function

        ''' <summary>The last sale of each of the client branches.</summary>
        Public Shared Function getLastByClienteSucursalIds(ByVal ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of factura)
            ' Uses the same join as above without a date range: each client branch's sales at its
            ' latest fecha, more than one when dates tie. Rows come unordered.
            Return Consultar(Of factura)(Conn, "SELECT f.* FROM factura f JOIN (SELECT cliente_sucursal_id, MAX(fecha) AS fecha FROM factura WHERE tipo_factura = 'VENTA' AND anulado = 0 AND cliente_sucursal_id IN (@p0) GROUP BY cliente_sucursal_id) u" &
                " ON u.cliente_sucursal_id = f.cliente_sucursal_id AND u.fecha = f.fecha WHERE f.tipo_factura = 'VENTA' AND f.anulado = 0", ids)
        End Function

        ''' <summary>Links the invoices with their lines (loaded when lstLineas is Nothing and cargarLineas) and returns the invoices.</summary>
        Public Shared Function CargarRelaciones(ByVal lstFacturas As List(Of factura), Optional ByRef lstLineas As List(Of factura_linea) = Nothing, Optional ByVal cargarLineas As Boolean = True) As List(Of factura)
            ' Only the distinct ids go to a single query. With cargarLineas False and no lstLineas
            ' nothing is loaded, and each invoice's lines stay as they were.
            If lstLineas Is Nothing AndAlso cargarLineas Then lstLineas = modEntities.factura_linea.FillListByFacturaIDS(lstFacturas.Select(Function(f) f.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            If lstLineas IsNot Nothing Then
                For Each f In lstFacturas
                    Dim fc = f
                    ' Each invoice gets its matching lines. An invoice without lines gets an empty
                    ' list, which is not Nothing, so its lazy getter will not query again. The
                    ' list loaded above reaches the caller through ByRef.
                    f.lst_FacturaLinea = lstLineas.FindAll(Function(x) x.factura_id = fc.id)
                    ' Done after assignment because the lst_FacturaLinea setter does not link
                    ' lines back to their invoice.
                    f.lst_FacturaLinea.ForEach(Sub(x) x.Factura = fc)
                Next
            End If
            Return lstFacturas
        End Function

        ''' <summary>" AND Columna = @pN" (or " IN (@pN)") with Valor added to Valores, when Aplica.</summary>
        Friend Shared Function Igual(ByVal Columna As String, ByVal Valor As Object, ByVal Aplica As Boolean, ByVal Valores As List(Of Object), Optional ByVal Operador As String = " = ") As String
            If Not Aplica Then Return ""
            ' Adding the value first makes Valores.Count - 1 its index, so the placeholder always
            ' names it. Example: with desde and hasta already in, the first applied filter becomes
            ' @p2 and the next one @p3.
            Valores.Add(Valor)
            ' Any other Operador, such as " > ", is placed between the column and the placeholder
            ' as given.
            Return " AND " & Columna & If(Operador = " IN ", " IN (@p" & (Valores.Count - 1) & ")", Operador & "@p" & (Valores.Count - 1))
        End Function

        ''' <summary>The id of the session's branch.</summary>
        Friend Shared Function SucursalSesion() As Integer
            ' Read from the session on each call; FillListByParameters and FillListByCompras both
            ' use it.
            Return ClsVariablesSesion.Instancia.Sucursal.id
        End Function

        ''' <summary>The condition of sale printed on the voucher (adicional condicion_venta).</summary>
        Public ReadOnly Property vCondicionVentaAdic As String
            Get
                Return If(Adicional("condicion_venta"), "")
            End Get
        End Property

        ''' <summary>The client's branch the voucher goes to (adicional cliente_sucursal_id, else cliente_sucursal_id).</summary>
        Public ReadOnly Property vIdClienteSucAdic As Integer
            Get
                Dim V = Adicional("cliente_sucursal_id")
                ' Val reads a leading number and gives 0 for text without one, so "12abc" gives 12
                ' and "abc" gives 0. A missing value falls back to the column.
                Return If(V Is Nothing, cliente_sucursal_id, CInt(Val(V)))
            End Get
        End Property

        ''' <summary>The kind and letter of the document, e.g. "FC A".</summary>
        Public ReadOnly Property v_TipoComprobante As String
            Get
                ' Trimmed, so an empty letter gives "FC" rather than "FC ".
                Return (vAbreviacionTipoFac & " " & tipo).Trim
            End Get
        End Property

    End Class

End Namespace
