Option Compare Text

Imports modEntities
Imports modFunciones
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports Telerik.Reporting.Charting
Imports System.Threading.Tasks
Imports System.Windows.Forms


Partial Public Class rptProductosDevueltosPorVendedor
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' The arguments go into fields that CargarCabecera, CargarListas and CargarCrosstab1 read. The
    ''' parameters and the crosstab are loaded only after the lines exist.
    ''' </summary>
    Public Sub CargarDatos(ByVal desde As Date, hasta As Date, Vendedor As usuario)

        ' pForm starts as a plain form, so the Catch block has a form to close even if
        ' CargarBarraDeProgreso itself throws.
        Dim pForm As New Form
        ' These assignments must come before CargarCabecera and CargarListas, which use the seller
        ' and the dates.
        Me.Vendedor = Vendedor
        Me.desde = desde
        Me.hasta = hasta

        Try

            'Cargar Barra de Progreso 
            pForm = FuncUtiles.CargarBarraDeProgreso

            CargarCabecera()

            CargarListas()

            ' With no lines, parameters and crosstab stay unloaded; the progress form is still
            ' closed below.
            If lstFacturaLinea Is Nothing OrElse lstFacturaLinea.Count = 0 Then
                MessageBox.Show("No se han encontrado operaciones dentro de los parámetros seleccionados.", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                CargarParametros()
                CargarCrosstab1()
            End If


            'Cerrar formulario de progreso
            FuncUtiles.CerrarBarraDeProgreso(pForm)


        Catch ex As Exception

            'Cerrar formulario de progreso
            FuncUtiles.CerrarBarraDeProgreso(pForm)
            Throw ex

        End Try

    End Sub

    ''' <summary>
    ''' Joins the codigo of each value in the processed report's Zona parameter, separated by " - ".
    ''' </summary>
    Private ReadOnly Property zonasSeleccionadas As String
        Get
            Dim Sr As String = ""

            ' A Nothing parameter value leaves the result as "".
            If Me.Rep.Parameters("Zona").Value IsNot Nothing Then
                Dim lstZonas As IList = Me.Rep.Parameters("Zona").Value.ToList()
                For Each obj As modEntities.zona In lstZonas
                    Sr = Sr & obj.codigo & " - "
                Next
                ' Removes the trailing " - " separator: codes A and B build "A - B - " and return
                ' "A - B". With no zones the result is "".
                If Sr.Length > 3 Then
                    Sr = Sr.Remove(Sr.Length - 3)
                End If
            End If

            Return Sr
        End Get
    End Property

    ''' <summary>
    ''' Reads Dias from the processed report Rep, which holds the values the user chose.
    ''' </summary>
    Private ReadOnly Property DiasSeleccionados As String
        Get
            ' Returns "0" when there is no processed report or no Dias value yet.
            If Me.Rep Is Nothing = False Then
                If Me.Rep.Parameters("Dias").Value IsNot Nothing Then
                    ' The parameter value is returned as it stands and converted to String
                    ' implicitly.
                    Return Me.Rep.Parameters("Dias").Value
                Else
                    Return "0"
                End If
            Else
                Return "0"
            End If

        End Get
    End Property

    ''' <summary>
    ''' Fills the logo, print time, printing user and subtitle from the session and the stored dates
    ''' and seller. Vendedor must be set, because the subtitle reads its usuario and ApeyNom.
    ''' </summary>
    Private Sub CargarCabecera()
        'Logo 
        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        Me.tbxImpreso.Value = ClsVariablesSesion.Instancia.FechaHora
        Me.tbxImpresoPor.Value = ClsVariablesSesion.Instancia.Usuario.usuario
        Me.tbxSubTitulo.Value = "Desde el " & desde.ToShortDateString & " al " & hasta.ToShortDateString & vbCrLf & "Vendedor: " & Vendedor.usuario + " - " & Vendedor.ApeyNom

        ' Built before CargarParametros sets Dias, so the group size here is whatever
        ' DiasSeleccionados returns at this point.
        Me.tbxObservaciones.Value = "Las columnas fueron agrupadas de a " & DiasSeleccionados & " dias, " &
             "a partir de la fecha: " & FuncUtiles.DesdeHastaToLongDateString(desde, desde) & vbCrLf &
             "En la cabecera se muestra la fecha de inicio y fin de cada grupo de días que posea ventas/devoluciones."

        ' Also runs before CargarParametros, so it lists the parameter values the report holds at
        ' this moment.
        tbxParametroSeleccionado.Value = "Parámetros seleccionados: " & ClsReportes.getFiltrosSeleccionados(Me.Report)


    End Sub

    ''' <summary>
    ''' Resets every list, then runs the database queries on a Task while the UI thread waits in the
    ''' loop below.
    ''' </summary>
    Private Sub CargarListas()

        ' Because the lists are recreated here, a second CargarDatos call starts from empty lists
        ' instead of adding to the previous rows.
        lstFacturaLinea = New List(Of factura_linea)
        Dim lstCredDeb As New List(Of modEntities.cred_deb)
        Dim lstFacturasLineasYNC As New List(Of modEntities.factura_linea)
        Dim lstFacturas As New List(Of modEntities.factura)
        lstClienteSucursal = New List(Of cliente_sucursal)

        Dim t As New Task(Sub()

                              With ClsVariablesSesion.Instancia

                                  ' Sales lines are the lines of active VENTA invoices of this
                                  ' seller dated from desde to hasta inclusive. They are read
                                  ' without change tracking.
                                  lstFacturaLinea = (From fl In .contexto.factura_linea.AsNoTracking
                                                     Where
                           fl.Factura.tipo_factura = "VENTA" AndAlso
                           fl.Factura.fecha >= desde AndAlso
                           fl.Factura.fecha <= hasta AndAlso fl.Factura.vendedor_id = Vendedor.id AndAlso fl.Factura.activo
                                                     Select fl
                               ).ToList

                                  ' This query does not filter on invoice type. The credit note
                                  ' and DEVOLUCION checks run in memory on the loaded records just
                                  ' below.
                                  lstCredDeb =
                                  (From cd In .contexto.cred_deb.AsNoTracking
                                   Where cd.vendedor_id = Vendedor.id AndAlso
                           cd.Factura.fecha >= desde AndAlso
                           cd.Factura.fecha <= hasta AndAlso cd.Factura.activo
                                   Select cd
                               ).ToList

                              End With

                              ' Notas de creditos Emitidas y Devoluciones
                              lstFacturasLineasYNC = (From cd In lstCredDeb
                                                      Where cd.Factura.tipo_factura.Equals("NOTA DE CREDITO") AndAlso cd.origen IsNot Nothing AndAlso cd.origen.tipo.Equals("DEVOLUCION")
                                                      From fl In cd.Factura.factura_linea
                                                      Select fl
                           ).ToList

                              ' Sales lines and return credit note lines share one list;
                              ' CargarCrosstab1 splits them again by tipo_factura into vendido and
                              ' devuelto.
                              lstFacturaLinea.AddRange(lstFacturasLineasYNC)

                              ' Only records with an origen are kept, and the invoice of each
                              ' origen is collected into lstFacturas.
                              Dim lstOrigenFacturas As List(Of modEntities.cred_deb) = (From cd In lstCredDeb
                                                                                        Where cd.origen IsNot Nothing
                                                                                        Select cd).ToList

                              lstFacturas = (From cd In lstOrigenFacturas
                                             Select cd.origen.factura
                           ).ToList

                              'Cargo tb los cliente_sucursal de las facturas
                              lstClienteSucursal = (From fl In lstFacturaLinea
                                                    Select fl.Factura.Cliente_Sucursal
                       ).ToList

                          End Sub)

        ' The lambda writes the captured list variables on a worker thread. The UI thread reads
        ' them only after the task has run to completion.
        t.Start()

        ' The UI thread polls the task and pumps messages so the progress form keeps repainting. A
        ' fault is rethrown here as the task's AggregateException.
        While t.Status <> TaskStatus.RanToCompletion

            ' Processing window messages here lets the progress form repaint and respond during
            ' the wait.
            Application.DoEvents()

            If t.IsFaulted Then
                ' The real error is wrapped inside this AggregateException. CargarDatos catches
                ' it, closes the progress form and throws it again.
                Throw t.Exception
            End If

        End While

    End Sub

    ''' <summary>
    ''' Sets the available values and default value of Zona, Detalle, Producto, Dias, SortColumn and
    ''' Criterio on the crosstab's report definition.
    ''' </summary>
    Private Sub CargarParametros()

        Dim DS As Telerik.Reporting.ReportParameterAvailableValues


        ' lstClienteSucursal has one entry per line, repeats included, so Distinct is what leaves
        ' each zone object once. The zones are ordered by codigo.
        Dim lstZona = (From s In lstClienteSucursal Select s.Zona).Distinct.OrderBy(Function(Zona) Zona.codigo).ToList

        DS = Me.Crosstab1.Report.ReportParameters("Zona").AvailableValues
        DS.DisplayMember = "nombre"
        DS.ValueMember = "id"
        DS.DataSource = lstZona

        ' Every zone starts selected, so the first view covers all of them.
        Me.Crosstab1.Report.ReportParameters("Zona").Value = (From z In lstZona Select z.id).ToArray()

        ' Orden takes the value first and the display text second, bound through ValueMember "id"
        ' and DisplayMember "valor".
        Dim lstDetalle As New List(Of Orden)
        lstDetalle.Add(New Orden("NO", "NO"))
        lstDetalle.Add(New Orden("SI", "SI"))

        DS = Me.Crosstab1.Report.ReportParameters("Detalle").AvailableValues
        DS.DisplayMember = "valor"
        DS.ValueMember = "id"
        DS.DataSource = lstDetalle

        ' Detail starts switched off.
        Me.Crosstab1.Report.ReportParameters("Detalle").Value = "NO"

        '---------------------------
        Dim p As List(Of modEntities.producto) = (From s In lstFacturaLinea Select s.Producto).Distinct.OrderBy(Function(Producto) Producto.descripcion).ToList

        ' The products are first collected in descripcion order, but the list bound to the
        ' dropdown is sorted again by vCodDesc.
        DS = Me.Crosstab1.Report.ReportParameters("Producto").AvailableValues
        DS.DisplayMember = "vCodDesc"
        DS.ValueMember = "id"
        DS.DataSource = (From x In p Select x).OrderBy(Function(x) x.vCodDesc).ToList()

        ' Every product starts selected as well.
        Me.Crosstab1.Report.ReportParameters("Producto").Value = (From z In p Select z.id).ToArray()
        '--------------------------------------------


        '--------------------------------------------

        Dim lstDias As New List(Of Orden)


        ' Days 1 to 45 are offered one by one, then only 60, 90 and 120.
        For i = 1 To 45
            ' The values 1 to 45 are added as numbers, while 60, 90 and 120 are added as strings.
            lstDias.Add(New Orden(i, i))
        Next

        lstDias.Add(New Orden("60", "60"))
        lstDias.Add(New Orden("90", "90"))
        lstDias.Add(New Orden("120", "120"))


        DS = Me.Crosstab1.Report.ReportParameters("Dias").AvailableValues
        DS.DisplayMember = "valor"
        DS.ValueMember = "id"
        DS.DataSource = lstDias

        ' The default grouping follows the range length: 100 days gives 90, 40 days gives 30, and
        ' 30 days or fewer gives 7.
        Dim cantidadDeDiasEnElRango As Integer = DateDiff(DateInterval.Day, desde, hasta)

        ' The tests are strictly greater, so a range of exactly 120 days falls to the next branch
        ' and gets 90. DateDiff counts day boundaries, so 1 March to 31 March counts 30 days and
        ' gives 7.
        If cantidadDeDiasEnElRango > 120 Then
            Me.Crosstab1.Report.ReportParameters("Dias").Value = "120"
        ElseIf cantidadDeDiasEnElRango > 90 Then
            Me.Crosstab1.Report.ReportParameters("Dias").Value = "90"
        ElseIf cantidadDeDiasEnElRango > 60 Then
            Me.Crosstab1.Report.ReportParameters("Dias").Value = "60"
        ElseIf cantidadDeDiasEnElRango > 45 Then
            Me.Crosstab1.Report.ReportParameters("Dias").Value = "45"
        ElseIf cantidadDeDiasEnElRango > 30 Then
            Me.Crosstab1.Report.ReportParameters("Dias").Value = "30"
        Else
            Me.Crosstab1.Report.ReportParameters("Dias").Value = "7"
        End If

        Dim LstOrdenarPor As New List(Of Orden)
        LstOrdenarPor.Add(New Orden("producto", "Producto"))
        LstOrdenarPor.Add(New Orden("SUM(vendido)", "Vendidos"))
        LstOrdenarPor.Add(New Orden("SUM(devuelto)", "Devueltos"))
        ' These ids are sort expressions over the crosstab fields, not plain column names.
        LstOrdenarPor.Add(New Orden("((SUM(devuelto) *1) / SUM(vendido))", "Porcentaje"))

        DS = Me.Crosstab1.Report.ReportParameters("SortColumn").AvailableValues
        DS.DisplayMember = "valor"
        DS.ValueMember = "id"
        DS.DataSource = LstOrdenarPor
        ' By default the rows are sorted by product, ascending.
        Me.Crosstab1.Report.ReportParameters("SortColumn").Value = "producto"

        Dim lstCriterio As New List(Of Orden)
        lstCriterio.Add(New Orden("ASC", "Ascendente"))
        lstCriterio.Add(New Orden("DESC", "Descendente"))

        DS = Me.Crosstab1.Report.ReportParameters("Criterio").AvailableValues
        DS.DisplayMember = "valor"
        DS.ValueMember = "id"
        DS.DataSource = lstCriterio

        Me.Crosstab1.Report.ReportParameters("Criterio").Value = "ASC"


    End Sub

    ''' <summary>
    ''' Builds two donut series, sold and returned, from the crosstab rows of a single product, with
    ''' one item per day block.
    ''' </summary>
    Private Sub Graficar()

        'Cargo el Chart con los datos
        Dim Producto_Id As Integer = 0

        Dim serieVendidos As New ChartSeries
        Dim serieDevueltos As New ChartSeries
        Dim itemVendido As New ChartSeriesItem
        Dim itemDevuelto As New ChartSeriesItem

        Try
            ' Only the first selected product is charted.
            Producto_Id = Me.Rep.Parameters("Producto").Value(0)
        Catch ex As Exception
            Throw ex
        End Try


        ' Both series show item labels in the legend and differ only in name and label column.
        serieVendidos.Appearance.LegendDisplayMode = ChartSeriesLegendDisplayMode.ItemLabels
        serieVendidos.DataLabelsColumn = "Vendidos"
        serieVendidos.Name = "Vendidos"
        serieVendidos.Type = ChartSeriesType.Donut

        serieDevueltos.Appearance.LegendDisplayMode = ChartSeriesLegendDisplayMode.ItemLabels
        serieDevueltos.DataLabelsColumn = "Devueltos"
        serieDevueltos.Name = "Devueltos"
        serieDevueltos.Type = ChartSeriesType.Donut


        ' Late-bound access that relies on the property names built in CargarCrosstab1
        ' (productoId, colId, vendido, devuelto).
        For Each itm In Me.Crosstab1.DataSource

            'CAPTURO SOLO LOS PRODUCTOS ELEGIDOS
            If itm.productoId = Producto_Id Then
                ' A new item is created on every matching row, so each Add receives its own
                ' object.
                itemVendido = New ChartSeriesItem

                ' XValue is the day block number colId. Both series get one item for the same
                ' block.
                itemVendido.XValue = itm.colId
                itemVendido.YValue = itm.vendido
                itemVendido.Label.TextBlock.Text = itm.vendido
                itemVendido.Appearance.Exploded = True
                serieVendidos.Items.Add(itemVendido)

                itemDevuelto = New ChartSeriesItem

                itemDevuelto.XValue = itm.colId
                itemDevuelto.YValue = itm.devuelto
                itemDevuelto.Label.TextBlock.Text = itm.devuelto
                itemDevuelto.Appearance.Exploded = True
                serieDevueltos.Items.Add(itemDevuelto)
            End If


        Next

        ' Clearing first keeps repeated calls from stacking old series on the chart.
        Chart1.Series.Clear()

        Chart1.DefaultType = ChartSeriesType.Donut
        Chart1.ChartTitle.TextBlock.Text = "Desempeño Vendidos / Devueltos"
        Chart1.Series.Add(serieVendidos)
        Chart1.Series.Add(serieDevueltos)

    End Sub

    ''' <summary>
    ''' Groups lines by product and by day block counted from desde. Each block is Me.dias days
    ''' wide, and the result becomes the crosstab's data source.
    ''' </summary>
    Private Sub CargarCrosstab1()

        ' Lines with producto_id 0 or less never reach the crosstab.
        Dim lstFiltro = lstFacturaLinea.Where(Function(fl) fl.producto_id > 0).
                                    GroupBy(Function(fl) New With {Key .producto_id = fl.producto_id,
                                                                   Key .colId = DateDiff(DateInterval.Day, desde, fl.Factura.fecha) \ Me.dias},
                                            Function(a, b) New With {.producto_id = a.producto_id, .colId = a.colId, .ItemDetalle = b}).
                                    Select(Function(x) New With {.productoId = x.producto_id,
                                                                 .producto = x.ItemDetalle.First.Producto.cod_bar + " - " + x.ItemDetalle.First.Producto.DescMarc,
                                                                 .vendido = x.ItemDetalle.Sum(Function(z) IIf(z.Factura.tipo_factura.Equals("VENTA"), z.cantidad, 0)),
                                                                 .devuelto = x.ItemDetalle.Sum(Function(z) IIf(z.Factura.tipo_factura.Equals("NOTA DE CREDITO"), z.cantidad, 0)),
                                                                 .colId = x.colId, .rangoCol = String.Format("{0} - {1}", desde.AddDays(x.colId * dias).ToShortDateString, desde.AddDays(dias + (x.colId * dias)).ToShortDateString)}).ToList


        ' Graficar reads the properties productoId, colId, vendido and devuelto of these rows by
        ' name.
        Me.Crosstab1.DataSource = lstFiltro

    End Sub


End Class
