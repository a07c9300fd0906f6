' Builds a report of invoice lines for the invoices that factura.FillListByOEPendientes returns
' for the range desde to hasta, and binds one row per line to the ctbFacturas table. Each lookup
' is keyed by ids taken from the previous result: invoices lead to entities, then clients, then
' salespeople, then invoice lines. The loaded lists are fields, so CargarParametros can fill the
' parClientes and parVendedores pickers from them. ProcesarConsulta has to run first, because
' lstClientes and lstVendedores are only filled when invoices are found.
Imports modEntities
Imports modFunciones
Imports MySql.Data.MySqlClient

Partial Public Class rptRemitosRemitirClientes
    Inherits Telerik.Reporting.Report

    Private Sub ProcesarConsulta()

        ' Every query uses the session connection, and the result is kept in a field shared with
        ' the rest of the class.
        lstFactPendientes = factura.FillListByOEPendientes(ClsVariablesSesion.Instancia.getConn,
                                                   desde,
                                                   hasta)

        ' With no invoices, none of the follow-up lists are reloaded and they keep whatever they
        ' held before.
        If lstFactPendientes.Count > 0 Then

            ' One Distinct already removes repeated ids, so the second call does not change the
            ' list.
            Dim EntidadIds As List(Of Integer) = lstFactPendientes.Select(Function(fp As factura) fp.entidad_id).Distinct.Distinct.ToList

            lstEntidad = entidad.FillListByEntidadIds(EntidadIds, ClsVariablesSesion.Instancia.getConn)

            ' These are entity ids, and the client lookup matches them against each client's
            ' entidad_id.
            Dim ClienteIds As List(Of Integer) = lstEntidad.Select(Function(e As entidad) e.id).Distinct.Distinct.ToList

            lstClientes = cliente.FillListByEntidadIdsCliente(ClienteIds, ClsVariablesSesion.Instancia.getConn, True)

            ' The invoice's usuario_id serves as the salesperson key, so the lookup searches users
            ' by id.
            Dim VendedorIds As List(Of Integer) = lstFactPendientes.Select(Function(fp As factura) fp.usuario_id).Distinct.Distinct.ToList

            lstVendedores = usuario.FillListByUsuarioIds(VendedorIds, ClsVariablesSesion.Instancia.getConn)

            Dim FacturaIds As List(Of Integer) = lstFactPendientes.Select(Function(fp As factura) fp.id).Distinct.Distinct.ToList

            lstFactLinea = factura_linea.FillListByFacturaIDS(FacturaIds, ClsVariablesSesion.Instancia.getConn)

            'Completar Caches
            factura.CargarRelaciones(lstFactPendientes, lstFactLinea, True)

            ' Inner joins, so an invoice line is dropped if its invoice has no matching entity,
            ' client or salesperson. The salesperson is matched on usuario_id against the user's
            ' id. f.Entidad, f.Usuario and lst_OrdenEntregaLinea come from the
            ' CargarRelaciones call above. Delivered and pending values add up all delivery-order
            ' lines and give 0 when there are none. For example, pending quantities of 3 and 2
            ' give vCantPendiente = 5.
            ctbFacturas.DataSource = (From f In lstFactPendientes
                Join fl In lstFactLinea On f.id Equals fl.factura_id
                Join en In lstEntidad On f.entidad_id Equals en.id
                Join cl In lstClientes On en.id Equals cl.entidad_id
                Join v In lstVendedores On f.usuario_id Equals v.id
                Order By f.fecha
                Select entidad_id = f.entidad_id,
                       ApeyNom = f.Entidad.ApeyNom,
                       cliente_id = cl.entidad_id,
                       vendedor_id = v.entidad_id,
                       factura_id = fl.factura_id,
                       nroYTipoFactura = f.tipo & " " & f.nro_factura,
                       fecha = f.fecha.ToShortDateString,
                       FacturaLineaID = fl.id,
                       CodigoDeBarra = fl.v_CodigoBarra,
                       Descripcion = fl.descripcion,
                       vSubTotal = fl.v_Subtotal,
                       Entregada = fl.lst_OrdenEntregaLinea.Sum(Function(x) x.v_SubTotalParcial),
                       NroOE = f.vNroOE,
                       vCantPendiente = fl.lst_OrdenEntregaLinea.Sum(Function(x) x.v_CantidadPendienteEntrega),
                       vSubTotalP = fl.lst_OrdenEntregaLinea.Sum(Function(x) Math.Round(x.v_CantidadPendienteEntrega * x.v_PrecioVenta, 2)),
                       vCantTotal = fl.cantidad,
                       vVendedor = f.Usuario.ApeyNom).ToList
        Else
            ' Clearing the source leaves the table empty instead of showing rows from an earlier
            ' run.
            ctbFacturas.DataSource = Nothing
            MessageBox.Show("No se encontró resultados con los criterios de búsqueda seleccionados.", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub CargarParametros()

        ' With the table sortings cleared, rows keep the date order set by Order By f.fecha in
        ' ProcesarConsulta.
        Me.ctbFacturas.Sortings.Clear()

        With Me.ctbFacturas.Report.ReportParameters.Item("parClientes").AvailableValues
            .ValueMember = "id"
            .DisplayMember = "entidad"
            .DataSource = Me.lstClientes
            ' The list bound here has fields named id and entidad to match ValueMember and
            ' DisplayMember, with id set to the client's entidad_id, sorted alphabetically by
            ' name.
            .DataSource =
                (From c As cliente In Me.lstClientes
                 Select id = c.entidad_id, entidad = c.Entidad.ApeyNom).OrderBy(Function(a) a.entidad).ToList
        End With

        With Me.Report.ReportParameters.Item("parClientes")
            ' Setting the value to every distinct client entidad_id means all clients start out
            ' selected, and these values match the id member offered above.
            .Value = (From c As cliente In Me.lstClientes
                  Select c.entidad_id).Distinct.ToArray
        End With

        With Me.ctbFacturas.Report.ReportParameters.Item("parVendedores").AvailableValues
            .ValueMember = "id"
            .DisplayMember = "entidad"
            .DataSource = Me.lstVendedores
            ' Salespeople are offered by their entidad_id, while ProcesarConsulta matched them to
            ' invoices by user id.
            .DataSource =
                (From v As usuario In Me.lstVendedores
                 Select id = v.entidad_id, entidad = v.Entidad.ApeyNom).OrderBy(Function(a) a.entidad).ToList
        End With

        With Me.Report.ReportParameters.Item("parVendedores")
            .Value = (From v As usuario In Me.lstVendedores
                  Select v.entidad_id).Distinct.ToArray
        End With

        ' Closing frmBP here means the progress bar stays visible until both parameters are
        ' filled.
        FuncUtiles.CerrarBarraDeProgreso(frmBP)

    End Sub

    Private Sub ctbFacturas_ItemDataBinding(sender As Object, e As EventArgs) Handles ctbFacturas.ItemDataBinding

    End Sub


End Class
