' Builds a stock-movement report for a date range from two sources, movements of single stock
' units and movements of product quantities, and binds both to one crosstab. CargarDatos loads the
' two lists into the class fields and attaches their invoices, work-order lines, delivery notes
' and production orders. It links each stock-unit movement to the one before it and turns both
' lists into FilaMovimiento rows of identical shape. Unless a deposit object is passed,
' AgregarParametrosYFiltros then adds report parameters and crosstab filters built from the loaded
' data. At render time the ItemDataBinding handler rebuilds the crosstab sortings from those
' parameters.
Option Compare Text

Imports System.ComponentModel
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities
Imports modEntidad
Imports modFunciones
Imports MySql.Data.MySqlClient

Partial Public Class rptMovimientosProductos
    ''' <summary>
    ''' Stock-unit movements, filled by CargarDatos and read again by AgregarParametrosYFiltros to
    ''' collect the movement states offered as parameter values.
    ''' </summary>
    Private LstMPs As New List(Of oMovimiento)
    ''' <summary>
    ''' Quantity movements. They are filled and read the same way as LstMPs, and their states are
    ''' merged into the same parameter list.
    ''' </summary>
    Private lstMPc As New List(Of modEntities.movimiento_cantidad)

    ''' <summary>
    ''' Assigned only inside AgregarParametrosYFiltros, so these stay Nothing when CargarDatos is
    ''' given a deposit object.
    ''' </summary>
    Private PARAMETRO_TIPO_MOVIMIENTO As ReportParameter
    Private PARAMETRO_COMPROBANTE As ReportParameter
    Private PARAMETRO_CRITERIO_ORDENAMIENTO As ReportParameter
    Private PARAMETRO_ORDEN As ReportParameter

    ''' <summary>
    ''' Display-name/value pair used as the AvailableValues source of every report parameter. The
    ''' value is a string even where a numeric state id is stored in it.
    ''' </summary>
    Private Class ordenamiento
        Property nombre As String
        Property valor As String
    End Class
    ''' <summary>A movement as read: a stock unit's or a quantity's, with the movement before it.</summary>
    Private Class FilaMovimientoConAnterior(Of T1, T2, T3, T4, T5, T6, T7, T8, T9, T10, T11, T12, T13, T14, T15, T16, T17)
        Property cantidad As T1
        Property movimiento_id As T2
        Property v_Usuario As T3
        Property origen As T4
        Property destino As T5
        Property fechahora As T6
        Property mov_estado As T7
        Property cod_bar As T8
        Property descripcion As T9
        Property v_Deposito As T10
        Property movimiento_estado_id As T11
        Property producto_stk_id As T12
        Property vComprobante As T13
        ''' <summary>
        ''' Typed as movimiento for stock-unit rows and as movimiento_cantidad for quantity rows.
        ''' Only its deposit is carried on into FilaMovimiento.
        ''' </summary>
        Property MovAnterior As T14
        Property efecto As T15
        Property tipoComprobante As T16
        Property producto_id As T17
        Sub New(cantidad As T1, movimiento_id As T2, v_Usuario As T3, origen As T4, destino As T5, fechahora As T6, mov_estado As T7, cod_bar As T8, descripcion As T9, v_Deposito As T10, movimiento_estado_id As T11, producto_stk_id As T12, vComprobante As T13, MovAnterior As T14, efecto As T15, tipoComprobante As T16, producto_id As T17)
            Me.cantidad = cantidad
            Me.movimiento_id = movimiento_id
            Me.v_Usuario = v_Usuario
            Me.origen = origen
            Me.destino = destino
            Me.fechahora = fechahora
            Me.mov_estado = mov_estado
            Me.cod_bar = cod_bar
            Me.descripcion = descripcion
            Me.v_Deposito = v_Deposito
            Me.movimiento_estado_id = movimiento_estado_id
            Me.producto_stk_id = producto_stk_id
            Me.vComprobante = vComprobante
            Me.MovAnterior = MovAnterior
            Me.efecto = efecto
            Me.tipoComprobante = tipoComprobante
            Me.producto_id = producto_id
        End Sub
    End Class
    ''' <summary>A row of the crosstab.</summary>
    Private Class FilaMovimiento(Of T1, T2, T3, T4, T5, T6, T7, T8, T9, T10, T11, T12, T13, T14, T15, T16, T17)
        Property cantidad As T1
        Property efecto As T2
        Property movimiento_id As T3
        Property v_Usuario As T4
        Property origen As T5
        Property destino As T6
        Property fechahora As T7
        Property mov_estado As T8
        Property cod_bar As T9
        Property descripcion As T10
        Property v_Deposito As T11
        Property movimiento_estado_id As T12
        Property producto_stk_id As T13
        Property vComprobante As T14
        ''' <summary>
        ''' Deposit the unit was in before this movement; empty when unknown or when the earlier
        ''' movement was an egress.
        ''' </summary>
        Property vDepAnterior As T15
        Property tipoComprobante As T16
        Property producto_id As T17
        Sub New(cantidad As T1, efecto As T2, movimiento_id As T3, v_Usuario As T4, origen As T5, destino As T6, fechahora As T7, mov_estado As T8, cod_bar As T9, descripcion As T10, v_Deposito As T11, movimiento_estado_id As T12, producto_stk_id As T13, vComprobante As T14, vDepAnterior As T15, tipoComprobante As T16, producto_id As T17)
            Me.cantidad = cantidad
            Me.efecto = efecto
            Me.movimiento_id = movimiento_id
            Me.v_Usuario = v_Usuario
            Me.origen = origen
            Me.destino = destino
            Me.fechahora = fechahora
            Me.mov_estado = mov_estado
            Me.cod_bar = cod_bar
            Me.descripcion = descripcion
            Me.v_Deposito = v_Deposito
            Me.movimiento_estado_id = movimiento_estado_id
            Me.producto_stk_id = producto_stk_id
            Me.vComprobante = vComprobante
            Me.vDepAnterior = vDepAnterior
            Me.tipoComprobante = tipoComprobante
            Me.producto_id = producto_id
        End Sub
    End Class
#Region "Constructores"
    Public Sub New()
        ' Required for telerik Reporting designer support
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Stores the session into the shared instance that CargarDatos reads for branch data, the
    ''' current date and every database connection, so this overload (or an equivalent assignment)
    ''' must run before CargarDatos.
    ''' </summary>
    Sub New(ByVal ClsVarSesion As modEntities.ClsVariablesSesion)
        ' Required for telerik Reporting designer support
        InitializeComponent()
        modEntities.ClsVariablesSesion.Instancia = ClsVarSesion
    End Sub
#End Region

    ''' <summary>
    ''' Loads and shapes all report data. A product with id &gt; 0 takes precedence over a deposit
    ''' with id &gt; 0; with neither, every movement of the branch in the range is loaded. The
    ''' crosstab's data source is assigned last, after its groupings and filters have been adjusted.
    ''' </summary>
    Public Sub CargarDatos(ByVal desde As DateTime, ByVal hasta As DateTime,
                           Optional ByVal Prod As modEntities.producto = Nothing,
                           Optional ByVal Dep As modEntities.deposito = Nothing)
        ' Header logo, print date and subtitle all come from the session's branch, so a missing
        ' session instance fails here first.
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        txtFecha.Value = "Fecha de Impresión :" + ClsVariablesSesion.Instancia.FechaHoy.ToShortDateString
        txtSubtitulo.Value = ClsVariablesSesion.Instancia.Sucursal.v_EmpresaSucursal + vbNewLine + "Desde: " + desde.ToShortDateString + " Hasta: " + hasta.ToShortDateString + vbNewLine
        Me.Name = "Movimientos Productos " + ClsVariablesSesion.Instancia.Sucursal.v_EmpresaSucursal
        Dim ids_deposito As String = ""
        ' Only when no deposit (or deposit id 0) is given are the branch's deposit ids passed to
        ' the quantity query; with a real deposit the string stays empty and the deposit id is
        ' passed positionally instead.
        If Dep Is Nothing OrElse Dep.id = 0 Then
            ids_deposito = ClsVariablesSesion.Instancia.Sucursal.StringIdsDeposito
        End If

        Dim c As New List(Of modEntities.producto_stk)
        Dim Prods As New List(Of modEntities.producto)

        If Prod IsNot Nothing AndAlso Prod.id > 0 Then
            LstMPs = oMovimiento.FillMovimientosByFecha(desde, hasta, ClsVariablesSesion.Instancia.Sucursal.id, Prod.id, 0, True)
            lstMPc = modEntities.movimiento_cantidad.FillListByParameters(Prod.id, desde, hasta, 0, 0, "", "", ids_deposito)
            Me.Name &= " por producto"
            txtSubtitulo.Value &= vbNewLine + Prod.descripcion

            ' In the product view, row groups keyed on producto_stk_id are regrouped by
            ' movimiento_id, so each movement forms its own row group instead of one group per
            ' stock unit. The deposit view keeps the designer's grouping.
            For Each tg In Crosstab1.RowGroups
                For Each Grp In tg.Groupings
                    If Grp.Expression.Contains("producto_stk_id") Then
                        Grp.Expression = "=movimiento_id"
                    End If
                Next
            Next

        ElseIf Dep IsNot Nothing AndAlso Dep.id > 0 Then
            LstMPs = oMovimiento.FillMovimientosByFecha(desde, hasta, ClsVariablesSesion.Instancia.Sucursal.id, 0, Dep.id, True)
            lstMPc = modEntities.movimiento_cantidad.FillListByParameters(0, desde, hasta, 0, Dep.id, "", "", ids_deposito)
            Me.Name &= " por deposito"
            txtSubtitulo.Value &= vbNewLine + Dep.v_NombreDesc
        Else
            LstMPs = oMovimiento.FillMovimientosByFecha(desde, hasta, ClsVariablesSesion.Instancia.Sucursal.id, 0, 0, True)
            lstMPc = modEntities.movimiento_cantidad.FillListByParameters(0, desde, hasta, 0, 0, "", "", ids_deposito)
            Me.Name &= " por fecha"

            ' Same regrouping as in the product branch, applied to the unfiltered view.
            For Each tg In Crosstab1.RowGroups
                For Each Grp In tg.Groupings
                    If Grp.Expression.Contains("producto_stk_id") Then
                        Grp.Expression = "=movimiento_id"
                    End If
                Next
            Next
        End If

        ' Stock units are loaded for the distinct ids in LstMPs and products for the distinct ids
        ' in lstMPc. Both lists later act as inner-join partners, so a movement whose unit or
        ' product is not returned here drops out of the report.
        c = modEntities.producto_stk.FillListByIds(LstMPs.Select(Function(m) m.producto_stk_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
        Prods = modEntities.producto.FillListByIds(lstMPc.Select(Function(x) x.producto_id).Distinct.ToList(), ClsVariablesSesion.Instancia.getConn, Nothing)

        Dim Fcs As New List(Of modEntities.factura)
        Dim Ols As New List(Of modEntities.orden_linea)
        Dim Rms As New List(Of modEntities.remito)
        Dim Ents As New List(Of modEntities.entidad)

        ' Earlier movements for the loaded stock units, used only as a fallback when no earlier
        ' movement exists inside LstMPs itself.
        Dim MovSinFiltrosAnt As List(Of oMovimiento) = oMovimiento.FillMovimientosAnterior(desde, c.Select(Function(x) x.id).ToList, ClsVariablesSesion.Instancia.getConn)
        With LstMPs
            ' Invoices are loaded first so their entity ids can drive the entity query; each
            ' invoice then gets its entity object attached.
            Fcs = modEntities.factura.FillListByIds(.Select(Function(m) m.factura_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            Ents = modEntities.entidad.FillListByEntidadIds(Fcs.Select(Function(f) f.entidad_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            For Each f In Fcs
                f.Entidad = Ents.Find(Function(x) x.id = f.entidad_id)
            Next
            Ols = modEntities.orden_linea.FillListByIds(.Select(Function(m) m.orden_linea_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            Rms = modEntities.remito.FillListByIds(.Select(Function(m) m.remito_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)

            ' Each link is either the loaded object or, when the id is 0, a new empty object.
            ' Later property reads on an unlinked movement then see empty values instead of
            ' Nothing.
            For Each mp In LstMPs
                If mp.factura_id > 0 Then
                    mp.Factura = Fcs.Find(Function(x) x.id = mp.factura_id)
                Else
                    mp.Factura = New modEntities.factura
                End If
                If mp.orden_linea_id > 0 Then
                    mp.Orden_linea = Ols.Find(Function(x) x.id = mp.orden_linea_id)
                Else
                    mp.Orden_linea = New modEntities.orden_linea
                End If
                If mp.remito_id > 0 Then
                    mp.Remito = Rms.Find(Function(x) x.id = mp.remito_id)
                Else
                    mp.Remito = New modEntities.remito
                End If
                ' Sorting descending by time makes Find return the latest movement of the same
                ' stock unit strictly before this one. Example: unit 7 moved at 10:00 and 12:00 in
                ' range; the 12:00 row gets the 10:00 movement, while the 10:00 row finds nothing
                ' here and falls back to MovSinFiltrosAnt.
                Dim MovAnt As oMovimiento = LstMPs.OrderByDescending(Function(x) x.fechahora).ToList.Find(
                    Function(x) x.producto_stk_id = mp.producto_stk_id And x.fechahora < mp.fechahora)
                If MovAnt IsNot Nothing Then
                    mp.vMovimientoAnterior = MovAnt
                Else
                    ' That fallback list is searched in the order it was returned, and the first
                    ' match of the same unit with an earlier time wins. If neither search matches,
                    ' vMovimientoAnterior is left as it was.
                    MovAnt = MovSinFiltrosAnt.Find(
                    Function(x) x.producto_stk_id = mp.producto_stk_id And x.fechahora < mp.fechahora)
                    If MovAnt IsNot Nothing Then
                        mp.vMovimientoAnterior = MovAnt
                    End If
                End If
            Next
        End With
        ' The lookup lists are reset and reused for the quantity movements. Unlike the stock-unit
        ' block, ids are filtered to > 0 before each query, and production orders are resolved as
        ' well.
        Fcs = New List(Of modEntities.factura)
        Ols = New List(Of modEntities.orden_linea)
        Rms = New List(Of modEntities.remito)
        Ents = New List(Of modEntities.entidad)
        Dim orp As New List(Of modEntities.orden_produccion)
        With lstMPc
            Fcs = modEntities.factura.FillListByIds(.FindAll(Function(x) x.factura_id > 0).Select(Function(x) x.factura_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            Ents = modEntities.entidad.FillListByEntidadIds(Fcs.Select(Function(f) f.entidad_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            For Each f In Fcs
                f.Entidad = Ents.Find(Function(x) x.id = f.entidad_id)
            Next

            Ols = modEntities.orden_linea.FillListByIds(lstMPc.FindAll(Function(x) x.orden_linea_id > 0).Select(Function(x) x.orden_linea_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            Rms = modEntities.remito.FillListByIds((From m In lstMPc Where m.remito_id > 0 Select m.remito_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            orp = modEntities.orden_produccion.FillListByIds(lstMPc.FindAll(Function(x) x.orden_produccion_id > 0).Select(Function(x) x.orden_produccion_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)

            For Each mp In lstMPc
                If mp.factura_id > 0 Then
                    mp.Factura = Fcs.Find(Function(x) x.id = mp.factura_id)
                Else
                    mp.Factura = New modEntities.factura
                End If
                If mp.orden_linea_id > 0 Then
                    mp.OrdenLinea = Ols.Find(Function(x) x.id = mp.orden_linea_id)
                Else
                    mp.OrdenLinea = New modEntities.orden_linea
                End If
                If mp.remito_id > 0 Then
                    mp.Remito = Rms.Find(Function(x) x.id = mp.remito_id)
                Else
                    mp.Remito = New modEntities.remito
                End If
                If mp.orden_produccion_id > 0 Then
                    mp.Orden_produccion = orp.Find(Function(x) x.id = mp.orden_produccion_id)
                Else
                    mp.Orden_produccion = New modEntities.orden_produccion
                End If
            Next
        End With

        ' Parameters and filters are added only when no deposit object was passed, even one with
        ' id 0 counts. Without them, ItemDataBinding sees no parameters and applies only its
        ' default date sort.
        If Dep Is Nothing Then
            AgregarParametrosYFiltros()
        End If
        Dim ListaFinal As List(Of FilaMovimiento(Of Decimal, String, Integer, String, String, String, DateTime, String, String, String,
                                     String, Integer, Integer, String, String, String, Integer))

        With LstMPs
            ' Each stock-unit movement becomes one row with quantity 1. Its deposit is blanked
            ' when the state effect is "EGRESO", and its previous deposit comes from the linked
            ' earlier movement. That value is empty when there is none, its id is 0, or it was
            ' itself an egress.
            Dim ListaA = (From m In LstMPs
                    Join ps In c On m.producto_stk_id Equals ps.id
                    Select New FilaMovimientoConAnterior(Of Decimal, Integer, String, String, String, DateTime, String, String, String, String, Integer,
                                       Integer, String, modEntities.movimiento, String, String, Integer)(
                                       Decimal.One, m.id, m.v_Usuario, m.vOrigen, m.vDestino, m.fechahora, m.Movimiento_estado.nombre,
                                       ps.cod_bar, ps.descripcion, m.v_Deposito, m.movimiento_estado_id, m.producto_stk_id, m.vComprobante,
                                       m.vMovimientoAnterior, m.Movimiento_estado.efecto, getTipoComprobanteMS(m), ps.producto_id) _
                                       ).Select(Function(a) New FilaMovimiento(Of Decimal, String, Integer, String, String, String, DateTime, String, String, String, String, Integer,
                                   Integer, String, String, String, Integer)(
                                           a.cantidad, a.efecto, a.movimiento_id,
                                       a.v_Usuario, a.origen, a.destino, a.fechahora, a.mov_estado,
                                           a.cod_bar, a.descripcion, If(a.efecto = "EGRESO", "", a.v_Deposito),
                                           a.movimiento_estado_id, a.producto_stk_id, a.vComprobante,
                                           If(a.MovAnterior IsNot Nothing AndAlso a.MovAnterior.id > 0,
                                           If(a.MovAnterior.v_EstadoEfecto = "EGRESO", "", a.MovAnterior.v_Deposito), ""),
                                           a.tipoComprobante, a.producto_id)).ToList

            ' Quantity movements keep their own amount and get stock id 0. Their deposit is shown
            ' only for "INGRESO". When v_EstadoEfecto is "EGRESO", the movement itself is passed
            ' as the previous movement, so its own deposit fills the previous-deposit column;
            ' otherwise a new empty movimiento_cantidad supplies it.
            Dim ListaB = (From m In lstMPc
                    Join p In Prods On m.producto_id Equals p.id
                    Select New FilaMovimientoConAnterior(Of Decimal, Integer, String, String, String, DateTime, String, String, String, String, Integer,
                                       Integer, String, modEntities.movimiento_cantidad, String, String, Integer)(
                                           m.cantidad, m.id, m.v_Usuario, m.vOrigen, m.vDestino, m.fechahora,
                                           m.Movimiento_estado.nombre, p.cod_bar, p.descripcion, m.v_Deposito, m.movimiento_estado_id,
                                           0, m.vComprobante, If(m.v_EstadoEfecto = "EGRESO", m, New movimiento_cantidad),
                                           m.Movimiento_estado.efecto, getTipoComprobanteMC(m), m.producto_id) _
                                           ).Select(Function(a) New FilaMovimiento(Of Decimal, String,
                                   Integer, String, String, String, DateTime, String, String, String,
                                   String, Integer, Integer, String, String, String, Integer)(
                                           a.cantidad, a.efecto, a.movimiento_id,
                                           a.v_Usuario, a.origen, a.destino, a.fechahora, a.mov_estado,
                                           a.cod_bar, a.descripcion, If(a.efecto = "INGRESO", a.v_Deposito, ""),
                                           a.movimiento_estado_id, a.producto_stk_id, a.vComprobante, a.MovAnterior.v_Deposito,
                                           a.tipoComprobante, a.producto_id)).ToList

            ' ListaFinal refers to the same list as ListaA, with the quantity rows appended after
            ' the stock-unit rows. Display order is decided later by the crosstab sortings.
            ListaFinal = ListaA : ListaFinal.AddRange(ListaB.ToList)

        End With

        ' Assigned after filters and groupings are set, so the crosstab binds to the combined rows
        ' with them in place.
        DirectCast(Crosstab1, DataItem).DataSource = ListaFinal
    End Sub

    ''' <summary>
    ''' Runs on every data binding, and the sortings are cleared first so repeated renders do not
    ''' stack up earlier sort entries.
    ''' </summary>
    Private Sub rptMovimientosProductos_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        Dim processingReport = DirectCast(sender, Processing.Report)

        Crosstab1.Sortings.Clear()
        ' Parameters exist only if AgregarParametrosYFiltros ran. The chosen field name becomes
        ' the sort expression, descending for "2" and ascending otherwise.
        If processingReport.Parameters.Count > 0 Then
            If processingReport.Parameters("PARAMETRO_ORDEN").Value = "2" Then
                Crosstab1.Sortings.AddRange(New Sorting() {New Sorting("=" & processingReport.Parameters("PARAMETRO_CRITERIO_ORDENAMIENTO").Value, SortDirection.Desc)})
            Else
                Crosstab1.Sortings.AddRange(New Sorting() {New Sorting("=" & processingReport.Parameters("PARAMETRO_CRITERIO_ORDENAMIENTO").Value, SortDirection.Asc)})
            End If
        End If
        'Siempre se ordena por codigo 07/04/2021
        With Crosstab1.Sortings.Where(Function(s) s.Expression.ToLower.Contains("fechahora"))
            ' Adds a secondary sort. Example: with "vComprobante" ascending, no date sort exists
            ' yet, so fechahora descending is appended. With "fechahora" chosen, cod_bar ascending
            ' is appended after it instead.
            If .Count = 0 Then
                Crosstab1.Sortings.AddRange(New Sorting() {New Sorting("=fechahora", SortDirection.Desc)})
            Else
                Crosstab1.Sortings.AddRange(New Sorting() {New Sorting("=cod_bar", SortDirection.Asc)})
            End If
        End With
    End Sub

    ''' <summary>
    ''' Classifies a stock-unit movement by its first linked document in the order remito, factura,
    ''' orden_linea. A movement with remito_id 5 and factura_id 9 yields "Remito". The strings must
    ''' match PARAMETRO_COMPROBANTE values for the In filter to keep the row.
    ''' </summary>
    Private Function getTipoComprobanteMS(ByVal Movimiento As modEntities.movimiento) As String
        If Movimiento.remito_id > 0 Then
            getTipoComprobanteMS = "Remito"
        ElseIf Movimiento.factura_id > 0 Then
            getTipoComprobanteMS = "Factura"
        ElseIf Movimiento.orden_linea_id > 0 Then
            getTipoComprobanteMS = "Orden de Trabajo"
        Else
            getTipoComprobanteMS = "Ninguno"
        End If
    End Function

    ''' <summary>
    ''' Same precedence as getTipoComprobanteMS, with production orders checked after work-order
    ''' lines. Only quantity movements can therefore be classified as "Orden de Producción".
    ''' </summary>
    Private Function getTipoComprobanteMC(ByVal Movimiento As modEntities.movimiento_cantidad) As String
        If Movimiento.remito_id > 0 Then
            getTipoComprobanteMC = "Remito"
        ElseIf Movimiento.factura_id > 0 Then
            getTipoComprobanteMC = "Factura"
        ElseIf Movimiento.orden_linea_id > 0 Then
            getTipoComprobanteMC = "Orden de Trabajo"
        ElseIf Movimiento.orden_produccion_id > 0 Then
            getTipoComprobanteMC = "Orden de Producción"
        Else
            getTipoComprobanteMC = "Ninguno"
        End If
    End Function

    ''' <summary>
    ''' Creates the four report parameters and the two crosstab filters. It must run after LstMPs
    ''' and lstMPc are loaded, since the movement-state choices are built from them.
    ''' </summary>
    Private Sub AgregarParametrosYFiltros()
        Dim lstTipoMovimiento As New List(Of ordenamiento)
        Dim lstTipoComprobante As New List(Of ordenamiento)
        Dim lstCampoOrden As New List(Of ordenamiento)
        Dim lstCriterioOrden As New List(Of ordenamiento)
        Dim filtro As Filter

        Dim lstMovEstOT As New List(Of ordenamiento)
        ' States are ordered by name before grouping by id, so the first item of each group
        ' supplies the name.
        With LstMPs
            ' This yields one entry per state. The entries merged in from lstMovEstOP are
            ' checked for duplicates.
            lstMovEstOT = (From mv In .OrderBy(Function(om) om.Movimiento_estado.nombre).GroupBy(Function(om) om.Movimiento_estado.id).Select(Function(gr) gr.First)
                    Select New ordenamiento With {.valor = mv.Movimiento_estado.id, .nombre = mv.Movimiento_estado.nombre}).ToList
        End With

        Dim lstMovEstOP As New List(Of ordenamiento)
        With lstMPc
            lstMovEstOP = (From mv In .OrderBy(Function(om) om.Movimiento_estado.nombre)
                    Select New ordenamiento With {.valor = mv.Movimiento_estado.id, .nombre = mv.Movimiento_estado.nombre}).ToList
        End With

        'Movimientos Estados
        lstTipoMovimiento.AddRange(lstMovEstOT)
        ' Quantity states are added only if their id is not already present. When there are no
        ' stock-unit states, the quantity states are taken over as listed.
        If lstTipoMovimiento.Count > 0 Then
            For Each MovEst As ordenamiento In lstMovEstOP
                If Not lstTipoMovimiento.Exists(Function(x) x.valor = MovEst.valor) Then
                    lstTipoMovimiento.Add(MovEst)
                End If
            Next
        Else
            lstTipoMovimiento.AddRange(lstMovEstOP)
        End If

        'parameters
        PARAMETRO_TIPO_MOVIMIENTO = New ReportParameter
        With PARAMETRO_TIPO_MOVIMIENTO
            .AllowBlank = False
            .AllowNull = False
            .AutoRefresh = False
            .AvailableValues.DataSource = lstTipoMovimiento
            .AvailableValues.DisplayMember = "nombre"
            .AvailableValues.ValueMember = "valor"
            .MultiValue = True
            .Name = "PARAMETRO_TIPO_MOVIMIENTO"
            .Text = "Tipo de Movimiento"
            .Visible = True
            ' The default selects every collected state, so the first render filters nothing out.
            .Value = (From t In lstTipoMovimiento Select t.valor).Distinct.ToList
        End With

        Me.ReportParameters.Add(PARAMETRO_TIPO_MOVIMIENTO)

        'tipo de comprobantes

        With lstTipoComprobante
            .Add(New ordenamiento With {.nombre = "Factura", .valor = "Factura"})
            .Add(New ordenamiento With {.nombre = "Remito", .valor = "Remito"})
            .Add(New ordenamiento With {.nombre = "Orden de Trabajo", .valor = "Orden de Trabajo"})
            .Add(New ordenamiento With {.nombre = "Orden de Producción", .valor = "Orden de Producción"})
            .Add(New ordenamiento With {.nombre = "Ninguno", .valor = "Ninguno"})
        End With

        PARAMETRO_COMPROBANTE = New ReportParameter
        With PARAMETRO_COMPROBANTE
            .AllowBlank = False
            .AllowNull = False
            .AutoRefresh = False
            .AvailableValues.DataSource = lstTipoComprobante
            .AvailableValues.DisplayMember = "nombre"
            .AvailableValues.ValueMember = "valor"
            .MultiValue = True
            .Name = "PARAMETRO_COMPROBANTE"
            .Text = "Tipo de Comprobante"
            .Visible = True
            ' All five document types are selected by default, covering every string that the two
            ' getTipoComprobante functions return.
            .Value = (From t In lstTipoComprobante Select t.valor).Distinct.ToList
        End With
        Me.ReportParameters.Add(PARAMETRO_COMPROBANTE)

        'filtro Campo a ordenar
        With lstCampoOrden
            ' Each value is a FilaMovimiento property name, because ItemDataBinding builds the
            ' sort expression as "=" followed by this value.
            .Add(New ordenamiento With {.nombre = "Fecha y Hora", .valor = "fechahora"})
            .Add(New ordenamiento With {.nombre = "Comprobante", .valor = "vComprobante"})
            .Add(New ordenamiento With {.nombre = "Tipo de Movimiento", .valor = "mov_estado"})
        End With

        PARAMETRO_CRITERIO_ORDENAMIENTO = New ReportParameter
        With PARAMETRO_CRITERIO_ORDENAMIENTO
            .AllowBlank = False
            .AllowNull = False
            .AutoRefresh = False
            .AvailableValues.DataSource = lstCampoOrden
            .AvailableValues.DisplayMember = "nombre"
            .AvailableValues.ValueMember = "valor"
            .MultiValue = False
            .Name = "PARAMETRO_CRITERIO_ORDENAMIENTO"
            .Text = "Ordenar por"
            .Visible = True
            ' Defaults to "fechahora", so the default sort is by date and ItemDataBinding then
            ' adds cod_bar as the secondary key.
            .Value = lstCampoOrden.First.valor
        End With

        Me.ReportParameters.Add(PARAMETRO_CRITERIO_ORDENAMIENTO)

        'filtro de orden Ascendente o Descendente
        With lstCriterioOrden
            .Add(New ordenamiento With {.nombre = "Ascendente", .valor = "1"})
            .Add(New ordenamiento With {.nombre = "Descendente", .valor = "2"})
        End With

        PARAMETRO_ORDEN = New ReportParameter
        With PARAMETRO_ORDEN
            .AllowBlank = False
            .AllowNull = False
            .AutoRefresh = False
            .AvailableValues.DataSource = lstCriterioOrden
            .AvailableValues.DisplayMember = "nombre"
            .AvailableValues.ValueMember = "valor"
            .MultiValue = False
            .Name = "PARAMETRO_ORDEN"
            .Text = "Criterio"
            .Visible = True
            ' "2" is the value ItemDataBinding treats as descending; the default is therefore
            ' newest first.
            .Value = "2"
        End With

        Me.ReportParameters.Add(PARAMETRO_ORDEN)

        ' Keeps only crosstab rows whose state id is among the selected PARAMETRO_TIPO_MOVIMIENTO
        ' values.
        filtro = New Telerik.Reporting.Filter
        filtro.Expression = "=movimiento_estado_id"
        filtro.Operator = Telerik.Reporting.FilterOperator.In
        filtro.Value = "=Parameters.PARAMETRO_TIPO_MOVIMIENTO.Value"
        DirectCast(Crosstab1, DataItem).Filters.Add(filtro)

        ' Keeps only crosstab rows whose document type string is among the selected
        ' PARAMETRO_COMPROBANTE values.
        filtro = New Telerik.Reporting.Filter
        filtro.Expression = "=tipoComprobante"
        filtro.Operator = Telerik.Reporting.FilterOperator.In
        filtro.Value = "=Parameters.PARAMETRO_COMPROBANTE.Value"
        DirectCast(Crosstab1, DataItem).Filters.Add(filtro)

    End Sub

End Class
