' Builds a sales report for a date range by loading invoices, then narrowing them to the chosen
' branch, fiscal flag and client categories, and binding the result to three crosstabs.
' CargarDatos pulls invoices first, then their entities, clients, payments, lines, stock products
' and latest movements, each keyed by ids from the earlier step, and links them in memory. Every
' query after the category filters uses the narrowed invoice list, so those filters must run
' before payments and lines are loaded. A progress form is shown for the whole load and is closed
' in the Finally block even if a query fails. With Option Compare Text, string tests such as "CTA
' CTE" and "1" ignore case.
Option Compare Text

Imports Telerik.Reporting
Imports modEntities
Imports modFunciones


Partial Public Class rptVentasYProductosSinRefinanciacion
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' The header is filled first. Then the data is loaded in stages, and the crosstabs are bound
    ''' only when at least one invoice survives the filters.
    ''' </summary>
    Public Sub CargarDatos(desde As Date, hasta As Date, fiscal As Boolean?,
                     Optional SucursalID As Integer = 0, Optional CatCliMayorista As Boolean = False, Optional cargarImportes As Boolean = True, Optional lstClienteCat As List(Of cliente_categoria) = Nothing)

        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        txtFecha.Value = "Fecha de Impresión :" + ClsVariablesSesion.Instancia.FechaHoy.ToShortDateString
        If SucursalID > 0 Then
            ' A positive SucursalID takes the name from the enumerated branch with that id, while
            ' zero or less uses the session branch.
            txtFechas.Value = ClsEnumerados.Instancia.lst_Sucursal.Find(Function(f) f.id = SucursalID).v_EmpresaSucursal + vbCrLf
        Else
            txtFechas.Value = ClsVariablesSesion.Instancia.Sucursal.v_EmpresaSucursal + vbCrLf
        End If
        txtFechas.Value += "Desde: " + desde.ToShortDateString + " Hasta: " + hasta.ToShortDateString + vbCrLf

        Dim strFiscal As String
        ' The nullable fiscal flag maps to a three-way text filter for the invoice query. Nothing
        ' gives "AMBOS", True gives "SI" and False gives "NO".
        If fiscal Is Nothing Then
            strFiscal = "AMBOS"
        Else
            If fiscal Then
                strFiscal = "SI"
            Else
                strFiscal = "NO"
            End If
        End If

        If CatCliMayorista Then
            txtReporte.Value = "Reporte de Ventas Mayorista"
        End If

        Dim frm = New Form
        Dim pg = New ProgressBar
        Dim lbl = New Label

        ' The form built on the line above is replaced by the one FuncUtiles.FormularioProgreso
        ' returns for pg and lbl.
        frm = FuncUtiles.FormularioProgreso(pg, lbl)
        pg.Value = 0
        ' The maximum of 5 matches the five increments below, so the bar is full just before the
        ' crosstabs are bound.
        pg.Maximum = 5
        lbl.Text = "Buscando información . . ."
        frm.Show()
        Try
            ' levanto las facturas 
            lstF = factura.FillListByParameters(ClsVariablesSesion.Instancia.getConn, "", desde, hasta, 0, False, "CLIENTE", 0, strFiscal, False, SucursalID)

            pg.Value += 1
            frm.Refresh()

            ' levanto las entidades 
            Dim lstEntId = lstF.Select(Function(f) f.entidad_id).Distinct.ToList()
            ' Entities are fetched only for the distinct entity ids that appear on the loaded
            ' invoices.
            lstEnti = entidad.FillListByEntidadIds(lstEntId, ClsVariablesSesion.Instancia.getConn)

            ' levanto los clientes
            Dim lstCli = cliente.FillListByClienteIds(lstEntId, ClsVariablesSesion.Instancia.getConn)
            For Each ent In lstEnti
                ' Find returns the first client with a matching entidad_id, or Nothing when there
                ' is none.
                ent.Cliente = lstCli.Find(Function(f) f.entidad_id = ent.id)
            Next

            ' las categorias de clientes son un lista se busca que algun objeto este en la categoria
            ' entonces hay que traer los cliente_clientecat y filtrar por las categorìas
            ' busco los objetos cliente_categoria enumerados
            ' que se encuentren en la lista de categorias seleccionadas
            If lstClienteCat IsNot Nothing AndAlso lstClienteCat.Any Then
                ' Selected categories are swapped for the enumerated instances with the same id.
                ' Ids that are not in the enumeration are dropped.
                Dim lstCatCliEnum = New List(Of cliente_categoria)
                For Each cat In lstClienteCat
                    Dim catCli = ClsEnumerados.Instancia.lstClienteCategoria.Find(Function(fi) fi.id = cat.id)
                    If catCli IsNot Nothing Then
                        lstCatCliEnum.Add(catCli)
                    End If
                Next
                'filtro la lista de entidades
                lstEnti = lstEnti.Where(Function(fi) fi.Cliente.vPrimerCliCategoria IsNot Nothing AndAlso
                         lstCatCliEnum.Select(Function(l) l.id).Contains(fi.Cliente.vPrimerCliCategoria.cliente_categoria_id)).ToList
                'filtro las facturas
                lstF = lstF.Where(Function(l) lstEnti.Select(Function(x) x.id).Contains(l.entidad_id)).ToList
            End If

            pg.Value += 1
            frm.Refresh()

            ' si la opcion es solo mayorista filtro
            If CatCliMayorista Then
                ' The mayorista category id comes from a system parameter that falls back to the
                ' given default. When a category list was also passed, this filter runs on what is
                ' already filtered, so both must match.
                Dim idCatMayorista = parametro.GetValor("ID CATEGORIA MAYORISTA", "8", "", ClsEnumerados.Acceso.Sistema)
                Dim lstCatCliEnum = ClsEnumerados.Instancia.lstClienteCategoria.FindAll(Function(fi) fi.id = idCatMayorista)
                'filtro la lista de entidades
                lstEnti = lstEnti.Where(Function(fi) fi.Cliente.vPrimerCliCategoria IsNot Nothing AndAlso
                                                lstCatCliEnum.Select(Function(l) l.id).Contains(fi.Cliente.vPrimerCliCategoria.cliente_categoria_id)).ToList
                'filtro las facturas
                lstF = lstF.Where(Function(l) lstEnti.Select(Function(x) x.id).Contains(l.entidad_id)).ToList
            End If


            ' levanto los pagos
            lstPagos = pago.FillListByFacturaIds(lstF.Select(Function(f) f.id).Distinct.ToList(), ClsVariablesSesion.Instancia.getConn)

            pg.Value += 1
            frm.Refresh()


            ' levanto los Lineas Facturas
            lstFacturaLineas = factura_linea.FillListByFacturaIDS(lstF.Select(Function(f) f.id).Distinct.ToList(), ClsVariablesSesion.Instancia.getConn)

            For Each f In lstF
                ' Each invoice gets its own lines, while its tax, extra and per-line price lists
                ' are set to empty lists rather than left unset.
                f.lst_FacturaLinea = lstFacturaLineas.FindAll(Function(l) l.factura_id = f.id)
                f.lst_FacturaImpuesto = New List(Of factura_impuesto)
                f.lst_FacturaExtra = New List(Of factura_extra)

                For Each fl In f.lst_FacturaLinea
                    fl.lst_Factura_Linea_Precio = New List(Of factura_linea_precio)
                Next
            Next

            'levanto las Cta Ctes de los pagos
            Dim lstCtaCte = pago_ctacte.FillListByPagoIds(lstPagos.Select(Function(x) x.id).ToList(), ClsVariablesSesion.Instancia.getConn)
            For Each p In lstPagos
                ' Only payments whose method type is "CTA CTE" get their current-account record,
                ' the first one found for that payment id.
                If p.Forma_pago.tipo = "CTA CTE" Then
                    p.PagoCtaCte = lstCtaCte.Find(Function(f) f.pago_id = p.id)
                End If
            Next

            Dim lstCatCli = cliente_cliente_cat.FillListByClienteIds(lstEntId, ClsVariablesSesion.Instancia.getConn)
            For Each cli In lstCli
                ' Category link rows are matched by their cliente_id against the client's
                ' entidad_id.
                cli.lst_ClienteClienteCat = lstCatCli.FindAll(Function(f) f.cliente_id = cli.entidad_id)
            Next

            pg.Value += 1
            frm.Refresh()

            ' Only lines tied to a stock product (producto_stk_id > 0) take part in the stock and
            ' movement lookups.
            Dim lstProductoStkIds = lstFacturaLineas.Where(Function(l) l.producto_stk_id > 0).Select(Function(l) l.producto_stk_id).ToList()
            If lstProductoStkIds.Any Then
                lstProductoStk = producto_stk.FillListByIds(lstProductoStkIds, ClsVariablesSesion.Instancia.getConn)
            End If

            pg.Value += 1
            frm.Refresh()

            For Each f In lstF
                ' Lines are reassigned here and payments are attached, so every invoice carries
                ' both before the report joins run.
                f.lst_FacturaLinea = lstFacturaLineas.FindAll(Function(l) l.factura_id = f.id)
                f.lst_Pago = lstPagos.FindAll(Function(l) l.factura_id = f.id)
            Next

            Dim lstMovs As List(Of movimiento)
            If lstProductoStkIds.Any Then
                ' The last movements for each stock id are loaded once and then shared out to each
                ' line's stock product by id.
                lstMovs = movimiento.FillListUltimosByProductoStkIds(lstProductoStkIds, ClsVariablesSesion.Instancia.getConn)
                For Each fl In lstFacturaLineas
                    fl.Producto_stk = lstProductoStk.Find(Function(f) f.id = fl.producto_stk_id)
                    If fl.Producto_stk IsNot Nothing Then
                        fl.Producto_stk.lst_Movimiento = lstMovs.FindAll(Function(x) x.producto_stk_id = fl.Producto_stk.id)
                    End If
                Next
            End If

            If lstF.Any Then
                CargarParametros(cargarImportes, lstClienteCat)
                ' These are inner joins, so an invoice with no payment is left out, and an invoice
                ' with several payments gives one row per payment. When
                ' Param_USA_PRODUCTO_CANTIDAD is "1", each row counts 1; otherwise it carries the
                ' payment amount. For example, payments of 100 and 50 give cantidad 1 and 1, or
                ' 100 and 50.
                Dim lst = (From f In lstF
                        Join e In lstEnti On e.id Equals f.entidad_id
                    Join cli In lstCli On cli.entidad_id Equals f.entidad_id
                    Join p In lstPagos On p.factura_id Equals f.id
                          Select id_Deposito_Origen=0,
                                  id_Deposito_Destino=0,
                                  fecha=f.fecha.Date,
                                  cat=cli.vPrimerCliCategoria.cliente_categoria_id,
                                  cat_desc=cli.vPrimerCliCategoria.desc_cat,
                                  prod_desc=DBNull.Value,
                                  Origen=DBNull.Value,
                                  id_notacredito=f.Notacredito_id,
                                  id_vendedor=f.Usuario.entidad_id,
                                  p.forma_pago_id,
                                  cantidad=(IIf(cfg_Configuracion.Param_USA_PRODUCTO_CANTIDAD = "1", 1, p.monto))).ToList()

                If lst.Any Then
                    ' Both summary crosstabs share the same row list.
                    Crosstab1.DataSource = lst
                    Crosstab2.DataSource = lst

                    ' More than five column groups switches the page to landscape.
                    If Me.Crosstab1.ColumnGroups.Count > 5 Then
                        PageSettings.Landscape = True
                    End If

                    ' Each stock-product line is paired with every payment of its invoice, with
                    ' cantidad 1D per pair. For example, one line on an invoice with two payments
                    ' adds two rows.
                    Dim lstProdDataItem = (From p In lstProductoStk
                                          Join fl In lstFacturaLineas On p.id Equals fl.producto_stk_id
                        Join f In lstF On fl.factura_id Equals f.id
                        Join cli In lstCli On f.entidad_id Equals cli.entidad_id
                        Join pa In lstPagos On f.id Equals pa.factura_id
                                           Select id_Deposito_Origen=p.v_deposito_id,
                            p.producto_id,
                            p.cod_bar,
                            cat=cli.vPrimerCliCategoria.cliente_categoria_id,
                            prod_desc=p.descripcion,
                            Origen=p.v_Deposito,
                            id_vendedor=f.Usuario.entidad_id,
                            pa.forma_pago_id,
                            cantidad=1D).ToList
                    ' In quantity mode, lines that have a producto_id but no stock id are added
                    ' too. They use the line's own quantity and take the depot name from
                    ' NombreDeposito.
                    If cfg_Configuracion.Param_USA_PRODUCTO_CANTIDAD = "1" Then
                        lstProdDataItem.AddRange((From fl In lstFacturaLineas
                                        Join f In lstF On fl.factura_id Equals f.id
                                        Join cli In lstCli On f.entidad_id Equals cli.entidad_id
                                        Join pa In lstPagos On f.id Equals pa.factura_id
                                        Where fl.producto_id > 0 AndAlso fl.producto_stk_id = 0
                                        Select id_Deposito_Origen=fl.deposito_id,
                                            fl.producto_id,
                                            fl.cod_bar,
                                            cat=cli.vPrimerCliCategoria.cliente_categoria_id,
                                            prod_desc=fl.descripcion,
                                            Origen=NombreDeposito(fl.deposito_id),
                                            id_vendedor=f.Usuario.entidad_id,
                                            pa.forma_pago_id,
                                            cantidad=fl.cantidad).ToList)
                    End If


                    ' Product rows are ordered by barcode before binding.
                    CrosstabProductos.DataSource = (From item In lstProdDataItem
                                                    Order By item.cod_bar).ToList
                End If

            Else
                ' When no invoice remains after filtering, a warning is shown instead and nothing
                ' is bound.
                MessageBox.Show("No se han encontrado movimientos en este período de tiempo",
                                "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            End If

        Finally
            ' The progress form is closed and disposed on every exit path, including exceptions.
            frm.Close()
            frm.Dispose()
        End Try
    End Sub

End Class
