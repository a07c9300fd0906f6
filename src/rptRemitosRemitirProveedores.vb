' Builds a report of purchase invoices in a date range that still have lines with quantity pending
' on a delivery note, joined with their supplier and user. CargarDatos is the entry point: it
' opens the form returned by CargarBarraDeProgreso, sets the header logo and print time, and
' stores the range. It then runs ProcesarConsulta to load, filter and bind the data, and
' CargarParametros to fill the supplier and user parameters and close that form. The lists filled
' by ProcesarConsulta are shared state that CargarParametros reads, so the two must run in that
' order.
Option Compare Text

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities.ClsVariablesSesion
Imports modFunciones.FuncUtiles

Partial Public Class rptRemitosRemitirProveedores
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Opened in CargarDatos and closed only at the end of CargarParametros, so it is still open
    ''' while the no-results message shows.
    ''' </summary>
    Private frmBP As Form

    Private desde As Date
    Private hasta As Date

    Private lstFactPendientes As New List(Of modEntities.factura)
    Private lstFactLinea As New List(Of modEntities.factura_linea)
    Private lstProveedores As New List(Of modEntities.proveedor)
    Private lstUsuario As New List(Of modEntities.usuario)

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub CargarDatos(Desde As Date, Hasta As Date)

        frmBP = CargarBarraDeProgreso()

        picLogoEmpresa.Value = Bytes2Image(modEntities.ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        txtImpresion.Value = "Impresión: " & modEntities.ClsVariablesSesion.Instancia.FechaHora

        Me.desde = Desde
        Me.hasta = Hasta

        ProcesarConsulta()
        CargarParametros()

    End Sub

    Private Sub ProcesarConsulta()

        Me.lstFactPendientes = modEntities.factura.FillListByParameters(modEntities.ClsVariablesSesion.Instancia.getConn, "", desde, hasta, 0, False, "PROVEEDOR", 0, "AMBOS", False, 0, 0, Nothing, 0, 0, False, 0, 0, Nothing, 0, False, False, Nothing, False, Nothing, Nothing, Nothing, Nothing)
        ' Keeps an invoice only if its type is COMPRA and at least one of its lines has pending
        ' quantity above zero and a product reference of either kind. Option Compare Text makes
        ' the type test case-insensitive. For example, a line with pending 2 and producto_id 5
        ' keeps its invoice.
        Me.lstFactPendientes = Me.lstFactPendientes.Where(Function(f) f.tipo_factura = "COMPRA" AndAlso f.lst_FacturaLinea.Exists(Function(x) x.v_CantidadPendienteRemitoLinea > 0 And (x.producto_stk_id > 0 Or x.producto_id > 0))).ToList

        If Me.lstFactPendientes.Count > 0 Then

            Me.lstProveedores = modEntities.proveedor.FillListByEntidadIDS(Me.lstFactPendientes.Select(Function(fp) fp.entidad_id).Distinct.Distinct.ToList, modEntities.ClsVariablesSesion.Instancia.getConn)
            Me.lstUsuario = modEntities.usuario.FillListByUsuarioIds(Me.lstFactPendientes.Select(Function(fp) fp.usuario_id).Distinct.Distinct.ToList, modEntities.ClsVariablesSesion.Instancia.getConn)

            Me.lstFactLinea = modEntities.factura_linea.FillListByFacturaIDS(Me.lstFactPendientes.Select(Function(fp) fp.id).Distinct.Distinct.ToList, modEntities.ClsVariablesSesion.Instancia.getConn)

            modEntities.factura.CargarRelaciones(Me.lstFactPendientes, Me.lstFactLinea, True)

            ' Inner joins drop any line whose invoice has no matching supplier or user. Every line
            ' of a kept invoice is listed, including lines with nothing pending, because the
            ' pending test only selected invoices.
            ctbFacturas.DataSource = (From f In Me.lstFactPendientes
                          Join fl In Me.lstFactLinea On f.id Equals fl.factura_id
                          Join p In Me.lstProveedores On f.entidad_id Equals p.entidad_id
                          Join u In Me.lstUsuario On f.usuario_id Equals u.entidad_id
                          Order By f.fecha
                          Select f.Entidad.ApeyNom, proveedor_id = p.entidad_id, vendedor_id = u.entidad_id, fl.factura_id, nroYTipoFactura = f.tipo & " " & f.nro_factura, fecha = f.fecha.ToShortDateString, fl.id, vSubTotal = fl.v_Subtotal, vSubTotalP = fl.v_SubtotalParcial, vCantPendiente = fl.v_CantidadPendienteRemitoLinea, vCantTotal = fl.cantidad, vUsuario = f.Usuario.ApeyNom).ToList

        Else
            ' With no results, lstProveedores and lstUsuario stay empty, so CargarParametros gives
            ' both parameters empty lists.
            ctbFacturas.DataSource = Nothing
            MessageBox.Show("No se encontró resultados con los criterios de búsqueda seleccionados.", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub CargarParametros()

        ctbFacturas.Sortings.Clear()

        With ctbFacturas.Report.ReportParameters("parProveedores").AvailableValues
            .ValueMember = "id"
            .DisplayMember = "entidad"
            .DataSource = Me.lstProveedores
            ' This replaces the assignment above, so the choices are id and razon_social pairs
            ' sorted by name.
            .DataSource = (From p In Me.lstProveedores
                            Select id = p.entidad_id, entidad = p.razon_social
                            Order By entidad).ToList
        End With
        ' Preselects every listed supplier, with duplicate ids removed.
        Me.Report.ReportParameters("parProveedores").Value = (From c In Me.lstProveedores
                                                                    Select c.entidad_id).Distinct.ToArray

        With ctbFacturas.Report.ReportParameters("parUsuarios").AvailableValues
            .ValueMember = "id"
            .DisplayMember = "entidad"
            .DataSource = Me.lstUsuario
            .DataSource = (From v In Me.lstUsuario
                            Select id = v.entidad_id, entidad = v.Entidad.ApeyNom
                            Order By entidad).ToList
        End With
        ' Preselects every listed user in the same way.
        Me.Report.ReportParameters("parUsuarios").Value = (From v In Me.lstUsuario
                                                                    Select v.entidad_id).Distinct.ToArray

        CerrarBarraDeProgreso(frmBP)
    End Sub

    Private Sub ctbComisiones2_ItemDataBinding(sender As Object, e As EventArgs) Handles ctbFacturas.ItemDataBinding

    End Sub
End Class
