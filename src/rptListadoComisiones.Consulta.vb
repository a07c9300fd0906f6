' Builds a commission listing report. CargarDatos fills the header, runs ProcesarConsulta on a
' background task while a progress form is shown, and binds the grouped result in consulta to the
' ctbComisiones table. ProcesarConsulta loads accrued commissions into lstComisionesDev, which
' getComisionRubroDev and getComisionServDev then read. It builds ClsComisiones rows from rubro
' lines, commissionable services, per-commission rubro summaries and point-of-sale invoices, then
' merges them into anonymous records. Option Compare Text makes string "=" and Like
' case-insensitive across the file, including the "C", "RUBRO" and "SERVICIO" checks.
Option Compare Text
Imports System.ComponentModel
Imports System.Windows.Forms
Imports modEntities
Imports modFunciones
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class rptListadoComisiones
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' The last parDetalle value applied by the ItemDataBinding handler; starting at False means
    ''' nothing changes until the parameter turns True.
    ''' </summary>
    Dim mostrarDetalle As Boolean = False
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Replaces the shared session instance, so CargarCabezera and everything else reading
    ''' ClsVariablesSesion.Instancia uses the session passed in.
    ''' </summary>
    Public Sub New(ClsVarSesion As ClsVariablesSesion)

        ' This call is required by the designer.
        InitializeComponent()

        ClsVariablesSesion.Instancia = ClsVarSesion
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' The header is filled before the query, and the progress form is closed on both the success
    ''' and failure paths before the exception is thrown again. The table is bound only when the
    ''' query produced a result.
    ''' </summary>
    Public Sub CargarDatos(desde As Date, hasta As Date, conciliado As Boolean?, Optional SucursalID As Integer = 0, Optional UsuarioID As Integer = 0, Optional permitirDetalle As Boolean = False, Optional lstFactura As List(Of factura) = Nothing)
        ' Clearing the previous result keeps an old query from being bound if this run leaves
        ' consulta unset.
        consulta = Nothing
        ' A plain form is assigned first, so the Catch still has an object to close when
        ' CargarBarraDeProgreso itself fails.
        Dim SplashScreenManager As New System.Windows.Forms.Form
        CargarCabezera(desde, hasta)
        Try
            SplashScreenManager = CargarBarraDeProgreso()

            ProcesarConsulta(desde, hasta, conciliado, SucursalID, UsuarioID, lstFactura)

            CerrarBarraDeProgreso(SplashScreenManager)
        Catch ex As Exception
            CerrarBarraDeProgreso(SplashScreenManager)
            Throw ex
        End Try

        ' Without detail permission, the header text loses its toggle action and invoices cannot
        ' be expanded. The ItemDataBinding handler can still assign a new action when parDetalle
        ' differs from its last value.
        If permitirDetalle = False Then
            Me.txtColapsarFacturas.Action = Nothing
        End If

        If consulta IsNot Nothing Then
            Me.ctbComisiones.DataSource = consulta
        End If

    End Sub

    ''' <summary>
    ''' The logo comes from the branch's header image bytes, and the print date from the session.
    ''' The range text holds the branch name and the from/to dates on separate lines.
    ''' </summary>
    Private Sub CargarCabezera(desde As Date, hasta As Date)
        Me.picLogoEmpresa.Value = Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        Me.txtFecha.Value = "Fecha de Impresión :" & ClsVariablesSesion.Instancia.FechaHoy.ToShortDateString
        Me.txtFechas.Value = ClsVariablesSesion.Instancia.Sucursal.v_EmpresaSucursal & vbNewLine
        Me.txtFechas.Value &= "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString & vbNewLine
    End Sub

    ''' <summary>
    ''' Runs the whole query body in a Task and pumps Windows messages until it completes. Results
    ''' leave only through the consulta and lstComisionesDev fields, not through a return value.
    ''' </summary>
    Private Sub ProcesarConsulta(desde As Date, hasta As Date, conciliado As Boolean?, Optional SucursalID As Integer = 0, Optional UsuarioID As Integer = 0, Optional lstFactura As List(Of factura) = Nothing)

        Dim tarea As New Task(Sub()

                                  'Traemos las facturas con su condicion iva y su tipo de comprobante para que figuren las notas de credito y debito
                                  Dim lstFcActivo As List(Of factura)
                                  ' A list passed by the caller is used as it is, with no date,
                                  ' branch or user filter; only the reconciliation filter below
                                  ' still applies.
                                  If lstFactura Is Nothing Then
                                      ' The invoices of the period, and of the branch and seller when one is given.
                                      lstFcActivo = modEntities.factura.GetWhere(Function(fc) fc.condicion_iva_id <> 0 And fc.tipo_comprobante_id <> 0 AndAlso fc.fecha.Date >= desde.Date AndAlso fc.fecha.Date <= hasta.Date AndAlso
                                                                                     (SucursalID = 0 OrElse fc.sucursal_id = SucursalID) AndAlso (UsuarioID = 0 OrElse fc.usuario_id = UsuarioID))
                                  Else
                                      lstFcActivo = lstFactura
                                  End If


                                  '****Buscamos el listado de Comisiones Devengadas para obtener estos datos para poder filtrar las facturas a comisionar

                                  Dim lstCds = modEntities.comision_devengada.GetWhere(Function(cd)
                                                                                           ' Keeps only accrued commissions that have both an
                                                                                           ' invoice and a user.
                                                                                           Return cd.factura_id <> 0 And cd.usuario_id <> 0
                                                                                       End Function, True)
                                  ' Stored in a field because getComisionRubroDev and
                                  ' getComisionServDev search it; they must only run after this
                                  ' assignment.
                                  lstComisionesDev = lstCds

                                  ' The distinct commission ids gate the final-consumer loop and
                                  ' the service rows below.
                                  Dim lstIdcomision = lstCds.Select(Function(cd) cd.comision_id).Distinct.ToList()
                                  Dim lstIdproceso = lstCds.Select(Function(c) c.proceso_id).Distinct.ToList()

                                  ' From here on, every section (rubro, service and point of sale)
                                  ' sees only invoices matching the reconciliation filter, when one is given.
                                  lstFcActivo = lstFcActivo.Where(Function(f) Not conciliado.HasValue OrElse f.conciliado = conciliado.Value).ToList

                                  ' A line qualifies when its stock product (producto_stk_id > 0)
                                  ' has a rubro. If not, the plain Producto is checked instead
                                  ' through the OrElse, even when a stock product exists. A rubro
                                  ' means rubro_id other than -1 or a non-empty lstRubro. Invoices
                                  ' need electronic type 2 or a letter other than "C", and type 3
                                  ' invoices are always excluded because the point-of-sale section
                                  ' handles them. The accrued commission is matched by process and
                                  ' user, not by invoice id.
                                  Dim lstRubro = from f in lstFcActivo
                                                 join fl in modEntities.factura_linea.GetAll() on f.id equals fl.factura_id
                                                 where ((fl.producto_stk_id>0 andalso (DirectCast(fl.Producto_stk, producto).rubro_id <>-1 orelse DirectCast(fl.Producto_stk, producto).lstRubro.Count>0)) orelse (fl.Producto.rubro_id <>-1 orelse fl.Producto.lstRubro.Count>0)) andalso
                                                 (f.punto_venta.factura_electronica_tipo_id = 2 or f.tipo_comprobante.letra <> "C") andalso
                                                 (f.punto_venta.factura_electronica_tipo_id<>3)
                                                 select New With{.fc=f, .cd=lstCds.Find(function(cd) cd.proceso_id=f.proceso_facturacion and cd.usuario_id=f.usuario_id) , .fl=fl}

                                  ' Only lines with a matching accrued commission are grouped; lines
                                  ' whose Find returned Nothing are left out.
                                  Dim lstRubroConComision = lstRubro.Where(Function(x) x.cd IsNot Nothing).ToList.GroupBy(Function(x) x.cd.Comision.id).ToDictionary(Function(x) x.Key, Function(x) x.ToList)


                                  ' Every section appends to this list, and all rows are grouped
                                  ' together only at the end.
                                  Dim ListaRenglones As New List(Of ClsComisiones)
                                  Dim idRubroSum As Integer
                                  Dim obj As Object
                                  Dim rub As New rubro
                                  '****Recorremos las lineas de fc para agregarlas al listado de renglones a comisionar****
                                  For Each keyvaluepair In lstRubroConComision
                                      ' Splits one commission's lines again, by accrued commission
                                      ' id.
                                      Dim dicPorCd = keyvaluepair.Value.GroupBy(Function(x) x.cd.id).ToDictionary(Function(x) x.Key, Function(x) x.ToList)
                                      For Each x In dicPorCd
                                          For Each y In x.Value
                                              If y.fc.v_condicion_iva.id = modEntities.condicion_iva.ConsumidorFinal.id Then
                                                  ' Lines from final-consumer invoices are added once,
                                                  ' for the commission id of their accrued commission.
                                                  For Each l In lstIdcomision
                                                      ' lstIdcomision is distinct and built from lstCds,
                                                      ' where y.cd comes from, so exactly one id passes
                                                      ' this check.
                                                      If l <> y.cd.comision_id Then Continue For
                                                      obj = New ClsComisiones
                                                      ' Rows carry the parent of the line's product rubro,
                                                      ' and the seller's commission is looked up for that
                                                      ' parent.
                                                      rub = getRubro(y.fl).GetRubroPadre

                                                      obj.ComisionDev = y.cd
                                                      obj.ComisionTipo = "RUBRO"

                                                      obj.ComisionRubro = getComisionRubroDev(y.fc, y.fc.v_Vendedor, rub)
                                                      obj.Rubro = rub
                                                      obj.Servicio = Nothing

                                                      obj.Factura = y.fc
                                                      obj.Factura.lstFacturaLinea.Clear()
                                                      obj.FacturaLinea = y.fl
                                                      obj.LstLibroDiario = y.fc.lstLibroDiario

                                                      ListaRenglones.Add(obj)
                                                      ' The lookup for the first rubro named like "Sum*"
                                                      ' runs only when the parent list has one entry, and
                                                      ' gives 0 if no such rubro exists. Option Compare
                                                      ' Text makes Like case-insensitive.
                                                      idRubroSum = CInt(If(rub.lst_rubro_padre.Count = 1, modEntities.ClsEnumerados.Instancia.lst_rubro.Where(Function(r) r.nombre Like "Sum*").Select(Function(r) r.id).FirstOrDefault(), 0))
                                                      ' An extra supplies row is added for this line, on
                                                      ' top of the row just added.
                                                      If idRubroSum <> 0 Then
                                                          Ajuste_Rubro_Suministro(y.fc, y.fl, y.cd, y.fc.v_Vendedor, idRubroSum, ListaRenglones)
                                                      End If

                                                  Next l

                                              Else

                                                  ' For any other VAT condition, one RUBRO row per
                                                  ' line is added directly.
                                                  obj = New ClsComisiones
                                                  rub = getRubro(y.fl).GetRubroPadre

                                                  obj.ComisionDev = y.cd
                                                  obj.ComisionTipo = "RUBRO"

                                                  obj.ComisionRubro = getComisionRubroDev(y.fc, y.fc.v_Vendedor, rub)
                                                  obj.Rubro = rub
                                                  obj.Servicio = Nothing

                                                  obj.Factura = y.fc
                                                  obj.FacturaLinea = y.fl
                                                  obj.LstLibroDiario = y.fc.lstLibroDiario

                                                  ListaRenglones.Add(obj)

                                              End If

                                          Next
                                          ' After the rows are built, the lines of letter "C"
                                          ' invoices are removed from the invoice's own list.
                                          ' Iterating a ToList copy allows removing from the
                                          ' original while looping.
                                          For Each Y In x.Value
                                              If Y.fc.tipo_comprobante.letra = "C" Then
                                                  For Each Yr In y.fc.lstFacturaLinea.ToList
                                                      y.fc.lstFacturaLinea.Remove(Yr)
                                                  Next
                                              End If
                                          Next
                                      Next

                                  Next

                                  '/*******COMISION DE SERVICIO************/
                                  Dim lstServComision = modEntities.servicio.GetWhere(Function(serv) serv.tipo.Contains("COMISIONABLE"))

                                  'Busco las facturas que contengan los servicios, y que el servicio tenga id de comision
                                  Dim lstServicios = From f In lstFcActivo
                                                     Join fc In modEntities.factura_servicio.GetAll() On fc.factura_id Equals f.id
                                                     Where fc.condicion_iva_id <> 0 And fc.servicio_id <> 0 And f.punto_venta.factura_electronica_tipo_id = 2
                                                     Group Join serv In lstServComision On serv.id Equals fc.servicio_id
                                                     Into fservicios = Group
                                                     Select New With {.fc = f,
                                                     .fservicios = fservicios}

                                  ' Each commissionable service on an invoice gets one SERVICIO
                                  ' row per accrued commission of that invoice.
                                  For Each f In lstServicios
                                      For Each s In f.fservicios

                                          Dim lstCd = lstCds.Where(Function(c)
                                                                       Return c.factura_id = f.fc.id
                                                                   End Function)


                                          For Each c In lstCd

                                              If Not lstIdcomision.Contains(c.comision_id) Then
                                                  Continue For
                                              End If

                                              Dim linea As New ClsComisiones

                                              'Armamos el objeto a pasar a la lista del reporte
                                              linea.Servicio = ClsEnumerados.Instancia.lstServicio.Find(Function(sv) sv.id = s.id)
                                              linea.Factura = f.fc
                                              linea.ComisionDev = c
                                              linea.ComisionTipo = "SERVICIO"
                                              ' A new line is assigned so FacturaLinea is not
                                              ' Nothing on service rows.
                                              linea.FacturaLinea = New factura_linea
                                              linea.LstLibroDiario = f.fc.lstLibroDiario

                                              ' Returns a new empty comision_servicio when the
                                              ' seller has no accrued commission on this invoice
                                              ' or no entry for this service.
                                              linea.ComisionServicio = getComisionServDev(f.fc, f.fc.v_Vendedor, linea.Servicio)

                                              ListaRenglones.Add(linea)


                                          Next
                                      Next
                                  Next

                                  '/*******COMISION DE PRODUCTOS***********/

                                  Dim LstRubrosPorComision As New List(Of ClsComisiones)

                                  ' Rows are grouped by accrued commission id, and one more RUBRO
                                  ' row is added per group, built from the group's first row.
                                  ' GroupBy reads the whole list before yielding the first group,
                                  ' so rows added inside the loop are not regrouped.
                                  If ListaRenglones.Count > 0 Then

                                      Dim lstfcRubrosTodos = From RenglonesComision In ListaRenglones Group By idcdATratar = RenglonesComision.ComisionDev.id Into lstRenglonesPorComision = Group
                                      Dim servicio As New servicio
                                      Dim rubro As New rubro
                                      Dim vVenta As Decimal
                                      Dim idServicio As Integer
                                      Dim vRubroComision As Integer

                                      For Each ComisionPorLinea In lstfcRubrosTodos

                                          ' Collects the rubro-section lines that belong to the
                                          ' accrued commission of this group.
                                          Dim lst = (From l In lstRubroConComision From dato In l.Value Where dato.cd.id = ComisionPorLinea.idcdATratar).Select(Function(il) il.dato).ToList

                                          For Each dato In lst.ToList
                                              servicio = getServicioRubro(dato.fl)
                                              ' idServicio is the producto_servicio_id of the
                                              ' stock product, or of Producto when there is no
                                              ' stock product, or 0. Lines whose product stands
                                              ' for a service are dropped from lst.
                                              idServicio = CInt(IIf(If(dato.fl.producto_stk_id > 0, DirectCast(dato.fl.Producto_stk, producto).producto_servicio_id > 0, dato.fl.Producto.producto_servicio_id > 0), IIf(dato.fl.producto_stk_id > 0, DirectCast(dato.fl.Producto_stk, producto).producto_servicio_id, dato.fl.Producto.producto_servicio_id), 0))
                                              If idServicio <> 0 Then
                                                  lst.Remove(dato)
                                              End If

                                          Next

                                          ' Adds up the remaining line totals; vVenta is set back
                                          ' to 0 at the end of each group.
                                          For Each dato In lst
                                              vVenta += dato.fl.total
                                          Next

                                          Dim renglon = ComisionPorLinea.lstRenglonesPorComision(0)

                                          'Armamos el objeto a pasar a la lista del reporte
                                          Dim linea As New ClsComisiones

                                          ' Uses the parent rubro of the first row's line, the
                                          ' same way the per-line rows do.
                                          rubro = getRubro(renglon.FacturaLinea).GetRubroPadre
                                          vRubroComision = rubro.Cuenta.GetCuentaStk.vCuentaIngreso.getRoot().id

                                          'Debemos traer la comisión devengada según el Proceso y Usuario correpondiente a la factura asociada a la Linea que se está tratando.
                                          'Ahora recuperamos la comisión de ese rubro correspondiente a la factura y a ese proceso

                                          linea.Factura = renglon.Factura
                                          linea.FacturaLinea = renglon.FacturaLinea

                                          ' Keeps only the invoice's ledger entries whose account
                                          ' root equals the root of the income account of the line
                                          ' product's own rubro (not its parent).
                                          Dim lstLibro = From ld As libro_diario In renglon.Factura.lstLibroDiario
                                                         Where ld.Cuenta.getRoot.id _
                                                         = If(renglon.FacturaLinea.producto_stk_id > 0, DirectCast(renglon.FacturaLinea.Producto_stk, producto), renglon.FacturaLinea.Producto).Rubro.Cuenta.vCuentaIngreso.getRoot.id

                                          ' With this narrowed list, vVenta for this row sums only
                                          ' entries under that rubro's income root.
                                          linea.LstLibroDiario = lstLibro.ToList

                                          linea.Rubro = rubro
                                          linea.ComisionTipo = "RUBRO"
                                          ' ComisionRubro is not assigned, so its getter returns a
                                          ' new empty comision_rubro for this row.
                                          linea.ComisionDev = renglon.ComisionDev

                                          ListaRenglones.Add(linea)
                                          vVenta = 0
                                      Next

                                  End If


                                  '/******COMISION DE PUNTO DE VENTA**************/
                                  'Busco las facturas que tengan punto de venta asignado a comisión
                                  Dim puntoVenta As List(Of punto_venta) = modEntities.punto_venta.GetAll.Where(Function(pv) pv.factura_electronica_tipo_id = 3).ToList
                                  Dim punto_venta_comision_id
                                  Dim usuarios = modEntities.usuario.GetAll()

                                  ' Selects invoices whose user's point of sale is type 3 and
                                  ' names a commission product.
                                  Dim lstFCporpuntoVenta = From f In lstFcActivo
                                                           Join u In usuarios On u.id Equals f.usuario_id
                                                           Join pv In puntoVenta On pv.id Equals u.punto_venta_id
                                                           Where pv.producto_comision_id <> 0 And
                                                           (Not conciliado.HasValue OrElse f.conciliado = conciliado.Value)
                                                           Select f

                                  For Each f In lstFCporpuntoVenta

                                      Dim imp As Decimal = modFiscal.getSubtotalNeto(f)

                                      Dim linea As New ClsComisiones

                                      linea.Factura = f
                                      linea.LstLibroDiario = f.lstLibroDiario
                                      linea.Rubro = Nothing
                                      linea.ComisionTipo = "RUBRO"
                                      linea.Servicio = Nothing

                                      ' The joins above ensure both this user and the
                                      ' point-of-sale lookup on the next line find a match.
                                      Dim pvUsuarioId = usuarios.First(Function(u) u.id = f.usuario_id).punto_venta_id
                                      punto_venta_comision_id = puntoVenta.Find(Function(pv) pv.id = pvUsuarioId).producto_comision_id
                                      ' The point of sale names a product: the commission is that of its rubro, as for a line selling it.
                                      Dim rubroComision = getRubro(New factura_linea With {.producto_id = punto_venta_comision_id}).GetRubroPadre
                                      linea.ComisionRubro = getComisionRubroDev(f, f.v_Vendedor, rubroComision)
                                      linea.Rubro = rubroComision

                                      ' ComisionDev is left unset, so grouping reads the getter's
                                      ' new comision_devengada for this row.
                                      ListaRenglones.Add(linea)
                                  Next

                                  ' Rows with the same commission, invoice, id, formatted number,
                                  ' name and percentage are merged into one. Example: two rows
                                  ' with vVenta 100 and 50 give vVenta 150. The date, payment
                                  ' title, seller and price list come from the first row of the group.
                                  consulta = (From pc As ClsComisiones In ListaRenglones
                                              Group By pc.ComisionDev.comision_id, f = pc.Factura.id,
                                          Id = pc.id, NF = (pc.Factura.tipo_comprobante.letra & pc.Factura.punto_venta.v_punto_venta & pc.Factura.numero), RubNom = pc.nombre, porc = pc.porcentaje Into Group
                                              Select comision_id, factura_id = f, Id, nro_factura = NF, nombre = RubNom, vComisionStr = porc, fecha_factura = Group(0).Factura.fecha_comision, ComisionCTA = Group(0).Factura.v_ViaPago.v_titulo, Group(0).Factura.usuario_id, Group(0).Factura.UsuarioNombre, Group(0).Factura.lista_precio_id, ListaPrecio = Group(0).Factura.vListaPrecio.nombre, vVenta = Group.Sum(Function(mp) mp.vVenta), vComision = Group.Sum(Function(g) g.vComisionDev))


                              End Sub)

        ' The body runs on the default task scheduler, off the UI thread.
        tarea.Start()

        ' DoEvents keeps the progress form responsive while waiting. A faulted task surfaces as
        ' its AggregateException, which wraps the original error.
        While tarea.Status <> TaskStatus.RanToCompletion
            Application.DoEvents()
            If tarea.IsFaulted Then Throw tarea.Exception
        End While

    End Sub

    ''' <summary>
    ''' Prefers the stock product's rubro, then Producto's rubro when its id is positive. A Nothing
    ''' line, or one with neither product, gives a new empty rubro.
    ''' </summary>
    Private Function getRubro(Linea As factura_linea) As rubro
        If Not Linea Is Nothing Then
            If Linea.producto_stk_id > 0 Then
                Return DirectCast(Linea.Producto_stk, producto).Rubro
            ElseIf Linea.Producto.id > 0 Then
                Return Linea.Producto.Rubro
            End If
        End If
        Return New rubro
    End Function

    ''' <summary>
    ''' Returns the first rubro found in the enumerations, in list order, or a new rubro for an
    ''' empty list or when no id matches.
    ''' </summary>
    Private Function getRubro(lstRubId As List(Of Integer)) As rubro
        Dim r As rubro

        For Each idRub In lstRubId
            r = ClsEnumerados.Instancia.lst_Rubro.Find(Function(rub) rub.id = idRub)
            If Not r Is Nothing Then
                Return r
            End If
        Next


        Return New rubro
    End Function

    ''' <summary>
    ''' The service that the line's product (its stock product when set) stands for; an empty service when
    ''' it has none.
    ''' </summary>
    Private Function getServicioRubro(Linea As factura_linea) As servicio
        Dim Prod As producto = If(Linea.producto_stk_id > 0, Linea.Producto_stk, Linea.Producto)
        Return If(ClsEnumerados.Instancia.lstServicio.Find(Function(s) s.id = Prod.producto_servicio_id), New servicio)
    End Function

    ''' <summary>
    ''' Adds the row of the supplies rubro (idRubroSum) for the line: the seller's commission on that
    ''' rubro, over the invoice's entries under its account.
    ''' </summary>
    Private Sub Ajuste_Rubro_Suministro(Factura As factura, Linea As factura_linea, ComisionDev As comision_devengada, Vendedor As usuario, idRubroSum As Integer, ListaRenglones As List(Of ClsComisiones))
        Dim rubSum As rubro = ClsEnumerados.Instancia.lst_Rubro.Find(Function(r) r.id = idRubroSum)
        ListaRenglones.Add(New ClsComisiones With {.ComisionDev = ComisionDev, .ComisionTipo = "RUBRO",
                           .ComisionRubro = getComisionRubroDev(Factura, Vendedor, rubSum), .Rubro = rubSum,
                           .Factura = Factura, .FacturaLinea = Linea, .LstLibroDiario = Factura.lstLibroDiario})
    End Sub


    ''' <summary>
    ''' Takes the first accrued commission in lstComisionesDev for this invoice and user, then that
    ''' commission's entry for the rubro id. In every other case it returns a new empty
    ''' comision_rubro. Matching is by invoice id, unlike the process-based match in the rubro
    ''' query.
    ''' </summary>
    Private Function getComisionRubroDev(Factura As factura, u As usuario, Rub As rubro)

        If lstComisionesDev.Exists(Function(cd) cd.factura_id = Factura.id And cd.usuario_id = u.id) Then
            Dim comision As comision = lstComisionesDev.Find(Function(cd) cd.factura_id = Factura.id And cd.usuario_id = u.id).Comision
            If Not comision Is Nothing Then
                Dim comisionRub As comision_rubro = comision.lstComisionRubro.Find(Function(cr) cr.rubro_id = Rub.id)
                If Not comisionRub Is Nothing Then
                    Return comisionRub
                End If
            End If
        End If
        'Devuelve rubro Nulo 

        Return New comision_rubro
    End Function

    ''' <summary>
    ''' Mirrors getComisionRubroDev for services, returning a new empty comision_servicio when no
    ''' accrued commission, commission or service entry is found.
    ''' </summary>
    Private Function getComisionServDev(Factura As factura, u As usuario, serv As servicio)
        If lstComisionesDev.Exists(Function(cd) cd.factura_id = Factura.id And cd.usuario_id = u.id) Then
            Dim comision As comision = lstComisionesDev.Find(Function(cd) cd.factura_id = Factura.id And cd.usuario_id = u.id).Comision
            If Not comision Is Nothing Then

                Dim c As comision_servicio = comision.lstComisionServicio.Find(Function(cr) cr.servicio_id = serv.id)
                If Not c Is Nothing Then
                    Return c
                End If

            End If
        End If

        'Devuelve Objeto Nulo 
        Return New comision_servicio
    End Function

    ''' <summary>
    ''' Runs for each item bound. Visibility and the toggle action change only when parDetalle
    ''' differs from the last applied value, and the new action starts in the parameter's state.
    ''' </summary>
    Private Sub ctbComisiones2_ItemDataBinding(sender As Object, e As System.EventArgs) Handles ctbComisiones.ItemDataBinding
        Tabla = sender


        If mostrarDetalle <> Tabla.Report.Parameters("parDetalle").Value Then
            mostrarDetalle = Tabla.Report.Parameters("parDetalle").Value
            GrpFc.Visible = mostrarDetalle
            Me.txtColapsarFacturas.Action = New ToggleVisibilityAction(GrpFc, mostrarDetalle)
        End If

    End Sub


    ''' <summary>
    ''' One commission row of the report. Sales amount, percentage, id and name are derived from its
    ''' commission objects and ledger entries according to ComisionTipo.
    ''' </summary>
    Public Class ClsComisiones
        Public Property ComisionServicio As comision_servicio
        ''' <summary>An empty one until set, like Comision.</summary>
        Public Property ComisionRubro As comision_rubro
            Get
                ' This getter never returns Nothing, so id, porcentaje and nombre can read
                ' ComisionRubro on rows where it was never set.
                If _ComisionRubro Is Nothing Then
                    _ComisionRubro = New comision_rubro
                End If
                Return _ComisionRubro
            End Get
            Set(value As comision_rubro)
                _ComisionRubro = value
            End Set
        End Property
        Public Property Rubro As rubro
        Public Property Servicio As servicio
        Public Property LstLibroDiario As List(Of libro_diario)
        Public Property FacturaLinea As factura_linea
        Public Property Factura As factura
        Public Property ComisionTipo As String
        Public Property Comision As comision
            Get
                If _Comision Is Nothing Then
                    _Comision = New comision
                End If
                Return _Comision
            End Get
            Set(value As comision)
                _Comision = value
            End Set
        End Property
        Public Property ComisionDev As comision_devengada
            Get
                If _ComisionDev Is Nothing Then
                    _ComisionDev = New comision_devengada
                End If
                Return _ComisionDev
            End Get
            Set(value As comision_devengada)
                _ComisionDev = value
            End Set
        End Property
        Public Property ListaPrecio As lista_precio
            Get
                If _ListaPrecio Is Nothing Then
                    _ListaPrecio = New lista_precio
                End If
                Return _ListaPrecio
            End Get
            Set(value As lista_precio)
                _ListaPrecio = value
            End Set
        End Property
        Public Property vSubTotalLinea As Decimal
        Public Property Orden As Integer

        Dim _ComisionRubro As comision_rubro
        Dim _Comision As comision
        Dim _ComisionDev As comision_devengada
        Dim _ListaPrecio As lista_precio

        ''' <summary>
        ''' Percentage of the accrued commission over its base, for example total_calculo 15 and
        ''' importe 100 give "15%". A zero importe makes the Decimal division throw
        ''' DivideByZeroException.
        ''' </summary>
        Public ReadOnly Property vComisionDevStr As String
            Get
                Return CDec((CDec(Me.ComisionDev.total_calculo) * 100) / CDec(Me.ComisionDev.importe)) & "%"
            End Get
        End Property

        Dim _vVenta As Decimal
        ''' <summary>
        ''' The result is cached in _vVenta, but 0 means "not computed", so a row whose amount is 0
        ''' is recomputed on every read. Types other than RUBRO and SERVICIO stay at 0.
        ''' </summary>
        Public ReadOnly Property vVenta As Decimal
            Get
                If _vVenta = 0 Then
                    If Me.ComisionTipo = "RUBRO" And _vVenta = 0 Then

                        ' Sums credit amounts of entries under the rubro's income root, skipping
                        ' active promotion surcharge accounts. For example, entries of 600 and 400
                        ' under the root plus 50 on a surcharge account give 1000.
                        _vVenta = LstLibroDiario.Sum(Function(x) IIf(x.Cuenta.getRoot.id = Me.Rubro.Cuenta.vCuentaIngreso.getRoot.id And Not _lstCuentasRec.Contains(x.cuenta_id), x.v_ImporteAcreedor, 0))
                    ElseIf Me.ComisionTipo = "SERVICIO" Then
                        _vVenta = LstLibroDiario.Sum(Function(x) IIf(x.Cuenta.getRoot.id = Me.Servicio.Cuenta.vCuentaIngreso.getRoot.id And Not _lstCuentasRec.Contains(x.cuenta_id), x.v_ImporteAcreedor, 0))
                    End If
                    ' VAT and luxury tax are added on top of the net amount. Example: net 1000,
                    ' iva 21 and suntuario 10 give 1000 + 210 + 100 = 1310. A point-of-sale
                    ' invoice's row has no FacturaLinea and adds none.
                    If FacturaLinea IsNot Nothing AndAlso FacturaLinea.iva > 0 Then
                        Dim vIva As Decimal = _vVenta * (FacturaLinea.iva / 100)
                        Dim vSuntuario As Decimal = 0
                        If FacturaLinea.suntuario > 0 Then
                            vSuntuario = _vVenta * (FacturaLinea.suntuario / 100)
                        End If
                        _vVenta += (vIva + vSuntuario)
                    End If
                End If

                Return _vVenta
            End Get
        End Property

        ''' <summary>
        ''' ComisionDev never returns Nothing, so an unset row reads the total_calculo of a new
        ''' comision_devengada.
        ''' </summary>
        Public ReadOnly Property vComisionDev As Decimal
            Get
                Return If(Me.ComisionDev IsNot Nothing, Me.ComisionDev.total_calculo, 0)
            End Get
        End Property

        ''' <summary>
        ''' The rubro id for RUBRO rows, the service id for SERVICIO rows, and 0 for any other type;
        ''' it is part of the final grouping key.
        ''' </summary>
        Public ReadOnly Property id As Integer
            Get
                Return If(Me.ComisionTipo = "RUBRO", Me.ComisionRubro.rubro_id, If(Me.ComisionTipo = "SERVICIO", Me.ComisionServicio.servicio_id, 0))
            End Get
        End Property

        ''' <summary>
        ''' The commission percentage of whichever commission entry matches the row type, or 0 for
        ''' any other type.
        ''' </summary>
        Public ReadOnly Property porcentaje As Decimal
            Get
                Return If(Me.ComisionTipo = "RUBRO", Me.ComisionRubro.Comision.porcentaje, If(Me.ComisionTipo = "SERVICIO", Me.ComisionServicio.Comision.porcentaje, 0))
            End Get
        End Property

        ''' <summary>
        ''' For RUBRO rows, the rubro's parent-chain name; for SERVICIO rows, the service
        ''' description; otherwise an empty string.
        ''' </summary>
        Public ReadOnly Property nombre As String
            Get
                Return If(Me.ComisionTipo = "RUBRO", Me.ComisionRubro.Rubro.v_NombreRubrosPadres, If(Me.ComisionTipo = "SERVICIO", Me.ComisionServicio.Servicio.descripcion, ""))
            End Get
        End Property


        ''' <summary>
        ''' Every new row scans the enumerations: debit tax accounts, accounts and surcharge
        ''' accounts of active promotions, and commissionable services. A promotion counts as active
        ''' when fecha_fin is the default date or later than today.
        ''' </summary>
        Public Sub New()
            _lstCuentasImp = ClsEnumerados.Instancia.lst_impuesto.Where(Function(i) i.tipo = "DEBITO").Select(Function(i) i.cuenta_id).Distinct.ToList
            _lstCuentasBonif = ClsEnumerados.Instancia.lstPromocion.Where(Function(i) i.fecha_fin = Nothing Or i.fecha_fin > ClsMain.FechaHoy).Select(Function(i) i.cuenta_id).Distinct.ToList
            _lstCuentasBoniftest = ClsEnumerados.Instancia.lstPromocion.Where(Function(i) i.fecha_fin = Nothing Or i.fecha_fin > ClsMain.FechaHoy).Select(Function(i) i).Distinct.ToList
            _lstCuentasRec = ClsEnumerados.Instancia.lstPromocion.Where(Function(i) i.fecha_fin = Nothing Or i.fecha_fin > ClsMain.FechaHoy).Select(Function(i) i.cuenta_recargo_id).Distinct.ToList
            Me.lstCuentasServicio = ClsEnumerados.Instancia.lstServicio.Where(Function(s) s.tipo.ToUpper.Split(",").Contains("COMISIONABLE")).ToList
        End Sub
        ReadOnly _lstCuentasImp
        ReadOnly _lstCuentasBonif
        ReadOnly _lstCuentasBoniftest
        ReadOnly _lstCuentasRec
        Dim lstCuentasServicio
    End Class

End Class
