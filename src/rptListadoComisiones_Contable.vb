' Builds a Telerik commission report from accounting journal entries. CargarDatos loads the
' invoices for a date range, then their lines, processes and journal entries, and links each entry
' back to its process, invoice and stock order. From those entries it builds ClsComisiones rows of
' three kinds: a rubro per invoice line, a service per line and order keys, and a rubro per
' stock-product order. Only rows whose seller has a matching commission plan are kept. Each row
' sums its own entries into sales, discount, surcharge, tax, cost and commission amounts, which
' are read when the rows are bound to ctbComisiones.
Option Compare Text
Imports modEntities
Imports modFunciones

Partial Public Class rptListadoComisiones_Contable
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Use this constructor when the caller owns a session object, because every
    ''' ClsVariablesSesion.Instancia read in CargarDatos and in ClsComisiones depends on it.
    ''' </summary>
    Public Sub New(ClsVarSesion As modEntities.ClsVariablesSesion)
        InitializeComponent()

        ' Replaces the shared session instance for the whole process, not just for this report, so
        ' the branch, date and connection used below come from ClsVarSesion.
        modEntities.ClsVariablesSesion.Instancia = ClsVarSesion


    End Sub


    Dim lista As New List(Of oVentas)
    Dim listaPago As New List(Of modEntities.pago)

    ''' <summary>
    ''' conciliado is a three-way filter: Nothing means both reconciled and unreconciled invoices.
    ''' SucursalID and UsuarioID use 0 to mean no filter. permitirDetalle controls whether the
    ''' expand action stays on the report.
    ''' </summary>
    Sub CargarDatos(desde As Date, hasta As Date, conciliado As Boolean?, Optional SucursalID As Integer = 0, Optional UsuarioID As Integer = 0, Optional permitirDetalle As Boolean = False)


        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(modEntities.ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        txtFecha.Value = "Fecha de Impresión :" & modEntities.ClsVariablesSesion.Instancia.FechaHoy.ToShortDateString
        txtFechas.Value = ClsVariablesSesion.Instancia.Sucursal.v_EmpresaSucursal & vbCrLf
        txtFechas.Value &= "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString & vbCrLf

        Dim lstFacturas As New List(Of modEntities.factura)
        Dim lstLineas As New List(Of modEntities.factura_linea)

        Dim lstLibroDiarios As New List(Of modEntities.libro_diario)
        Dim lstProcesos As New List(Of modEntities.proceso)
        Dim lstOrdenProdStk As New List(Of modEntities.orden_producto_stk)
        Dim lstProductoStk As New List(Of modEntities.producto_stk)
        Dim lstProductos As New List(Of modEntities.producto)

        ' Maps the nullable flag to the text the invoice query expects: Nothing gives "AMBOS",
        ' True gives "SI" and False gives "NO".
        Dim Conciliado_ = If(Not conciliado.HasValue, "AMBOS", If(conciliado, "SI", "NO"))

        ' A marquee progress form is shown before the slow loads. It is closed either before the
        ' data is bound or in the Catch block, so it does not stay open when loading fails.
        Dim p As New Windows.Forms.ProgressBar
        Dim lbl_progress As New Windows.Forms.Label With {.Text = "Aguarde un instante por favor...."}
        Dim frmPregessBar = FuncUtiles.FormularioProgreso(p, lbl_progress)
        p.MarqueeAnimationSpeed = 30
        p.Style = Windows.Forms.ProgressBarStyle.Marquee
        frmPregessBar.TopMost = True
        frmPregessBar.Show()
        ' DoEvents lets the new form paint before the blocking database calls start on the same
        ' thread.
        Windows.Forms.Application.DoEvents()
        Try


        ' The sixth argument is the Boolean SucursalID = 0, which is True only when no branch was
        ' requested. The branch id itself is also passed as the last argument.
        lstFacturas = modEntities.factura.FillListByParameters(ClsVariablesSesion.Instancia.getConn, "", desde, hasta, 0, SucursalID = 0, "CLIENTE", UsuarioID, Conciliado_, False, SucursalID)

        Dim lst_FacturaIDs As List(Of Integer) = (From f In lstFacturas Select f.id).Distinct.ToList

        lstLineas = modEntities.factura_linea.FillListByFacturaIDS(lst_FacturaIDs, ClsVariablesSesion.Instancia.getConn)


        ' Attaches the loaded lines to their invoices. The lines are needed later by
        ' vBonificacion, which walks FacturaLinea.Factura.lst_FacturaLinea.
        modEntities.factura.CargarRelaciones(lstFacturas, lstLineas, True)

        Dim lst_ProcesoIDs As List(Of Integer) = (From f In lstFacturas Select f.proceso_id).Distinct.ToList

        ' Nonzero anulado values are added to the process ids, so the journal entries of those
        ' processes are loaded together with the invoices' own processes.
        lst_ProcesoIDs.AddRange((From f In lstFacturas Where f.anulado > 0 Select f.anulado).Distinct.ToList)

        lstProcesos = modEntities.proceso.FillListByProcesoIds(lst_ProcesoIDs, ClsVariablesSesion.Instancia.getConn)

        ' Only entries with moneda_id 1 are kept. Every amount summed in ClsComisiones therefore
        ' comes from this currency alone.
        lstLibroDiarios = modEntities.libro_diario.FillListByProcesoIds(lst_ProcesoIDs, ClsVariablesSesion.Instancia.getConn).Where(Function(x) x.moneda_id = 1).ToList

        Dim lst_ordenProdto_stkIDs As New List(Of Integer)

        ' Each entry is linked to its process, and the process to the first invoice with the same
        ' proceso_id. ClsComisiones reaches the invoice and its seller only through
        ' LstLibroDiario.First.Proceso.Factura.
        For Each libro In lstLibroDiarios
            libro.Proceso = lstProcesos.Find(Function(x) x.id = libro.proceso_id)
            libro.Proceso.Factura = lstFacturas.Find(Function(x) x.proceso_id = libro.proceso_id)
            ' Entries that carry a stock-order id feed the chain of loads below: orders, then
            ' stock products, then products. These give the rubro used by the third kind of
            ' commission row.
            If libro.vAdiOrdenProdStkID > 0 Then
                lst_ordenProdto_stkIDs.Add(libro.vAdiOrdenProdStkID)
            End If
        Next

        lstOrdenProdStk = modEntities.orden_producto_stk.FillListByIds(lst_ordenProdto_stkIDs, ClsVariablesSesion.Instancia.getConn)

        Dim lst_ProductoStkIDs As List(Of Integer) = (From f In lstOrdenProdStk Select f.producto_stk_id).Distinct.ToList
        lstProductoStk = modEntities.producto_stk.FillListByIds(lst_ProductoStkIDs, ClsVariablesSesion.Instancia.getConn)

        Dim lst_ProductosIDs As List(Of Integer) = (From f In lstProductoStk Select f.producto_id).Distinct.ToList
        lstProductos = modEntities.producto.FillListByIds(lst_ProductosIDs, ClsVariablesSesion.Instancia.getConn)


        ' The seller parameter offers one entry per usuario_id found in the invoices, sorted by
        ' name. Its value preselects all of them, so the report starts unfiltered by seller.
        With Me.ReportParameters("parVendedor")
            .AvailableValues.ValueMember = "usuario_id"
            .AvailableValues.DisplayMember = "UsuarioNombre"

            .AvailableValues.DataSource = (From f In lstFacturas
                                           Group f By f.usuario_id Into Group
                                           Select Group.First.UsuarioNombre, Group.First.usuario_id
                                           Order By UsuarioNombre).ToList

            .Value = (From f In lstFacturas
                      Group f By f.usuario_id Into Group Select Group.First.usuario_id).ToList


            ' When the caller already fixed a user, the parameter is hidden, because the data
            ' holds only that user's invoices.
            If UsuarioID = 0 Then
                .Visible = True
            Else
                .Visible = False
            End If

        End With


        '   Cargo la grilla con los datos necesarios 

        Dim lst_ImpuestoCtas = modEntities.ClsEnumerados.Instancia.lst_impuesto.Where(Function(i) i.tipo = "DEBITO").Select(Function(i) i.cuenta_id).Distinct.ToList
        ' A promotion counts as current when fecha_fin is unset (the Nothing date) or ends after
        ' today. The same rule is repeated in ClsComisiones for discount and surcharge accounts.
        Dim lst_PromocionCtasBonif = modEntities.ClsEnumerados.Instancia.lstPromocion.Where(Function(i) i.fecha_fin = Nothing OrElse i.fecha_fin > modEntities.ClsMain.FechaHoy).Select(Function(i) i.cuenta_id).Distinct.ToList
        Dim lst_PromocionCtasRec = modEntities.ClsEnumerados.Instancia.lstPromocion.Where(Function(i) i.fecha_fin = Nothing OrElse i.fecha_fin > modEntities.ClsMain.FechaHoy).Select(Function(i) i.cuenta_recargo_id).Distinct.ToList
        ' tipo holds comma-separated tags. A service is commissionable when one of its upper-cased
        ' tags is exactly COMISIONABLE, so a tag with surrounding spaces does not match.
        Dim lstCuentasServicio = (From s In modEntities.ClsEnumerados.Instancia.lstServicio
                                  Where s.tipo.ToUpper.Split(",").Contains("COMISIONABLE")).ToList


        Dim lstComisiones As New List(Of ClsComisiones)

        ' First kind (Orden 1): entries are grouped per invoice line, so each line with journal
        ' entries yields at most one rubro commission row.
        Dim lstLibrosAgrupados = (From l In lstLibroDiarios
                                  Where l.vAdiFacturaLineaID > 0
                                  Group l By l.vAdiFacturaLineaID Into Group).ToList

        For Each gbd In lstLibrosAgrupados
            Dim nuevaComi As New ClsComisiones

            With nuevaComi
                .LstLibroDiario = New List(Of modEntities.libro_diario)
                For Each ld In gbd.Group
                    .LstLibroDiario.Add(ld)
                Next
                .ComisionTipo = "RUBRO"
                .Orden = 1
                .FacturaLinea = lstLineas.Find(Function(x) x.id = .LstLibroDiario.First.vAdiFacturaLineaID)
                ' The rubro comes from the line's stock product or product. A row is kept only
                ' when that rubro has an id and the invoice's seller has a plan covering it or one
                ' of its parent rubros.
                .Rubro = getRubro(.FacturaLinea)

                If .Rubro.id > 0 Then
                    .Factura = .LstLibroDiario.First.Proceso.Factura
                    .ComisionRubro = getComisionRubroVendedor(.Rubro, .Factura.Usuario)

                    If .ComisionRubro.comision_id > 0 Then
                        lstComisiones.Add(nuevaComi)
                    End If
                End If
            End With
        Next

        ' Second kind (Orden 2): for each commissionable service, entries tied to a line and to at
        ' least one order are grouped by line and all three order ids. Only groups containing an
        ' entry in the service's account become rows.
        For Each serv In lstCuentasServicio

            For Each gbd In (From l In lstLibroDiarios
                             Where l.vAdiFacturaLineaID > 0 AndAlso (l.vAdiOrdenMaterialID > 0 Or l.vAdiOrdenProdStkID > 0 Or l.vAdiOrdenTrabajoID > 0)
                             Group l By l.vAdiFacturaLineaID, l.vAdiOrdenMaterialID, l.vAdiOrdenProdStkID, l.vAdiOrdenTrabajoID Into Group
                             Where Group.Select(Function(y) y.cuenta_id).Contains(serv.cuenta_id)).ToList

                Dim nuevaComiServ As New ClsComisiones

                With nuevaComiServ
                    .LstLibroDiario = New List(Of modEntities.libro_diario)
                    For Each ld In gbd.Group
                        .LstLibroDiario.Add(ld)
                    Next
                    .Servicio = serv
                    ' The service commission is looked up before the row is accepted. FacturaLinea
                    ' and Factura are filled only for rows that are kept.
                    .ComisionServicio = getComisionServicio(serv, .LstLibroDiario.First.Proceso.Factura.Usuario)
                    .ComisionTipo = "SERVICIO"
                    .Orden = 2

                    If .ComisionServicio.comision_id > 0 Then
                        .FacturaLinea = lstLineas.Find(Function(x) x.id = .LstLibroDiario.First.vAdiFacturaLineaID)
                        .Factura = .LstLibroDiario.First.Proceso.Factura
                        lstComisiones.Add(nuevaComiServ)
                    End If
                End With

            Next


        Next

        ' Third kind (Orden 3): one representative entry is taken per distinct line and
        ' stock-order pair. The inner query then regroups by the same key, so it yields exactly
        ' one group for each pair.
        Dim lstRubrosComiOA = (From l In lstLibroDiarios
                               Where l.vAdiFacturaLineaID > 0 And l.vAdiOrdenProdStkID > 0
                               Group l By l.vAdiFacturaLineaID, l.vAdiOrdenProdStkID Into Group
                               Select Group.First).ToList

        For Each libroOA In lstRubrosComiOA

            For Each gbd In (From l In lstLibroDiarios
                             Where l.vAdiFacturaLineaID = libroOA.vAdiFacturaLineaID And l.vAdiOrdenProdStkID = libroOA.vAdiOrdenProdStkID
                             Group l By l.vAdiFacturaLineaID, l.vAdiOrdenProdStkID Into Group).ToList

                Dim nuevaCompi As New ClsComisiones

                ' The order, its stock product and its product are linked here, so that
                ' Producto.Rubro can supply the rubro for this row.
                Dim orden = lstOrdenProdStk.Find(Function(x) x.id = gbd.vAdiOrdenProdStkID)
                orden.Producto_stk = lstProductoStk.Find(Function(x) x.id = orden.producto_stk_id)
                orden.Producto_stk.Producto = lstProductos.Find(Function(x) x.id = orden.Producto_stk.producto_id)

                With nuevaCompi
                    .LstLibroDiario = New List(Of modEntities.libro_diario)
                    For Each ld In gbd.Group
                        .LstLibroDiario.Add(ld)
                    Next
                    .ComisionTipo = "RUBRO"
                    .Orden = 3
                    .FacturaLinea = lstLineas.Find(Function(x) x.id = .LstLibroDiario.First.vAdiFacturaLineaID)
                    .Rubro = orden.Producto_stk.Producto.Rubro

                    If .Rubro.id > 0 Then
                        .Factura = .LstLibroDiario.First.Proceso.Factura
                        .ComisionRubro = getComisionRubroVendedor(.Rubro, .Factura.Usuario)

                        If .ComisionRubro.comision_id > 0 Then
                            lstComisiones.Add(nuevaCompi)
                        End If
                    End If
                End With
            Next

        Next


        ' The progress form is closed before binding, so it is already gone when the property
        ' getters below run.
        If Not frmPregessBar Is Nothing Then
            frmPregessBar.Close()
        End If

        ' ToList forces every ClsComisiones getter to run here. The amounts are computed at this
        ' point and cached in each row's backing fields.
        Me.ctbComisiones.DataSource = (From l In lstComisiones
                                       Select New With {
                                           .UsuarioId = l.Factura.usuario_id,
                                           .UsuarioNombre = l.Factura.UsuarioNombre,
                                           .Orden = l.Orden,
                                           .ComisionId = l.id,
                                           .ComisionTipo = l.ComisionTipo,
                                           .porcentajeComision = l.porcentaje,
                                           .Nombre = l.nombre,
                                           .Venta = l.vVenta,
                                           .Bonificacion = l.vBonificacion,
                                           .Comision = l.vComision,
                                           .Costo = l.vCosto,
                                           .Impuesto = l.vImpuesto,
                                           .Recargo = l.vRecargo,
                                           .Interes = l.vInteres,
                                           .Utilidad = l.vUtilidad,
                                           .vVtaFacturada = l.vVtaFacturada,
                                           .vVtaNeta = l.vVtaNeta,
                                           .facturaID = l.Factura.id,
                                           .FacturaTotal = l.Factura.v_TotalFactura,
                                           .FacturaNro = l.Factura.v_PrefijoTipoNro,
                                           .Entidad = l.Factura.vEntidadApeYNom,
                                           .cuit = l.Factura.Entidad.cuitOdni,
                                           .fecha = l.Factura.fecha}).ToList

        ' Without detail permission, the expand action on txtExpandir is removed, so the rows
        ' cannot be drilled into.
        If Not permitirDetalle Then
            Me.txtExpandir.Action = Nothing
        End If
        Catch
            ' The IsDisposed check covers a failure that happens after the form was already closed
            ' before binding. Throw then rethrows the original exception with its stack intact.
            If Not frmPregessBar Is Nothing AndAlso Not frmPregessBar.IsDisposed Then
                frmPregessBar.Close()
            End If
            Throw
        End Try


    End Sub

    ''' <summary>
    ''' One commission row. ComisionTipo selects which of the rubro or service members drive the
    ''' amounts, and LstLibroDiario holds the journal entries it sums. Rows are filled in
    ''' CargarDatos before any amount is read.
    ''' </summary>
    Private Class ClsComisiones
        Public Property ComisionServicio As modEntities.comision_servicio
        Public Property ComisionRubro As modEntities.comision_rubro
        Public Property Rubro As modEntities.rubro
        Public Property Servicio As modEntities.servicio

        Public Property LstLibroDiario As List(Of modEntities.libro_diario)
        Public Property FacturaLinea As modEntities.factura_linea
        Public Property Factura As modEntities.factura
        Public Property ComisionTipo As String
        Public Property Orden As Integer

        ''' <summary>
        ''' These account lists are built each time a row is created, from the shared enumerations.
        ''' Tax accounts are the DEBITO ones, and discount and surcharge accounts come from current
        ''' promotions.
        ''' </summary>
        Private ReadOnly _lstCuentasImp = (From i In modEntities.ClsEnumerados.Instancia.lst_impuesto
                                           Where i.tipo = "DEBITO" Select i.cuenta_id).Distinct.ToList

        Private ReadOnly _lstCuentasBonif = (From i In modEntities.ClsEnumerados.Instancia.lstPromocion
                                             Where i.fecha_fin = Nothing OrElse i.fecha_fin > modEntities.ClsMain.FechaHoy Select i.cuenta_id).Distinct.ToList

        Private ReadOnly _lstCuentasBoniftest = (From i In modEntities.ClsEnumerados.Instancia.lstPromocion
                                                 Where i.fecha_fin = Nothing OrElse i.fecha_fin > modEntities.ClsMain.FechaHoy Select i).Distinct.ToList

        Private ReadOnly _lstCuentasRec = (From i In modEntities.ClsEnumerados.Instancia.lstPromocion
                                           Where i.fecha_fin = Nothing OrElse i.fecha_fin > modEntities.ClsMain.FechaHoy Select i.cuenta_recargo_id).Distinct.ToList

        Private lstCuentasServicio = (From s In modEntities.ClsEnumerados.Instancia.lstServicio
                                      Where s.tipo.ToUpper.Split(",").Contains("COMISIONABLE")).ToList

        Public ReadOnly Property vVenta As Decimal
            Get
                ' A zero backing value means not yet computed. A row whose real sales total is
                ' zero is therefore summed again on every read.
                If _vVenta = 0 Then

                    If Me.ComisionTipo = "RUBRO" And _vVenta = 0 Then
                        ' Sales are the credit amounts of entries whose account shares a root with
                        ' the rubro's income account, excluding surcharge accounts, so that
                        ' surcharges are reported only in vRecargo.
                        _vVenta = Me.LstLibroDiario.Sum(Function(x) CDec(IIf(x.Cuenta.getRoot.id = Me.Rubro.Cuenta.vCuentaIngreso.getRoot.id And Not _lstCuentasRec.Contains(x.cuenta_id),
                                                                                 x.v_ImporteAcreedor, 0)))
                    ElseIf Me.ComisionTipo = "SERVICIO" Then
                        _vVenta = Me.LstLibroDiario.Sum(Function(x) CDec(IIf(x.Cuenta.getRoot.id = Me.Servicio.Cuenta.vCuentaIngreso.getRoot.id And Not _lstCuentasRec.Contains(x.cuenta_id),
                                                                                 x.v_ImporteAcreedor, 0)))
                    End If

                    ' Amounts are grossed up by the line's IVA and, only when IVA applies, by
                    ' suntuario. For example, 1000 with 21% IVA and 10% suntuario gives 1000 + 210
                    ' + 100 = 1310.
                    If Me.FacturaLinea.iva > 0 Then
                        Dim dec_iva = _vVenta * (Me.FacturaLinea.iva / 100)
                        Dim dec_sun As Decimal
                        If Me.FacturaLinea.suntuario > 0 Then
                            dec_sun = _vVenta * (Me.FacturaLinea.suntuario / 100)
                        End If
                        _vVenta += (dec_iva + dec_sun)
                    End If



                End If

                Return _vVenta
            End Get
        End Property


        Public ReadOnly Property vBonificacion As Decimal
            Get
                If _vBonificacion = 0 Then

                    ' Discounts are the credit amounts posted to accounts of current promotions,
                    ' grossed up by the same IVA and suntuario rule as sales.
                    _vBonificacion = Me.LstLibroDiario.Sum(Function(x) CDec(IIf(_lstCuentasBonif.Contains(x.cuenta_id),
                                                                                 x.v_ImporteAcreedor, 0)))

                    If Me.FacturaLinea.iva > 0 Then
                        Dim dec_iva = _vBonificacion * (Me.FacturaLinea.iva / 100)
                        Dim dec_sun As Decimal
                        If Me.FacturaLinea.suntuario > 0 Then
                            dec_sun = _vBonificacion * (Me.FacturaLinea.suntuario / 100)
                        End If
                        _vBonificacion += (dec_iva + dec_sun)
                    End If



                    Dim camposAdicionales = Me.FacturaLinea.vLstNombresAdicionales


                    ' When the line carries a promotion additional field, the invoice's free lines
                    ' with a nonzero bonificacion and a promotion line id add their promotion
                    ' amounts. These are negated on credit notes, so lines of 30 and 20 on a NOTA
                    ' DE CREDITO add -50.
                    If camposAdicionales.Exists(Function(x) x.StartsWith(modEntities.factura_linea.vNombreAdicPromocionFactura)) Then
                        For Each linea In (From l In Me.FacturaLinea.Factura.lst_FacturaLinea
                                           Where l.precio = 0 And l.bonificacion <> 0 And l.promocion_linea_id > 0).ToList
                            _vBonificacion += IIf(Me.FacturaLinea.Factura.tipo_factura = "NOTA DE CREDITO", -1, 1) *
                                                          Me.FacturaLinea.vAdicPromocionFactura(linea.promocion_linea_id)
                        Next

                    End If

                End If

                Return _vBonificacion
            End Get
        End Property

        Public ReadOnly Property vRecargo As Decimal
            Get
                If _vRecargo = 0 Then

                    ' Surcharges are the credit amounts in current promotions' surcharge accounts,
                    ' grossed up like sales.
                    _vRecargo = Me.LstLibroDiario.Sum(Function(x) CDec(IIf(_lstCuentasRec.Contains(x.cuenta_id),
                                                                                 x.v_ImporteAcreedor, 0)))

                    If Me.FacturaLinea.iva > 0 Then
                        Dim dec_iva = _vRecargo * (Me.FacturaLinea.iva / 100)
                        Dim dec_sun As Decimal
                        If Me.FacturaLinea.suntuario > 0 Then
                            dec_sun = _vRecargo * (Me.FacturaLinea.suntuario / 100)
                        End If
                        _vRecargo += (dec_iva + dec_sun)
                    End If

                End If

                Return _vRecargo
            End Get
        End Property

        Public ReadOnly Property vInteres As Decimal
            Get
                ' Interest is the line's own interes field. Unlike the other amounts it uses a
                ' nullable cache, so a zero interest is read only once.
                If Not _vInteres.HasValue AndAlso Not Me.FacturaLinea Is Nothing Then
                    _vInteres = Me.FacturaLinea.interes

                End If

                Return _vInteres
            End Get
        End Property

        Public ReadOnly Property vVtaFacturada As Decimal
            Get
                ' Invoiced sales add interest and surcharge to net sales. For example, sales 1210,
                ' discount -121, surcharge 50 and interest 10 give 1149.
                Return Me.vVenta + Me.vBonificacion + Me.vRecargo + Me.vInteres
            End Get
        End Property

        Public ReadOnly Property vVtaNeta As Decimal
            Get
                Return Me.vVenta + Me.vBonificacion
            End Get
        End Property

        Public ReadOnly Property vImpuesto As Decimal
            Get

                If _vImpuesto = 0 Then
                    ' Tax is the sum of credit amounts in DEBITO tax accounts. It is not grossed
                    ' up and is subtracted in vUtilidad.
                    _vImpuesto = Me.LstLibroDiario.Sum(Function(x) CDec(IIf(_lstCuentasImp.Contains(x.cuenta_id),
                                                                                 x.v_ImporteAcreedor, 0)))

                End If
                Return _vImpuesto
            End Get
        End Property

        Public ReadOnly Property vCosto As Decimal
            Get
                If _vCosto = 0 Then

                    If Me.ComisionTipo = "RUBRO" Then
                        ' Cost sums credit amounts of entries whose account shares a root with the
                        ' receivable account of the rubro or service.
                        _vCosto = Me.LstLibroDiario.Sum(Function(x) CDec(IIf(x.Cuenta.getRoot.id = Me.Rubro.Cuenta.vCuentaACobrar.getRoot.id,
                                                                         x.v_ImporteAcreedor, 0)))

                    ElseIf Me.ComisionTipo = "SERVICIO" Then
                        _vCosto = Me.LstLibroDiario.Sum(Function(x) CDec(IIf(x.Cuenta.getRoot.id = Me.Servicio.Cuenta.vCuentaACobrar.getRoot.id,
                                                                          x.v_ImporteAcreedor, 0)))

                    End If

                End If

                Return _vCosto
            End Get
        End Property

        Private _vVenta As Decimal
        Private _vBonificacion As Decimal
        Private _vRecargo As Decimal
        Private _vInteres As Nullable(Of Decimal)
        Private _vImpuesto As Decimal
        Private _vCosto As Decimal

        Public ReadOnly Property vUtilidad As Decimal
            Get
                ' Profit is net sales plus cost minus tax. Cost is added because it is summed from
                ' credit amounts like the rest.
                Return Me.vVtaNeta + Me.vCosto - Me.vImpuesto
            End Get
        End Property

        Public ReadOnly Property vComision As Decimal
            Get
                If Me.ComisionTipo = "RUBRO" Then
                    ' The commission is the profit times the plan percentage. For example, a
                    ' profit of 1000 at 5% gives 50. Any other ComisionTipo returns Nothing, which
                    ' reads as 0.
                    Return Me.vUtilidad * (Me.ComisionRubro.Comision.porcentaje / 100)
                ElseIf Me.ComisionTipo = "SERVICIO" Then
                    Return Me.vUtilidad * (Me.ComisionServicio.Comision.porcentaje / 100)
                Else
                    Return Nothing
                End If

            End Get
        End Property

        Public ReadOnly Property id As Integer
            Get
                If Me.ComisionTipo = "RUBRO" Then
                    ' This returns the rubro or service id from the commission entry, not a
                    ' commission id. For any other ComisionTipo the getter reaches its end and
                    ' returns the default of 0.
                    Return Me.ComisionRubro.rubro_id
                ElseIf Me.ComisionTipo = "SERVICIO" Then
                    Return Me.ComisionServicio.servicio_id
                End If
            End Get
        End Property

        Public ReadOnly Property porcentaje As Decimal
            Get
                If Me.ComisionTipo = "RUBRO" Then
                    Return Me.ComisionRubro.Comision.porcentaje
                ElseIf Me.ComisionTipo = "SERVICIO" Then
                    Return Me.ComisionServicio.Comision.porcentaje
                Else
                    Return Nothing
                End If
            End Get
        End Property

        Public ReadOnly Property nombre As String
            Get
                If Me.ComisionTipo = "RUBRO" Then
                    ' For rubro rows the name is the rubro's parent-path name from the commission
                    ' entry. This entry may belong to a parent of the line's own rubro.
                    Return Me.ComisionRubro.Rubro.v_NombreRubrosPadres
                ElseIf Me.ComisionTipo = "SERVICIO" Then
                    Return Me.ComisionServicio.Servicio.descripcion
                Else
                    Return ""
                End If
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Prefers the stock product's rubro and falls back to the product's. It returns a new rubro
    ''' rather than Nothing, so callers can read .id directly.
    ''' </summary>
    Private Function getRubro(Linea As modEntities.factura_linea) As modEntities.rubro
        If Not Linea Is Nothing Then
            If Linea.producto_stk_id > 0 Then
                Return Linea.Producto_stk.Rubro
            ElseIf Linea.Producto.id > 0 Then
                Return Linea.Producto.Rubro
            End If

        End If

        Return New modEntities.rubro
    End Function

    ''' <summary>
    ''' Returns the rubro of the first id in list order that matches a rubro's cuenta_id, or a new
    ''' rubro when none matches.
    ''' </summary>
    Private Function getRubro(lstRubId As List(Of Integer)) As modEntities.rubro
        For Each id In lstRubId
            Dim r As modEntities.rubro = modEntities.ClsEnumerados.Instancia.lst_Rubro.Find(Function(x) x.cuenta_id = id)
            If Not r Is Nothing Then
                Return r
            End If

        Next
        Return New modEntities.rubro
    End Function

    ''' <summary>
    ''' Walks the seller's commission plans in order and returns the first entry for this service.
    ''' An empty entry is returned so callers can test comision_id without a null check.
    ''' </summary>
    Private Function getComisionServicio(s As modEntities.servicio, u As modEntities.usuario) As modEntities.comision_servicio
        For Each c In u.lst_UsuarioComision
            Dim cs = c.Comision.lstComisionServicio.Find(Function(x) x.servicio_id = s.id)
            If Not cs Is Nothing Then
                Return cs
            End If
        Next

        Return New modEntities.comision_servicio

    End Function

    Private Function getComisionRubroVendedor(Rub As modEntities.rubro, V As modEntities.usuario) As modEntities.comision_rubro
        ' Finds the first plan of the seller that covers the rubro or an ancestor, then runs the
        ' same lookup again to return the matching entry. When no plan matches, an empty entry is
        ' returned.
        Dim lstUsrCom = V.lst_UsuarioComision.Find(Function(x) getRubroComision(x.Comision, Rub).comision_id > 0)


        If Not lstUsrCom Is Nothing Then
            Return getRubroComision(lstUsrCom.Comision, Rub)

        Else
            Return New modEntities.comision_rubro
        End If

    End Function


    ''' <summary>
    ''' Looks for the rubro in the plan and climbs the parent chain on a miss. For example, with
    ''' rubro 12 under 5 under a root rubro, a plan that lists only 5 returns 5's entry. The root
    ''' level, where rubro_padre_id is 0, ends the search with an empty entry.
    ''' </summary>
    Private Function getRubroComision(C As modEntities.comision, R As modEntities.rubro) As modEntities.comision_rubro


        Dim comisionRubro As modEntities.comision_rubro


        If C.lstComisionRubro.Find(Function(x) x.rubro_id = R.id) IsNot Nothing Then
            comisionRubro = C.lstComisionRubro.Find(Function(x) x.rubro_id = R.id)

        ElseIf R.rubro_padre_id = 0 Then
            comisionRubro = New modEntities.comision_rubro
        Else

            comisionRubro = getRubroComision(C, R.Rubro_padre)
        End If

        Return comisionRubro


    End Function

End Class
