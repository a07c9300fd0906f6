' Builds a Telerik debtors report. CargarDatos loads the debts for a date range and a set of
' points of sale, then runs a chain of batched queries to fetch their entities, phones, processes,
' invoices and invoice children. It wires these objects together in memory and binds a flattened
' row list to Crosstab1. A progress window held in the Frm, Pro and lbl fields shows four query
' steps, then one tick per debt. When Crosstab1 binds, its handler rebuilds the sort order and the
' row-group captions from report parameters, and Option Compare Text makes those string
' comparisons case-insensitive.
Option Compare Text
Imports System.ComponentModel
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Newtonsoft
Imports modFunciones
Imports modEntities
Imports modWebServices

Partial Public Class rptClienteAFIP
    Inherits Telerik.Reporting.Report


    ''' <summary>
    ''' Frm starts as an empty form and is then replaced by the window FuncUtiles.FormularioProgreso
    ''' builds around Pro and lbl. Both progress phases update that same window, and CargarDatos
    ''' closes it.
    ''' </summary>
    Private Frm As New System.Windows.Forms.Form
    Private Pro As New System.Windows.Forms.ProgressBar
    Private lbl As New System.Windows.Forms.Label

    ''' <summary>
    ''' Puts the session into modEntities.ClsVariablesSesion.Instancia, which CargarDatos reads for
    ''' the header logo and every database connection, so the report must be built before
    ''' CargarDatos runs.
    ''' </summary>
    Public Sub New(ByVal varSesion As ClsVariablesSesion)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        modEntities.ClsVariablesSesion.Instancia = varSesion
    End Sub
    ''' <summary>
    ''' Each query takes the distinct ids from the previous result. For example, debts pointing at
    ''' processes 5, 5 and 8 request processes [5, 8] only. The loaded rows are then linked per debt
    ''' in memory.
    ''' </summary>
    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, iva As Decimal, Optional Suc As sucursal = Nothing, Optional ByVal lstPtvta As List(Of pto_vta) = Nothing)
        Dim interes = parametro.GetValor("PORCENTAJE INTERES VENTA", "30", " permite indicar cual es el porcentaje que se tendrá en cuenta para calcular el interés sobre el total de una venta. ")
        ' With interes "30" and iva 21, the header reads "Interés: 30%    Iva: 21%".
        TextBox66.Value = "Interés: " & interes & "%    Iva: " & iva.ToString & "%"
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(modEntities.ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        Dim fecha = ClsMain.FechaHora
        txtImpresion.Value = "Impresión: " & fecha.ToShortDateString & " " & fecha.ToShortTimeString()

        ' Step numbers 1 to 4 below mark which batch of queries is running.
        IniciarBarraDeProgresoProcesando(4)
        Try
            IncrementarBarraDeProgresoProcesando(1)
            ' The ids of lstPtvta filter the debts; without a list, the debts of every point of sale.
            lstDeudores = Deuda.FillList(desde, hasta, If(lstPtvta, ClsEnumerados.Instancia.lstPtoVta).Select(Function(p) p.id).ToList, modEntities.ClsVariablesSesion.Instancia.getConn)
            IncrementarBarraDeProgresoProcesando(2)
            lstEntidades = entidad.FillListByEntidadIds(lstDeudores.Select(Function(p) p.Entidad_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            lstTelefonos = telefono.FillListByEntidadIds(lstEntidades.Select(Function(p) p.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            IncrementarBarraDeProgresoProcesando(3)
            Dim lstProcesos = New List(Of proceso)
            lstProcesos = proceso.FillListByProcesoIds(lstDeudores.Select(Function(p) p.idProceso).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            IncrementarBarraDeProgresoProcesando(4)
            lstFacturas = factura.FillListByProcesoIds(lstProcesos.Select(Function(p) p.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            lstFacturasLineas = factura_linea.FillListByFacturaIDS(lstFacturas.Select(Function(p) p.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            lstFacturasLineasPrecios = factura_linea_precio.FillListByFacturaLineaIDS(lstFacturasLineas.Select(Function(p) p.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            lstFacturasExtra = factura_extra.FillListByFacturaIDS(lstFacturas.Select(Function(p) p.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            lstFacturasImpuestos = factura_impuesto.FillListByFacturaIDS(lstFacturas.Select(Function(p) p.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)

            ' The same window switches from the four query steps to one tick per debt.
            IniciarBarraDeProgresoCargando(lstDeudores.Count)
            For Each l In lstDeudores
                l.iva = iva
                l.porcentaje = interes
                ' Find yields Nothing when no entity matches, so each debt's Entidad_id must be
                ' among the loaded entities before lst_Telefono is set.
                l.Entidad = lstEntidades.Find(Function(u) u.id = l.Entidad_id)
                If lstTelefonos.FindAll(Function(m) m.entidad_id = l.Entidad_id).Count > 0 Then
                    l.Entidad.lst_Telefono = lstTelefonos.FindAll(Function(m) m.entidad_id = l.Entidad_id)
                Else
                    ' An empty list rather than Nothing lets the report walk phones, lines,
                    ' extras, taxes and prices without null checks.
                    l.Entidad.lst_Telefono = New List(Of telefono)
                End If
                '!Esto esta mal, no hay relacione entre las Deudas y mas cosas
                l.ProcesoDeLaFactura = lstProcesos.Find(Function(p) p.id = l.idProceso)
                ' The invoice is hung on the debt's process, and every later lookup goes through
                ' l.ProcesoDeLaFactura.Factura, so both finds must succeed.
                l.ProcesoDeLaFactura.Factura = lstFacturas.Find(Function(p) p.id = l.idFactura)
                'Facturas
                Dim id_factura = l.ProcesoDeLaFactura.Factura.id
                If lstFacturasLineas.FindAll(Function(m) m.factura_id = id_factura).Count > 0 Then
                    l.ProcesoDeLaFactura.Factura.lst_FacturaLinea = lstFacturasLineas.FindAll(Function(m) m.factura_id = id_factura)
                Else
                    l.ProcesoDeLaFactura.Factura.lst_FacturaLinea = New List(Of factura_linea)
                End If
                If lstFacturasExtra.FindAll(Function(m) m.factura_id = id_factura).Count > 0 Then
                    l.ProcesoDeLaFactura.Factura.lst_FacturaExtra = lstFacturasExtra.FindAll(Function(m) m.factura_id = id_factura)
                Else
                    l.ProcesoDeLaFactura.Factura.lst_FacturaExtra = New List(Of factura_extra)
                End If
                If lstFacturasImpuestos.FindAll(Function(m) m.factura_id = id_factura).Count > 0 Then
                    l.ProcesoDeLaFactura.Factura.lst_FacturaImpuesto = lstFacturasImpuestos.FindAll(Function(m) m.factura_id = id_factura)
                Else
                    l.ProcesoDeLaFactura.Factura.lst_FacturaImpuesto = New List(Of factura_impuesto)
                End If
                'Factura-Linea
                For Each item_Fac_linea In l.ProcesoDeLaFactura.Factura.lst_FacturaLinea
                    If lstFacturasLineasPrecios.FindAll(Function(m) m.factura_linea_id = item_Fac_linea.id).Count > 0 Then
                        item_Fac_linea.lst_Factura_Linea_Precio = lstFacturasLineasPrecios.FindAll(Function(m) m.factura_linea_id = item_Fac_linea.id)
                    Else
                        item_Fac_linea.lst_Factura_Linea_Precio = New List(Of factura_linea_precio)
                    End If
                Next
                ' This is called once per debt, so Pro.Value ends exactly at the Maximum set from
                ' lstDeudores.Count.
                IncrementarBarraDeProgresoProcesando()
            Next
        Finally
            ' The window closes before the crosstab is bound, whether or not any debts were found,
            ' and also when a query fails.
            Frm.Close()
        End Try

        If lstDeudores.Count > 0 Then
            CargarParametros()
            ' The rows are flattened into anonymous objects whose property names become the
            ' crosstab fields. For example, vendedor, localidad and convenio are the fields named
            ' by the grouping expressions in the binding handler. The entity columns suffixed
            ' _proceso come from the process's entity, not from the debt's own entity.
            Dim dd = lstDeudores.Select(Function(p) New With {p.idEntidad, p.id, p.Entidad.nombre_razon_social, p.Entidad.apellido_fantansia, p.Entidad.nro_documento, p.idProceso, p.fecha_factura, p.importe_factura, .pto_vta = p.ProcesoDeLaFactura.Factura.Pto_vta.numero, p.ProcesoDeLaFactura.Factura.numero, p.importe_total_recupero, p.ProcesoDeLaFactura.Factura.Empresa.razon_social, p.iva, .id_entidad_proceso = p.ProcesoDeLaFactura.Entidad.id, .nombre_entidad_proceso = p.ProcesoDeLaFactura.Entidad.nombre_razon_social, .apellido_entidad_proceso = p.ProcesoDeLaFactura.Entidad.apellido_fantansia, .convenio = p.ProcesoDeLaFactura.Entidad.Convenio.nombre, .id_convenio = p.ProcesoDeLaFactura.Entidad.Convenio.id, .vendedor = p.ProcesoDeLaFactura.Factura.Usuario.ApeyNom, p.ProcesoDeLaFactura.Entidad.localidad, p.ProcesoDeLaFactura.Entidad.cpa, p.ProcesoDeLaFactura.Fec_estado, p.ProcesoDeLaFactura.estado, .fecha = p.fecha_factura, p.ProcesoDeLaFactura.Fec_gestion, p.ProcesoDeLaFactura.Factura.Fecha_imp_total, p.ProcesoDeLaFactura.Factura.ImpTotal, p.fec_mora, p.importe_interes, p.importe_iva}).ToList
            Crosstab1.DataSource = dd
        Else
            ' With no debts there is nothing to bind, so the crosstab is hidden instead.
            Crosstab1.Visible = False
        End If
    End Sub

    Private Sub IniciarBarraDeProgresoProcesando(ByVal maximoValor As Integer)
        Frm = FuncUtiles.FormularioProgreso(Pro, lbl)
        Pro.Value = 0
        ' The query phase always has four steps, matching the four calls in CargarDatos, and the
        ' label opens at step 1 with 0%.
        Pro.Maximum = 4
        lbl.Text = "Procesando (Paso " & 1 & " de " & 4 & " )... " & Math.Round((Pro.Value * 100) / Pro.Maximum).ToString & "%"
        Frm.Show()
        Frm.Refresh()

    End Sub
    Private Sub IniciarBarraDeProgresoCargando(ByVal maximoValor As Integer)
        Pro.Value = 0
        Pro.Maximum = maximoValor
        ' The percentage is Value*100/Maximum rounded. It starts at 0%.
        lbl.Text = "Cargando... " & Math.Round((Pro.Value * 100) / Pro.Maximum).ToString & "%"
        Frm.Refresh()

    End Sub
    Private Sub IncrementarBarraDeProgresoProcesando(ByVal paso As Integer)
        If paso >= 4 Then
            ' Values of 4 or more are pinned to 4 so the bar never passes its Maximum.
            Pro.Value = 4
        Else
            Pro.Value = paso
        End If
        Pro.Refresh()
        lbl.Text = "Procesando(Paso " & paso & " de " & 4 & " ).. "
        Frm.Refresh()
    End Sub

    Private Sub IncrementarBarraDeProgresoProcesando()
        ' One tick per debt. With 12 debts, the third call shows Round(3*100/12) = 25%.
        Pro.Value += 1
        Pro.Refresh()
        lbl.Text = "Cargando.. " & Math.Round((Pro.Value * 100) / Pro.Maximum).ToString & "%"
        Frm.Refresh()
    End Sub

    Private Sub rptClientesQueNoCompran_ItemDataBinding(sender As Object, e As EventArgs) Handles Crosstab1.ItemDataBinding


        ' The sortings are cleared on each binding so that the rules added below do not pile up on
        ' top of earlier ones.
        Me.Crosstab1.Sortings.Clear()

        If Me.Crosstab1.Report.ReportParameters("Criterio").Value = "2" Then 'Descendente
            ' The SortColumn value is used as a field name inside an expression. For example,
            ' "importe_factura" becomes "=importe_factura". Criterio "2" sorts descending, and any
            ' other value sorts ascending.
            Me.Crosstab1.Sortings.AddRange(New Sorting() {New Sorting("=" & Me.Crosstab1.Report.ReportParameters("SortColumn").Value, SortDirection.Desc)})
        Else 'Ascendente
            Me.Crosstab1.Sortings.AddRange(New Sorting() {New Sorting("=" & Me.Crosstab1.Report.ReportParameters("SortColumn").Value, SortDirection.Asc)})
        End If

        ' Added after the chosen column, so the name only orders rows that tie on that column.
        Me.Crosstab1.Sortings.AddRange(New Sorting() {New Sorting("=nombre_razon_social", SortDirection.Asc)})

        ' ''agrupamiento de los datos
        Select Case Me.ReportParameters("Agrupacion1").Value
            ' Each grouping parameter selects which field labels its pivot row. "idNinguna" blanks
            ' the caption, and any other value leaves the textbox as it was.
            Case "idVendedor"
                txtPivot1Fila.Value = "=""Vendedor: "" + vendedor"
            Case "idLocalidad"
                txtPivot1Fila.Value = "=""Localidad: "" + localidad"
            Case "idConvenio"
                txtPivot1Fila.Value = "=""Convenio: "" + convenio"
            Case "idNinguna"
                txtPivot1Fila.Value = ""
        End Select
        Select Case Me.ReportParameters("Agrupacion2").Value
            Case "idVendedor"
                txtPivotFila2.Value = "=""Vendedor: "" + vendedor"
            Case "idLocalidad"
                txtPivotFila2.Value = "=""Localidad: "" + localidad"
            Case "idConvenio"
                txtPivotFila2.Value = "=""Convenio: "" + convenio"
            Case "idNinguna"
                txtPivotFila2.Value = ""
        End Select
        ' The raw grouping values are passed on unchanged, after both captions are set.
        ArmarPivot1y2(CStr(Me.ReportParameters("Agrupacion1").Value), CStr(Me.ReportParameters("Agrupacion2").Value))
    End Sub
End Class
