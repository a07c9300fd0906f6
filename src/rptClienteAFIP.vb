' Builds a debtor report for a date range. It loads the debts, then fetches the related entities,
' phones, processes, invoices, invoice lines, line prices, extras and taxes in batches keyed by id
' lists, and links them onto each debt in memory. A small progress form, shared through Frm, Pro
' and lbl, first counts the fixed processing steps and then counts one tick per debtor. Finally it
' binds a flat projection of the debts to the crosstab, or hides the crosstab when there are none.
' When the crosstab binds, its sorting and group label expressions are rebuilt from the report
' parameters, so CargarDatos must run before rendering.
Option Compare Text
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MySql.Data.MySqlClient
Imports modEntities
Imports modFunciones
Partial Public Class rptClienteAFIP
    Inherits Telerik.Reporting.Report
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents Crosstab1 As Telerik.Reporting.Crosstab
    Friend WithEvents txtPivot1Fila As Telerik.Reporting.TextBox
    Friend WithEvents txtPivotFila2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Root list of the report: every later query is keyed by ids taken from it, and the crosstab
    ''' binds to a projection of it.
    ''' </summary>
    Private lstDeudores As New List(Of Deuda)
    ''' <summary>
    ''' These lookup lists are each filled by one batch query and then searched in memory per
    ''' debtor, so the loop makes no database calls.
    ''' </summary>
    Private lstEntidades As New List(Of entidad)
    Private lstTelefonos As New List(Of telefono)
    Private lstFacturas As New List(Of factura)
    Private lstFacturasLineas As New List(Of factura_linea)
    Private lstFacturasLineasPrecios As List(Of factura_linea_precio)
    Private lstFacturasExtra As New List(Of factura_extra)
    Private lstFacturasImpuestos As New List(Of factura_impuesto)
    Private lstAgrupacion1 As New List(Of Orden)
    Private lstAgrupacion2 As New List(Of Orden)
    ''' <summary>
    ''' Progress window state shared by the four progress helpers; Frm is replaced by the form that
    ''' FuncUtiles builds around Pro and lbl.
    ''' </summary>
    Private Frm As New Form
    Private Pro As New ProgressBar
    Private lbl As New Label

    Public Sub New(ByVal varSesion As ClsVariablesSesion)
        ' El diseñador requiere esta llamada.
        InitializeComponent()
        ' The session is stored in a shared instance, so the report reads its connection and
        ' branch logo from whatever session was set last.
        ClsVariablesSesion.Instancia = varSesion

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    ''' <summary>
    ''' desde and hasta go straight to Deuda.FillList; iva and the configured interest are copied
    ''' onto every debt before binding.
    ''' </summary>
    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, ByVal iva As Decimal,
                           Optional ByVal Suc As sucursal = Nothing, Optional lstPtvta As List(Of pto_vta) = Nothing)
        ' The interest comes back as text, with "30" as the default; it is shown raw in the header
        ' and converted to Decimal per debtor, so a non-numeric setting throws inside the loop.
        Dim interes As String = parametro.GetValor("PORCENTAJE INTERES VENTA", "30", " permite indicar cual es el porcentaje que se tendrá en cuenta para calcular el interés sobre el total de una venta. ")
        TextBox66.Value = "Interés: " & interes & "%    Iva: " & iva.ToString() & "%"
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        Dim Hoy As Date = ClsMain.FechaHora
        txtImpresion.Value = "Impresión: " & Hoy.ToShortDateString & " " & Hoy.ToShortTimeString
        ' The progress form is shown before the first query so it stays visible through the
        ' database round trips.
        IniciarBarraDeProgresoProcesando(PASOS)
        Try
            IncrementarBarraDeProgresoProcesando(1)
            ' Without a list of points of sale, the debts of every point of sale.
            lstDeudores = Deuda.FillList(desde, hasta, If(lstPtvta, ClsEnumerados.Instancia.lstPtoVta).Select(Function(x) x.id).ToList, ClsVariablesSesion.Instancia.getConn)

            IncrementarBarraDeProgresoProcesando(2)
            ' Distinct keeps each entity to one query entry even when it owns several debts.
            lstEntidades = entidad.FillListByEntidadIds(lstDeudores.Select(Function(x) x.Entidad_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)

            lstTelefonos = telefono.FillListByEntidadIds(lstEntidades.Select(Function(x) x.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)


            IncrementarBarraDeProgresoProcesando(3)
            ' The chain runs debts to processes to invoices, each step keyed by the distinct ids
            ' of the step before.
            Dim lstProcesos = proceso.FillListByProcesoIds(lstDeudores.Select(Function(x) x.Proceso_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            IncrementarBarraDeProgresoProcesando(4)
            lstFacturas = factura.FillListByProcesoIds(lstProcesos.Select(Function(x) x.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            ' Lines, extras and taxes are keyed by invoice ids, but prices are keyed by line ids,
            ' so they must be loaded after the lines.
            lstFacturasLineas = factura_linea.FillListByFacturaIDS(lstFacturas.Select(Function(x) x.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            lstFacturasLineasPrecios = factura_linea_precio.FillListByFacturaLineaIDS(lstFacturasLineas.Select(Function(x) x.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            lstFacturasExtra = factura_extra.FillListByFacturaIDS(lstFacturas.Select(Function(x) x.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            lstFacturasImpuestos = factura_impuesto.FillListByFacturaIDS(lstFacturas.Select(Function(x) x.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            ' The same bar switches from counting steps to counting debtors, one tick per item of
            ' lstDeudores.
            IniciarBarraDeProgresoCargando(lstDeudores.Count)
            For Each deudor In lstDeudores
                deudor.iva = iva
                deudor.porcentaje = Convert.ToDecimal(interes)
                ' Find returns the first match or Nothing.
                deudor.Entidad = lstEntidades.Find(Function(x) deudor.Entidad_id = x.id)
                ' When nothing matches, an empty list is assigned instead of leaving the property
                ' unset, so later code can iterate it.
                If lstTelefonos.FindAll(Function(x) deudor.Entidad_id = x.Entidad_id).Count > 0 Then
                    deudor.Entidad.lst_Telefono = lstTelefonos.FindAll(Function(x) deudor.Entidad_id = x.Entidad_id)
                Else
                    deudor.Entidad.lst_Telefono = New List(Of telefono)
                End If
                deudor.ProcesoDeLaFactura = lstProcesos.Find(Function(x) deudor.Proceso_id = x.id)
                ' When a process has several invoices, only the first one found in lstFacturas is
                ' attached.
                deudor.ProcesoDeLaFactura.Factura = lstFacturas.Find(Function(x) deudor.ProcesoDeLaFactura.id = x.proceso_id)
                ' The id is captured in a local so the lambdas below compare against one fixed
                ' value.
                Dim IDFac = deudor.ProcesoDeLaFactura.Factura.id
                If lstFacturasLineas.FindAll(Function(x) x.factura_id = IDFac).Count > 0 Then
                    deudor.ProcesoDeLaFactura.Factura.lst_FacturaLinea = lstFacturasLineas.FindAll(Function(x) x.factura_id = IDFac)
                Else
                    deudor.ProcesoDeLaFactura.Factura.lst_FacturaLinea = New List(Of factura_linea)
                End If

                If lstFacturasExtra.FindAll(Function(x) x.factura_id = IDFac).Count > 0 Then
                    deudor.ProcesoDeLaFactura.Factura.lst_FacturaExtra = lstFacturasExtra.FindAll(Function(x) x.factura_id = IDFac)
                Else
                    deudor.ProcesoDeLaFactura.Factura.lst_FacturaExtra = New List(Of factura_extra)
                End If
                If lstFacturasImpuestos.FindAll(Function(x) x.Factura_id = IDFac).Count > 0 Then
                    deudor.ProcesoDeLaFactura.Factura.lst_FacturaImpuesto = lstFacturasImpuestos.FindAll(Function(x) x.Factura_id = IDFac)

                Else
                    deudor.ProcesoDeLaFactura.Factura.lst_FacturaImpuesto = New List(Of factura_impuesto)

                End If
                ' Prices are attached to each line of the attached invoice, with an empty list
                ' when a line has none.
                For Each lin In deudor.ProcesoDeLaFactura.Factura.lst_FacturaLinea

                    Dim IDLin = lin.id

                    If lstFacturasLineasPrecios.FindAll(Function(x) x.Factura_linea_id = IDLin).Count > 0 Then
                        lin.lst_Factura_Linea_Precio = lstFacturasLineasPrecios.FindAll(Function(x) x.Factura_linea_id = IDLin)

                    Else
                        lin.lst_Factura_Linea_Precio = New List(Of factura_linea_precio)
                    End If
                Next
                ' The overload without arguments advances one tick for this debtor.
                IncrementarBarraDeProgresoProcesando()
            Next
        Finally
            ' The progress form is closed before binding, whether or not any debts were found, and
            ' also when a query fails.
            Frm.Close()
        End Try
        ' With no debts the crosstab is hidden rather than bound to an empty source.
        If lstDeudores.Count > 0 Then
            CargarParametros()
            ' Property names of this anonymous type become the field names used by crosstab
            ' expressions; cliente, vendedor and localidad are referenced by the sorting and group
            ' labels set during binding.
            Crosstab1.DataSource = lstDeudores.Select(Function(x) New With {
                                                      x.importe_original,
                                                      x.importe_cobrado,
                                                      x.importe_regularizado,
                                                      x.Cliente_State,
                                                          x.Cliente_id,
                                                          x.cliente,
                                                          x.Entidad_id,
                                                          x.fecha_inicial,
                                                          x.importeOriginalFacturado,
                                                          x.Estado,
                                                          x.estado_detalle,
                                                          x.expediente,
                                                          x.convenio,
                                                          .vendedor = x.ProcesoDeLaFactura.Factura.Usuario.ApeyNom,
                                                          .localidad = x.Entidad.Localidad.nombre,
                                                          x.deudor,
                                                          x.proceso_id,
                                                          x.proceso,
                                                          x.Nro_Factura,
                                                          x.tFc,
                                                          x.fFc,
                                                          x.fv,
                                                          x.Cuotas_original,
                                                          x.Vencimiento_original,
                                                          .fechaVencimiento = x.Vencimiento,
                                                          x.ultimo_dia,
                                                          x.DeudaOriginal,
                                                          x.interes,
                                                          x.regularizado,
                                                          x.total_deuda
                                                          }).ToList
        Else
            Crosstab1.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Maximum is set to PASOS, so the label starts at 0%, since the value is 0.
    ''' </summary>
    Private Sub IniciarBarraDeProgresoProcesando(ByVal maximoValor As Integer)
        Frm = FuncUtiles.FormularioProgreso(Pro, lbl)
        Pro.Value = 0
        Pro.Maximum = PASOS
        lbl.Text = "Procesando (Paso " & 1 & " de " & PASOS & " )... " & Math.Round(Pro.Value * 100 / Pro.Maximum).ToString & "%"
        Frm.Show()
        Frm.Refresh()
    End Sub
    ''' <summary>
    ''' Maximum becomes the debtor count, so the per-debtor increments end exactly at Maximum.
    ''' </summary>
    Private Sub IniciarBarraDeProgresoCargando(ByVal maximoValor As Integer)
        Pro.Value = 0
        Pro.Maximum = maximoValor
        lbl.Text = "Cargando... " & Math.Round(Pro.Value * 100 / Pro.Maximum).ToString & "%"
        Frm.Refresh()
    End Sub
    ''' <summary>
    ''' CargarDatos calls this with steps 1 to 4; the label shows the step number, not a percentage.
    ''' </summary>
    Private Sub IncrementarBarraDeProgresoProcesando(ByVal paso As Integer)
        ' The value is held at PASOS because a ProgressBar throws when Value exceeds Maximum, which is
        ' always PASOS in processing mode.
        If paso >= PASOS Then
            Pro.Value = PASOS
        Else
            Pro.Value = paso
        End If
        Pro.Refresh()

        lbl.Text = "Procesando(Paso " & paso & " de " & PASOS & " ).. "
        Frm.Refresh()
    End Sub
    ''' <summary>
    ''' Percent is Value*100/Maximum rounded; for example, 200 debtors after 50 calls gives
    ''' 50*100/200 = 25, so the label reads "Cargando.. 25%".
    ''' </summary>
    Private Sub IncrementarBarraDeProgresoProcesando()
        Pro.Value += 1
        Pro.Refresh()
        lbl.Text = "Cargando.. " & Math.Round(Pro.Value * 100 / Pro.Maximum).ToString & "%"
        Frm.Refresh()
    End Sub
    Private Sub rptClientesQueNoCompran_ItemDataBinding(sender As Object, e As EventArgs)
        ' Sortings are cleared first so repeated binding does not stack duplicate sort rules.
        Crosstab1.Sortings.Clear()
        ' Criterio "2" sorts descending, and any other value sorts ascending; SortColumn is a
        ' field name made into an expression, for example "total_deuda" becomes "=total_deuda".
        If Crosstab1.Report.ReportParameters("Criterio").Value = "2" Then
            Crosstab1.Sortings.AddRange(New Sorting() {New Sorting("=" & Crosstab1.Report.ReportParameters("SortColumn").Value, SortDirection.Desc)})
        Else
            Crosstab1.Sortings.AddRange(New Sorting() {New Sorting("=" & Crosstab1.Report.ReportParameters("SortColumn").Value, SortDirection.Asc)})
        End If
        ' Sorting by client name comes second, so it breaks ties in the chosen column.
        Crosstab1.Sortings.AddRange(New Sorting() {New Sorting("=cliente", SortDirection.Asc)})

        ' Under Option Compare Text these comparisons ignore case, so "IDVENDEDOR" also matches; a
        ' value outside the four listed ones leaves the textbox unchanged.
        Dim Col1 As Object = ReportParameters.Item("Agrupacion1").Value
        If Col1 = "idVendedor" Then
            ' The value is a report expression that joins a caption with the projected vendedor
            ' field.
            txtPivot1Fila.Value = "=""Vendedor: "" + vendedor"
        ElseIf Col1 = "idLocalidad" Then

            txtPivot1Fila.Value = "=""Localidad: "" + localidad"
        ElseIf Col1 = "idConvenio" Then

            txtPivot1Fila.Value = "=""Convenio: "" + convenio"
        ElseIf Col1 = "idNinguna" Then
            ' An empty value leaves the first group row without a caption when no grouping is
            ' chosen.
            txtPivot1Fila.Value = ""
        End If


        ' The second grouping level uses the same mapping, writing to the second group textbox.
        Dim Col2 As Object = ReportParameters.Item("Agrupacion2").Value
        If Col2 = "idVendedor" Then
            txtPivotFila2.Value = "=""Vendedor: "" + vendedor"
        ElseIf Col2 = "idLocalidad" Then

            txtPivotFila2.Value = "=""Localidad: "" + localidad"
        ElseIf Col2 = "idConvenio" Then

            txtPivotFila2.Value = "=""Convenio: "" + convenio"
        ElseIf Col2 = "idNinguna" Then
            txtPivotFila2.Value = ""
        End If

        ' Both raw parameter values are passed on after the captions are set.
        ArmarPivot1y2(ReportParameters.Item("Agrupacion1").Value, ReportParameters.Item("Agrupacion2").Value)
    End Sub

End Class
