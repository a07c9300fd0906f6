' Fills this Telerik report from a route sheet (hoja_ruta) and binds the result. It sets the
' header parameters, then bulk-loads invoices, credit notes, receipts and receipt lines by id sets
' and attaches them to each sheet entry through id dictionaries. After that it optionally fetches
' customer balances, groups the sales invoices into report rows, builds a commissions table and
' adjusts the visible fields. The attachment steps must run first, because the filtering, grouping
' and commission code reads Factura and related objects from the entries. A progress form is
' opened at the start and closed on the success path, the empty path and the exception path.
Option Compare Text

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities
Imports modFunciones
Imports modRecursos

Partial Public Class rptHojaComprobantes
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' HojadeRuta must have Vehiculo, Chofer and Chofer.Usuario set, since all three are
    ''' dereferenced with no null check.
    ''' </summary>
    Public Sub CargarDatos(ByVal HojadeRuta As hoja_ruta)
        ' The handle is kept so that each exit path (success, empty sheet, exception) can close
        ' the same progress form.
        Dim mForm = FuncUtiles.CargarBarraDeProgreso("Armando la Hoja de Comprobantes...")
        Try

        picLogoEmpresa.Value = Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        Me.ReportParameters("vehiculo").Value = HojadeRuta.Vehiculo.v_Descripcion
        Me.ReportParameters("chofer").Value = HojadeRuta.Chofer.AyN
        Me.ReportParameters("nroHoja").Value = HojadeRuta.nro
        Me.ReportParameters("fechahora").Value = FechaHora

        '------------------------------------
        HojadeRuta.lstHojaRutaComprobante = Nothing
        '-------------------------------------

        If HojadeRuta.lstHojaRutaComprobante.Count > 0 Then

            '-----------------------------------------------------
            ' por cada factura del lstHojaRutaComprobante, encontrar el idFactura en el lstFacturas y asignarla
            '-----------------------------------------------------

            Dim lst_idFacturas = HojadeRuta.lstHojaRutaComprobante.Select(Function(c) c.factura_id).Concat(HojadeRuta.lstHojaRutaComprobante.Select(Function(c) c.nota_credito_id)).Where(Function(i) i > 0).Distinct.ToList
            ' Skipping an empty id list avoids a pointless query, and the entries then keep
            ' whatever Factura and Nota_Credito they already hold.
            If lst_idFacturas.Count > 0 Then
                ' Invoice ids and credit-note ids were concatenated above, so a single query loads
                ' both kinds of document.
                Dim lst_Facturas = factura.FillListByIds(lst_idFacturas, ClsVariablesSesion.Instancia.getConn)

                ' Grouping before ToDictionary keeps the first row per id, so duplicate ids in the
                ' loaded list do not make ToDictionary throw.
                Dim dictFacturas = lst_Facturas.GroupBy(Function(x) x.id).ToDictionary(Function(g) g.Key, Function(g) g.First)

                For Each hoja_ruta_comprobante As hoja_ruta_comprobante In HojadeRuta.lstHojaRutaComprobante
                    Dim objFactura As factura = Nothing
                    ' An id of zero or less means there is no invoice, and an id that was not
                    ' loaded leaves the entry's Factura untouched.
                    If (hoja_ruta_comprobante.factura_id > 0) AndAlso dictFacturas.TryGetValue(hoja_ruta_comprobante.factura_id, objFactura) Then
                        hoja_ruta_comprobante.Factura = objFactura
                    End If

                    ' Credit notes are looked up in the same invoice dictionary, and objFactura is
                    ' reused because it is only assigned on a successful lookup.
                    If (hoja_ruta_comprobante.nota_credito_id > 0) AndAlso dictFacturas.TryGetValue(hoja_ruta_comprobante.nota_credito_id, objFactura) Then
                        hoja_ruta_comprobante.Nota_Credito = objFactura
                    End If
                Next
            End If

            '-----------------------------------------------------
            ' llenamos los Recibos para cada comprobante de la Hoja de Ruta
            '-----------------------------------------------------

            Dim lst_idRecibos = HojadeRuta.lstHojaRutaComprobante.Where(Function(c) c.recibo_id > 0).Select(Function(c) c.recibo_id).Distinct.ToList
            If lst_idRecibos.Count > 0 Then
                ' Only receipts referenced directly by the sheet entries are loaded here, each
                ' with its lines fetched in the next query.
                Dim lst_recibos = recibo.FillListByIds(lst_idRecibos, ClsVariablesSesion.Instancia.getConn)

                '-----------------------------------------
                ' buscamos las lineas de los recibos
                '-----------------------------------------
                Dim lst_lineas_recibos = recibo_linea.FillListByRecibosIds(lst_idRecibos, ClsVariablesSesion.Instancia.getConn)
                ' creamos un diccionario para agregar las lineas al recibo correcpondiente
                Dim dictRecibosLinea = lst_lineas_recibos.GroupBy(Function(x) x.recibo_id).ToDictionary(Function(g) g.Key, Function(g) g.ToList)

                ' Every loaded receipt gets a list even when it has no lines. For example, receipt
                ' 7 with no rows in dictRecibosLinea gets an empty list rather than Nothing.
                For Each objRecibo As recibo In lst_recibos
                    ' agregamos las lineas
                    Dim objListRecibosLinea As List(Of recibo_linea) = Nothing
                    If Not dictRecibosLinea.TryGetValue(objRecibo.id, objListRecibosLinea) Then objListRecibosLinea = New List(Of recibo_linea)
                    objRecibo.lst_ReciboLinea = objListRecibosLinea
                Next

                '-------------------------------------
                ' creamos un diccionario
                Dim dictRecibos = lst_recibos.GroupBy(Function(x) x.id).ToDictionary(Function(g) g.Key, Function(g) g.First)

                ' Entries whose recibo_id was not returned by the query keep their previous
                ' Recibo.
                For Each hoja_ruta_comprobante As hoja_ruta_comprobante In HojadeRuta.lstHojaRutaComprobante
                    Dim objRecibo As recibo = Nothing
                    If (hoja_ruta_comprobante.recibo_id > 0) AndAlso dictRecibos.TryGetValue(hoja_ruta_comprobante.recibo_id, objRecibo) Then
                        hoja_ruta_comprobante.Recibo = objRecibo
                    End If
                Next
            End If

            ' Loads receipt lines by invoice id, independently of each entry's own recibo_id, so
            ' the lines can belong to receipts that are not on this sheet.
            If True Then
                ' cargamos las lineas de recibo por factura
                Dim lst_idFacturasConLinea = HojadeRuta.lstHojaRutaComprobante.Where(Function(c) c.factura_id > 0).Select(Function(c) c.factura_id).Distinct.ToList
                ' With no invoice ids, setReciboLineaPorFactura is not assigned in this call.
                If lst_idFacturasConLinea.Count > 0 Then
                    Dim lst_recibosLineas = recibo_linea.FillListByFacturaIds(lst_idFacturasConLinea, ClsVariablesSesion.Instancia.getConn)

                    ' Only the headers of these receipts are loaded; their own line lists are not
                    ' filled here.
                    Dim lst_idRecibosDeLineas = lst_recibosLineas.Where(Function(rl) rl.recibo_id > 0).Select(Function(rl) rl.recibo_id).Distinct.ToList
                    If lst_idRecibosDeLineas.Count > 0 Then
                        ' de los RECIBOS, solo obtenemos la cabecera de los recibos
                        Dim lst_RecibosCabeceras = recibo.FillListByIds(lst_idRecibosDeLineas, ClsVariablesSesion.Instancia.getConn)
                        Dim dictRecibos = lst_RecibosCabeceras.GroupBy(Function(x) x.id).ToDictionary(Function(g) g.Key, Function(g) g.First)

                        ' asignamos los objetos RECIBO a las lineas de recibo
                        For Each recibo_linea As recibo_linea In lst_recibosLineas
                            Dim objRecibo As recibo = Nothing
                            ' Lines whose receipt header was not returned keep Recibo unset.
                            If (recibo_linea.recibo_id > 0) AndAlso dictRecibos.TryGetValue(recibo_linea.recibo_id, objRecibo) Then
                                recibo_linea.Recibo = objRecibo
                            End If
                        Next
                    End If

                    ' llenamos el diccionario:
                    '    (int) factura_id ==> List(Of recibo_linea)
                    HojadeRuta.setReciboLineaPorFactura = lst_recibosLineas.Where(Function(x) x.factura_id > 0).GroupBy(Function(x) x.factura_id).ToDictionary(Function(g) g.Key, Function(g) g.ToList)
                End If
                '-------------------------------------
            End If

            ' Keeps entries that have an invoice whose tipo_factura does not contain "COMPRA".
            ' String.Contains is a case-sensitive method call, unaffected by Option Compare Text,
            ' and it needs Factura to have been attached above.
            Dim lst_Comprobantes = HojadeRuta.v_ComprobantesHojaRuta.FindAll(Function(x) (x.factura_id > 0) AndAlso (Not x.Factura.tipo_factura.Contains("COMPRA")))

            ' A configuration flag decides whether customer balances are fetched and a balance
            ' footer is added.
            Dim blnConSaldoCliente As Boolean = cfg_Configuracion.Param_HR_IMPRIME_SALDO_CLIENTE
            ' inicializar los diccionarios de saldos por cliente
            mlstSaldosPorClientes = New Dictionary(Of Integer, Decimal)
            ' Both dictionaries and the legend are reset on each call, so a call with the flag off
            ' leaves them empty rather than holding earlier values.
            mlstSaldosPorClientesHoy = New Dictionary(Of Integer, Decimal)
            mLeyendaSaldoCliente = ""
            If blnConSaldoCliente Then
                ' cargamos los saldos por clientes
                Dim lst_ClientesIds As List(Of Integer) = lst_Comprobantes.Select(Function(hrc) hrc.Factura.entidad_id).Distinct.ToList
                ' juntamos los nros de factura de la hoja ruta para obtener de la BDD los saldos
                Dim lst_NroFacturas As New List(Of String)
                ' Invoice numbers are trimmed and de-duplicated, and blanks are skipped; for
                ' example, " A-12" and "A-12" both yield one entry, "A-12".
                For Each hrc In lst_Comprobantes
                    Dim strNroFactura As String = hrc.Factura.nro_factura
                    If Not String.IsNullOrWhiteSpace(strNroFactura) AndAlso Not lst_NroFacturas.Contains(strNroFactura.Trim) Then
                        lst_NroFacturas.Add(strNroFactura.Trim)
                    End If
                Next
                ' Two balance queries with the same customers and numbers: the first passes
                ' Nothing for the date, the second passes the day before FechaHoy.
                mlstSaldosPorClientes = ClsReportes.getSaldosCtaCteClientes(lst_ClientesIds, Nothing, lst_NroFacturas)
                mlstSaldosPorClientesHoy = ClsReportes.getSaldosCtaCteClientes(lst_ClientesIds, FechaHoy.AddDays(-1), lst_NroFacturas)

                ' The legend shows day/month and 24-hour time of the same FechaHora used in the
                ' header parameter.
                mLeyendaSaldoCliente = "Saldo al " & Format(FechaHora, "dd/MM HH:mm")
            End If

            ' Declared as Object so that either projection list can be assigned; its items are
            ' then used late-bound (factura, chofer, vCondicionFormaPago).
            Dim lstGroupComp As Object
            ' Runs before grouping so the row-building functions find their data already loaded.
            PrecargarParaElArmado(HojadeRuta, lst_Comprobantes)

            If HojadeRuta.v_descargaValidada Then
                TextBox1.Value = "Hoja de Comprobantes"
                ' Grouping by factura_id gives one row per invoice; for example, entries for
                ' invoices 10, 10 and 12 produce two rows. Only this validated branch passes the
                ' balance flag.
                lstGroupComp = lst_Comprobantes.GroupBy(Function(hrc) hrc.factura_id, Function(factura_id, a) New With {Key factura_id, .lstHrc = a}).Select(Function(factura) objSelectGroupBy_rptHojaComprobantes(factura.lstHrc, blnConSaldoCliente)).ToList
            Else
                TextBox1.Value = "Hoja de Comprobantes sin Descargar"
                lstGroupComp = lst_Comprobantes.GroupBy(Function(hrc) hrc.factura_id, Function(factura_id, a) New With {Key factura_id, .lstHrc = a}).Select(Function(factura) objSelectGroupBy_rptHojaComprobantesSinDescargar(factura.lstHrc)).ToList
            End If
            ' COMISIONES
            Dim lstComisiones As New List(Of ClsComisiones)
            ' Commissions are computed only when the driver's user has commission settings.
            If HojadeRuta.Chofer.Usuario.lst_UsuarioComision.Count > 0 Then
                For Each item In lstGroupComp
                    Dim lista_precio_id As Integer = item.factura.Cliente.lista_precio_id
                    ' 1. buscamos los rubros y proporicones comisionables en Factura/Lineas
                    For Each lin In item.factura.lst_FacturaLinea
                        ' A ClsComisiones object is created per invoice line but kept only when a
                        ' commission is found.
                        Dim oComision As New ClsComisiones
                        With oComision
                            .FacturaLinea = lin
                            .Factura = item.factura
                            .Rubro = getRubro(.FacturaLinea)
                            ' A line with a rubro is never tried as a service, so the rubro path
                            ' takes precedence.
                            If .Rubro.id > 0 Then
                                .ComisionTipo = "RUBRO"
                                .Orden = 1
                                .ComisionRubro = getComisionRubroVendedor(.Rubro, item.chofer, lista_precio_id)
                                ' A comision_id of zero or less means no commission applies, and
                                ' the line is dropped.
                                If .ComisionRubro.comision_id > 0 Then
                                    .Comision = .ComisionRubro.Comision
                                    .ListaPrecio = lin.vAdicListaPrecio
                                    .vSubTotalLinea = lin.v_Subtotal
                                    lstComisiones.Add(oComision)
                                End If
                            ElseIf lin.servicio_id > 0 AndAlso lin.Servicio.vEsTipo("COMISIONABLE") Then

                                ' Service path: only reached for lines with no rubro whose service
                                ' is of type "COMISIONABLE".
                                .ComisionTipo = "SERVICIO"
                                .Orden = 2
                                ' The service path passes the line's price-list id, while the
                                ' rubro path uses the customer's lista_precio_id.
                                .ComisionServicio = getComisionServicio(.Servicio, item.chofer, lin.vAdicListaPrecioId)
                                If .ComisionServicio.comision_id > 0 Then
                                    .Comision = .ComisionServicio.Comision
                                    .ListaPrecio = lin.vAdicListaPrecio
                                    .vSubTotalLinea = lin.v_Subtotal
                                    lstComisiones.Add(oComision)
                                End If
                            End If
                        End With
                    Next
                Next
            End If

            ' Flattens each commission into one row for the commissions table, with taxes as the
            ' total minus the gross amount; for example, 121 − 100 = 21.
            Dim result = (From l In lstComisiones
                          Select New With {.usuario_id = l.Factura.usuario_id,
                                                    .vendedor = l.Factura.Usuario.v_ApeyNom,
                                                    .Orden = l.Orden,
                                                    .comision_vendedor_id = l.id,
                                                    .ComisionTipo = l.ComisionTipo,
                                                    .comisionporc = l.porcentaje,
                                                    .nombre = l.nombre,
                                                    .lista_precio_id = l.Factura.Cliente.lista_precio_id,
                                                    .listaPrecio = l.Factura.Cliente.ListaPrecio.nombre,
                                                    .vComision = l.vComision,
                                                    .vSubTotalLinea = l.vSubTotalLinea,
                                                    .factura_id = l.Factura.id,
                                                    .v_PrefijoTipoNro = l.Factura.v_PrefijoTipoNro,
                                                    .v_EntidadApeYNom = l.Factura.vEntidadApeYNom,
                                                    .v_EntidadCuitOdni = l.Factura.Entidad.cuitOdni,
                                                    .v_fecha = l.Factura.fecha,
                                                    .v_TotalImpuestos = l.Factura.v_TotalFactura - l.Factura.v_TotalFacturaBruto,
                                                    .v_TotalFacturaConImp = l.Factura.v_TotalFactura,
                                                    .v_TotalFacturaConImpVig = l.Factura.vTotalFacturaAFecha,
                                                    .v_TotalFacturaBruto = l.Factura.v_TotalFacturaBruto,
                                                    .v_totalAFecha = l.Factura.v_TotalFactura,
                                                    .vComisionStr = l.vComisionStr
                              }).ToList

            ' Binding happens only after every association above, because the report reads the
            ' nested objects while rendering.
            DataSource = lstGroupComp
            If blnConSaldoCliente Then
                AgregarPieDeSaldoPorCliente()
            End If

            ' Starts from "none authorised" and flips on the first row with a non-empty condition;
            ' under Option Compare Text a Nothing value also compares equal to "".
            Dim blnNoSeAutorizaParaTodosLosComps As Boolean = True
            For Each item In lstGroupComp
                If item.vCondicionFormaPago <> "" Then
                    blnNoSeAutorizaParaTodosLosComps = False
                    Exit For
                End If
            Next

            If blnNoSeAutorizaParaTodosLosComps Then
                'Si la forma de pago no se autoriza para ningun comprobante, sacamos los textbox de algunos grupos para que use menos espacio
                Me.txtCondFormaPagoPactada.Visible = False
                ' After hiding both fields, the detail section is shortened by one field height to
                ' save space.
                Me.txtCondFormaPago.Visible = False

                'DetailSection1
                Me.DetailSection1.Height = CType(Me.DetailSection1.Height - Me.txtCondFormaPagoPactada.Height, Unit)

            End If

            If result.Count > 0 Then
                ' The commissions label and table are shown only when at least one commission row
                ' exists.
                txtLabelComisiones.Visible = True
                ctbComisiones.DataSource = result
            Else
                txtLabelComisiones.Visible = False
            End If

            FuncUtiles.CerrarBarraDeProgreso(mForm)

        Else
            ' For an empty sheet the progress form is closed before the warning box, so it does
            ' not stay open behind the dialog.
            FuncUtiles.CerrarBarraDeProgreso(mForm)
            MessageBox.Show("No existen comprobantes en la hoja de ruta", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        Catch
            FuncUtiles.CerrarBarraDeProgreso(mForm)
            ' A bare Throw rethrows the original exception with its stack trace once the progress
            ' form is closed.
            Throw
        End Try
    End Sub

End Class
