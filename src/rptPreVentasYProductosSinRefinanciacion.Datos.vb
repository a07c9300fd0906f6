' Builds the data for the pre-sales and products report over a date range and branch. It loads
' pre-sales, then their entities and clients, and can narrow them to a wholesale category or to
' chosen client categories. It then fetches the payments, lines and stock items of the pre-sales
' that remain. A shared lambda splits each amount among a pre-sale's payments, and the result
' fills two crosstabs with the same rows and a product crosstab. A progress form stays open while
' this runs and is closed on both success and failure. Option Compare Text makes the file's string
' comparisons case-insensitive.
Option Compare Text

Imports modEntities
Imports modRecursos
Imports System.Windows.Forms.DataVisualization.Charting
Imports modFunciones
Imports modFiscal
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports modEntidad
Imports System.Security.Cryptography.X509Certificates
Imports System.Data.SqlTypes
Imports Telerik.Reporting

Partial Public Class rptPreVentasYProductosSinRefinanciacion
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Fills the class-level lists lstPrefac, lstEnti, lstPrePagos, lstPreFacturaLineas and
    ''' lstProductoStk in this order, since each load is keyed by ids from the previous one. A
    ''' SucursalID of 0 labels the header with the session's branch.
    ''' </summary>
    Public Sub CargarDatos(desde As Date, hasta As Date, Optional SucursalID As Integer = 0, Optional ByVal CatCliMayorista As Boolean = False, Optional ByVal visualizarImporte As Boolean = True, Optional ByVal lstClienteCat As List(Of cliente_categoria) = Nothing)
        picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        txtFecha.Value = "Impresión: " & ClsMain.FechaHora
        If SucursalID > 0 Then
            ' Find returns Nothing when no branch has this sub id, and this line runs before the
            ' Try, so that failure goes to the caller.
            txtFechas.Value = ClsEnumerados.Instancia.lst_Sucursal.Find(Function(x) x.sucursal_sub_id = SucursalID).v_EmpresaSucursal & vbCrLf
        Else
            txtFechas.Value = ClsVariablesSesion.Instancia.Sucursal.v_EmpresaSucursal & vbCrLf
        End If
        txtFechas.Value &= "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString & vbCrLf
        ' Only the wholesale case changes the title; otherwise the designer's title stays.
        If CatCliMayorista Then
            txtReporte.Value = "Reporte de Pre Ventas Mayorista"
        End If
        Dim fLoad As New Form
        Dim pb As New ProgressBar
        Dim lblInfo As New Label

        ' The form returned here replaces the one created above and shows pb and lblInfo.
        fLoad = FuncUtiles.FormularioProgreso(pb, lblInfo)

        pb.Value = 0
        ' Five matches the five increments made below, one per loading stage.
        pb.Maximum = 5
        lblInfo.Text = "Buscando información . . ."
        fLoad.Show()

        Try
            lstPrefac = ModEntities.prefactura.FillListByParameters(ClsVariablesSesion.Instancia.getConn, desde, hasta, SucursalID)
            pb.Value += 1
            fLoad.Refresh()
            ' Distinct ids fetch each entity once, even when it has many pre-sales.
            Dim lstEntidadIds As List(Of Integer) = lstPrefac.Select(Function(p) p.entidad_id).Distinct.ToList
            lstEnti = ModEntities.entidad.FillListByEntidadIds(lstEntidadIds, ClsVariablesSesion.Instancia.getConn)

            ' Clients are fetched with the entity ids, and the Find below pairs a client with the
            ' entity of the same id.
            Dim lstClienteIds As List(Of Integer) = lstEnti.Select(Function(e) e.id).Distinct.ToList
            Dim lstCliente = ModEntities.cliente.FillListByClienteIds(lstClienteIds, ClsVariablesSesion.Instancia.getConn)
            For Each e In lstEnti
                ' An entity with no matching client gets Nothing here, and both category filters
                ' below read e.Cliente.
                e.Cliente = lstCliente.Find(Function(c) c.id = e.id)
            Next
            pb.Value += 1
            fLoad.Refresh()

            If CatCliMayorista Then
                ' The category id is read as text with a default of "8" and is compared with each
                ' category id.
                Dim idcatmayorista As String = parametro.GetValor("ID CATEGORIA MAYORISTA", "8", "", ClsEnumerados.Acceso.Sistema)
                Dim lstCat = ModEntities.ClsEnumerados.Instancia.lstClienteCategoria.FindAll(Function(c) c.id = idcatmayorista)

                ' Entities without the wholesale category are dropped, and then their pre-sales
                ' are dropped too.
                lstEnti = lstEnti.Where(Function(e) e.Cliente.lstCategoria.Exists(Function(c) c.id = idcatmayorista)).ToList()

                lstPrefac = lstPrefac.Where(Function(l) lstEnti.Select(Function(x) x.id).Contains(l.entidad_id)).ToList()

            End If

            ' This filter runs after the wholesale one, so an entity must pass both.
            If lstClienteCat IsNot Nothing AndAlso lstClienteCat.Any Then
                Dim lstCat As New List(Of cliente_categoria)
                For Each _cc In lstClienteCat
                    ' Selected ids that are missing from the known category list are skipped. If
                    ' none are known, lstCat is empty and every entity is filtered out.
                    Dim _cat = ModEntities.ClsEnumerados.Instancia.lstClienteCategoria.Find(Function(c) c.id = _cc.id)
                    If _cat IsNot Nothing Then
                        lstCat.Add(_cat)
                    End If
                Next
                lstEnti = lstEnti.Where(Function(e) e.Cliente.lstCategoria.Exists(Function(c) lstCat.Select(Function(cx) cx.id).Contains(c.id))).ToList()

                lstPrefac = lstPrefac.Where(Function(l) lstEnti.Select(Function(x) x.id).Contains(l.entidad_id)).ToList()


            End If
            ' The parameter offers the selected categories or, with none selected, the user's
            ' categories sorted by name. Its Value preselects all of them.
            Dim parCategoria As ReportParameter = Me.ReportParameters("parCategoria")
            Dim lstCats As New List(Of cliente_categoria)
            parCategoria.AvailableValues.ValueMember = "id"
            parCategoria.AvailableValues.DisplayMember = "categoria"
            Try
                If lstClienteCat IsNot Nothing AndAlso lstClienteCat.Any Then
                    For Each _cc In lstClienteCat
                        Dim _cat = ModEntities.ClsEnumerados.Instancia.lstClienteCategoria.Find(Function(c) c.id = _cc.id)
                        If _cat IsNot Nothing Then
                            lstCats.Add(_cat)
                        End If
                    Next
                Else
                    lstCats = ClsVariablesSesion.Instancia.Usuario.vLstClienteCategoria.ToList().OrderBy(Function(x) x.categoria).ToList()
                End If

                parCategoria.AvailableValues.DataSource = lstCats
            Catch ex As Exception
                ' Any failure while building the list is replaced by this message, which names the
                ' user's roles and user.
                Throw New Exception("No se encontraron categorías para los roles: " & ClsVariablesSesion.Instancia.Usuario.vRoles & " del usuario: " & ClsVariablesSesion.Instancia.Usuario.usuario)
            End Try
            parCategoria.Value = (From cc In lstCats Select cc.id).Distinct.ToArray()
            ' This only clears the local reference; the parameter keeps its values.
            parCategoria = Nothing


            ' Payments and lines are both keyed by the distinct ids of the pre-sales left after
            ' filtering.
            lstPrePagos = ModEntities.prefactura_pago.FillListByPreFacturaIds((From x In lstPrefac Select x.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            pb.Value += 1
            fLoad.Refresh()

            lstPreFacturaLineas = ModEntities.prefactura_linea.FillListByPreFacturaIDS((From x In lstPrefac Select x.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            pb.Value += 1
            fLoad.Refresh()

            ' Only lines that point to a stock item are used. With none, lstProductoStk keeps
            ' whatever it held before.
            Dim lstProdStkIds As List(Of Integer) = (From l In lstPreFacturaLineas Where l.producto_stk_id > 0 Select l.producto_stk_id).ToList()
            If lstProdStkIds.Any Then
                lstProductoStk = ModEntities.producto_stk.FillListByIds(lstProdStkIds, ClsVariablesSesion.Instancia.getConn)
            End If

            pb.Value += 1
            fLoad.Refresh()

            CargarParametros(visualizarImporte)

            ' With no pre-sales, a message is shown instead, and the crosstabs get no new data
            ' source.
            If lstPrefac.Count > 0 Then

                ' The part of a line's amount that falls on one payment of its pre-sale.
                Dim Parte = Function(importe As Decimal, pa As ModEntities.prefactura_pago)
                                ' With payments totalling 0, each payment gets importe / count,
                                ' e.g. 280 over two payments gives 140 each. Otherwise the share
                                ' is importe * payment / total.
                                Dim pagos = lstPrePagos.FindAll(Function(x) x.prefactura_id = pa.prefactura_id)
                                Dim totalPagos = pagos.Sum(Function(x) x.importe)
                                Return importe * If(totalPagos = 0, 1, pa.importe) / If(totalPagos = 0, pagos.Count, totalPagos)
                            End Function

                If visualizarImporte Then
                    ' One row per payment and line pair, so a pre-sale with two payments lists
                    ' each line twice. Importe is quantity times price minus discount, e.g. 3 *
                    ' 100 - 20 = 280, shared among the pre-sale's payments by their amounts: paid
                    ' 300 and 100, the rows get 210 and 70 (evenly when the payments add up to 0).
                    ' Nro drops the first five characters and converts the rest, so
                    ' "0001-00000042" gives 42. Text that is not numeric throws and ends up in the
                    ' message box.
                    Crosstab1.DataSource = (From p In lstPrefac Join e In lstEnti On p.entidad_id Equals e.id Join pa In lstPrePagos On p.id Equals pa.prefactura_id Join pl In lstPreFacturaLineas On p.id Equals pl.prefactura_id Select p.id, p.usuario_id, pa.prefactura_id, pa.forma_pago_id, p.fecha, marca = "X", e.Cliente.vPrimerCliCategoria.cliente_categoria_id, p.nro_prefactura, p.v_TareaEstado, AyN = e.AyN & " (" & p.v_MostrarUnPagoReducido & ")", e.cuitOdni, pa.v_FormaPagoNombre, importe = Parte((pl.cantidad * pl.precio) - pl.bonificacion, pa), p.v_Usuario, nro = CInt(p.nro_prefactura.Substring(5))).ToList()
                Else
                    ' Same rows as above, but AyN is the plain name without the reduced-payment
                    ' suffix.
                    Crosstab1.DataSource = (From p In lstPrefac Join e In lstEnti On p.entidad_id Equals e.id Join pa In lstPrePagos On p.id Equals pa.prefactura_id Join pl In lstPreFacturaLineas On p.id Equals pl.prefactura_id Select p.id, p.usuario_id, pa.prefactura_id, pa.forma_pago_id, p.fecha, marca = "X", e.Cliente.vPrimerCliCategoria.cliente_categoria_id, p.nro_prefactura, p.v_TareaEstado, e.AyN, e.cuitOdni, pa.v_FormaPagoNombre, importe = Parte((pl.cantidad * pl.precio) - pl.bonificacion, pa), p.v_Usuario, nro = CInt(p.nro_prefactura.Substring(5))).ToList()
                End If
                ' Both crosstabs are bound to the same list, so they show identical rows.
                Me.Crosstab2.DataSource = Me.Crosstab1.DataSource


                ' More than five column groups switches the page to landscape.
                If Me.Crosstab1.ColumnGroups.Count > 5 Then
                    Me.PageSettings.Landscape = True
                End If

                ' Each stock item counts as 1 unit. The join with payments repeats it once per
                ' payment of its pre-sale, each row with the payment's share of it, as the amounts.
                Dim lstProductos = (From p In lstProductoStk Join pfl In lstPreFacturaLineas On p.id Equals pfl.producto_stk_id Join pf In lstPrefac On pfl.prefactura_id Equals pf.id Join pp In lstPrePagos On pf.id Equals pp.prefactura_id Select deposito_id = p.vUltimoMovimiento.Deposito.id, producto_id = p.producto_id, cod_bar = p.cod_bar, cliente_categoria_id = pf.Entidad.Cliente.vPrimerCliCategoria.cliente_categoria_id, producto_descripcion = p.descripcion, deposito_nombre = p.v_Deposito, usuario_id = pf.Usuario.entidad_id, forma_pago_id = pp.forma_pago_id, cantidad = Parte(1D, pp)).ToList()


                If cfg_Configuracion.Param_USA_PRODUCTO_CANTIDAD = "1" Then
                    ' When this setting is "1", lines with a product but no stock item are added
                    ' with their own quantity, shared among the payments in the same way.
                    lstProductos.AddRange((From pfl In lstPreFacturaLineas Join pf In lstPrefac On pfl.prefactura_id Equals pf.id Join pp In lstPrePagos On pf.id Equals pp.prefactura_id Where pfl.producto_id > 0 AndAlso pfl.producto_stk_id = 0 Select deposito_id = pfl.deposito_id, producto_id = pfl.producto_id, cod_bar = pfl.cod_bar, cliente_categoria_id = pf.Entidad.Cliente.vPrimerCliCategoria.cliente_categoria_id, producto_descripcion = pfl.descripcion, deposito_nombre = NombreDeposito(pfl.deposito_id), usuario_id = pf.Usuario.entidad_id, forma_pago_id = pp.forma_pago_id, cantidad = Parte(pfl.cantidad, pp)).ToList())
                End If

                ' Product rows are ordered by barcode before binding.
                CrosstabProductos.DataSource = lstProductos.OrderBy(Function(x) x.cod_bar).ToList()

            Else

                ' The progress form is closed after this message, by the line that follows the If.
                MessageBox.Show("No se han encontrado movimientos en este período de tiempo", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            End If
            ' Closed here on success and in the Catch on failure, so the progress form never stays
            ' open.
            fLoad.Close()
        Catch ex As Exception
            fLoad.Close()
            ' Errors from any stage are shown only by their message and are not rethrown.
            MessageBox.Show(ex.Message)
        End Try


    End Sub


End Class
