' Builds a reseller commission report from the in-memory invoice list. CargarDatos fills the
' header and the margin coefficient, then calls ProcesarConsulta, then CargarParametros.
' ProcesarConsulta filters invoices and groups their lines into the crosstab's rows, pricing each
' product for its client. CargarParametros relies on lstFactura already being filled by that
' query. At bind time the ToggleVisibility parameter shows or hides the user, client and invoice
' detail groups.
Option Compare Text

Imports modEntidad
Imports modFunciones
Imports Telerik.Reporting
Imports modEntities

Partial Public Class rptComisionParaRevendedor
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Fraction set in CargarDatos before ProcesarConsulta reads it inside the task lambda, so that
    ''' order of calls must hold.
    ''' </summary>
    Dim coeficienteGanancia As Decimal = 0
    ''' <summary>
    ''' Last applied detail state; it starts False, so groups are only reconfigured when the
    ''' parameter differs from it.
    ''' </summary>
    Dim mostrarDetalle As Boolean = False
    Private Class Orden
        Public Property id As String

        Public Property valor As Boolean

        ''' <summary>
        ''' Arguments arrive as Object and are converted on assignment, so a value that can't become
        ''' String or Boolean throws at runtime.
        ''' </summary>
        Public Sub New(_id As Object, _valor As Object)
            id = _id
            valor = _valor
        End Sub
    End Class

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, ByVal conciliados As Boolean?)

        ' Created up front so the Catch block always has a form to pass to CerrarBarraDeProgreso,
        ' even if loading the bar fails.
        Dim frmProgreso As New Form

        Try
            frmProgreso = FuncUtiles.CargarBarraDeProgreso()

            picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

            ' The time uses a 12-hour clock with an AM/PM marker.
            tbxFechaImpresion.Value = "Impreso: " & ClsVariablesSesion.Instancia.FechaHora.ToString("dd-MM-yyyy") & " " & ClsVariablesSesion.Instancia.FechaHora.ToString("hh:mm tt")
            tbxUsuarioImpresion.Value = "Impreso por: " & ClsVariablesSesion.Instancia.Usuario.usuario

            tbxRangoFecha.Value = FuncUtiles.DesdeHastaToLongDateString(desde, hasta)

            ' The parameter is a percentage; the commission takes it as a fraction, 30 gives 0.30.
            coeficienteGanancia = CDec(parametro.GetValor("PORCENTAJE_GANANCIA_MAXIMA_MAYORISTA", "30", "Porcentaje del 1 al 100 para la ganancia máxima que puede obtener el Revendedor como comisión.")) / 100

            ' Must precede CargarParametros, which reads the lstFactura this fills.
            ProcesarConsulta(desde, hasta, conciliados)

            CargarParametros()

            FuncUtiles.CerrarBarraDeProgreso(frmProgreso)
        Catch ex As Exception
            ' The progress bar is closed on both the success and failure paths before the
            ' exception propagates.
            FuncUtiles.CerrarBarraDeProgreso(frmProgreso)
            Throw ex
        End Try

    End Sub
    Private Sub ProcesarConsulta(ByVal desde As Date, ByVal hasta As Date, ByVal conciliados As Boolean?)
        ' The query runs off the UI thread while the loop below keeps the window responsive.
        Dim t As Task =
            New Task(Sub()
                         ' Dates compare on the Date part, so invoices from any time on the hasta
                         ' day are kept; a Nothing conciliados keeps both confirmed and
                         ' unconfirmed; clients with a trimmed, case-insensitive "PUNTO DE VENTA"
                         ' category are excluded.
                         lstFactura = ClsEnumerados.Instancia.lstFactura.FindAll(Function(f) f.anulada = False And f.entidad_id <> 0 And
                                                                                     f.fecha_y_hora.Date >= desde And f.fecha_y_hora.Date <= hasta And
                                                                                     (conciliados Is Nothing OrElse f.confirmado = conciliados) And
                                                                                     f.Cliente IsNot Nothing AndAlso f.Cliente.comision AndAlso
                                                                                     f.Cliente.cliente_categoria.Find(Function(x) x.categoria.ToUpper.Trim.Equals("PUNTO DE VENTA".Trim.ToUpper)) Is Nothing)

                         Dim tablaRoot As Telerik.Reporting.Table = Crosstab1

                         ' Grouping by four keys gives one row per product per invoice; all fields
                         ' come from the group's first line, and prices are recomputed from the
                         ' product and client rather than read from the line.
                         tablaRoot.DataSource = From fl As factura_linea In lstFactura.SelectMany(Function(f) f.factura_linea)
                                                Group By fl.Factura.usuario_id, fl.Factura.entidad_id, fl.factura_id, fl.Producto_stk.producto_id
                                                Into Group
                                                Select New With {usuario_id,
                            .Revendedor = Group.First.Factura.Usuario.nombre,
                            entidad_id, .Cliente = Group.First.Factura.Cliente.AyN,
                            factura_id, .Factura = Group.First.Factura.nro_factura & " - " & Group.First.Factura.tipo, .Fecha = Group.First.Factura.fecha,
                            producto_id, .Cod_barra = Group.First.cod_bar, .Producto = Group.First.Producto_stk.Producto.DescMarc,
                            .PrecioMayorista = getPrecioMayorista(Group.First.Producto_stk.Producto),
                            .PrecioVenta = getPrecioVenta(Group.First.Producto_stk.Producto, Group.First.Factura.Cliente),
                            .PrecioBonificacion = getPrecioBonificacion(Group.First.Producto_stk.Producto, Group.First.Factura.Cliente),
                            .PorcentajeBonificacion = getPorcentajeBonificacion(Group.First.Producto_stk.Producto, Group.First.Factura.Cliente),
                            .PrecioComision = getPrecioComision(Group.First.Producto_stk.Producto, Group.First.Factura.Cliente, coeficienteGanancia)
                                                    }
                     End Sub)
        t.Start()
        ' Polls the task; a fault is rethrown as the task's AggregateException.
        While t.Status <> TaskStatus.RanToCompletion
            Application.DoEvents()
            If t.IsFaulted Then Throw t.Exception
        End While
    End Sub
    ''' <summary>
    ''' Sale price minus the wholesale share: sale 130, wholesale 100, coefficient 0.30 gives 130 -
    ''' 30 = 100.
    ''' </summary>
    Private Function getPrecioComision(ByVal P As producto, ByVal C As cliente, ByVal porcentaje As Decimal) As Decimal
        Dim Mayorista As Decimal = 0

        Mayorista = getPrecioMayorista(P)

        Return getPrecioVenta(P, C) - (Mayorista * porcentaje)
    End Function
    ''' <summary>
    ''' Fraction of wholesale by which the client price falls below it: wholesale 100, sale 90 gives
    ''' 0.10; a wholesale of 0 divides by 1, giving minus the sale price.
    ''' </summary>
    Private Function getPorcentajeBonificacion(ByVal P As producto, ByVal C As cliente) As Decimal
        Dim Mayorista As Decimal = 0
        Dim Minorista As Decimal = 0

        Mayorista = getPrecioMayorista(P)
        Minorista = getPrecioVenta(P, C)

        Return (Mayorista - Minorista) / IIf(Mayorista > 0, Mayorista, 1)
    End Function
    ''' <summary>
    ''' Negative when the client's price exceeds the wholesale price.
    ''' </summary>
    Private Function getPrecioBonificacion(ByVal P As producto, ByVal C As cliente) As Decimal
        Return getPrecioMayorista(P) - getPrecioVenta(P, C)
    End Function
    Private Function getPrecioVenta(ByVal P As producto, ByVal C As cliente) As Decimal
        Return P.ObtenerPrecioVtaCliente(P.lstProductoCalculo, C)
    End Function
    Private Function getPrecioMayorista(ByVal P As producto) As Decimal
        Return P.ObtenerPrecioMayorista(P.lstProductoCalculo, False, 0)
    End Function
    Private Sub CargarParametros()

        Dim lst As New List(Of Integer)
        Dim o As New List(Of FuncUtiles.datoBooleano)

        ' Preselects only the users who appear in the filtered invoices.
        lst = lstFactura.Select(Function(f) f.usuario_id).Distinct.ToList

        With ReportParameters("Revendedores").AvailableValues
            .DisplayMember = "nombre"
            .ValueMember = "id"
            ' Offers users with an entity and at least one active group membership whose first
            ' active group allows reselling.
            .DataSource = ClsEnumerados.Instancia.lst_Usuario.FindAll(Function(u) u.entidad IsNot Nothing AndAlso
                                    u.UsuarioGrupo IsNot Nothing AndAlso
                                    u.UsuarioGrupo.FindAll(Function(ug) ug.bl_baja = False).Count > 0 AndAlso
                                    u.UsuarioGrupo.Find(Function(ug) ug.bl_baja = False).grupo.puede_ser_revendedor)
        End With

        ReportParameters("Revendedores").Value = lst.ToArray
        ' Receives the fraction, not the percentage.
        ReportParameters("ComisionMinima").Value = coeficienteGanancia

        o.Add(New FuncUtiles.datoBooleano(False, "No"))
        o.Add(New FuncUtiles.datoBooleano(True, "Sí"))


        With ReportParameters("ToggleVisibility").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = o
        End With
        ' Defaults to False ("No"), so detail starts hidden.
        ReportParameters("ToggleVisibility").Value = o.First.id

    End Sub
    Private Sub Crosstab1_ItemDataBinding(sender As Object, e As EventArgs) Handles Crosstab1.ItemDataBinding
        ' Compared with the last applied state, so groups change only when the value changes;
        ' Nothing leaves them as they are.
        If ReportParameters("ToggleVisibility").Value IsNot Nothing AndAlso
            mostrarDetalle <> ReportParameters("ToggleVisibility").Value Then
            mostrarDetalle = ReportParameters("ToggleVisibility").Value

            ' Groups are reached by fixed positions in the row-group tree, so reordering the
            ' crosstab's groups changes what these lines hide.
            Dim usuario As Telerik.Reporting.TableGroup = Crosstab1.RowGroups(2).ChildGroups(1)
            Dim cliente As Telerik.Reporting.TableGroup = Crosstab1.RowGroups(2).ChildGroups(1).ChildGroups(1)
            Dim factura As Telerik.Reporting.TableGroup = Crosstab1.RowGroups(2).ChildGroups(1).ChildGroups(1).ChildGroups(3)

            factura.Visible = mostrarDetalle
            ' The toggle's initial state matches the group's visibility so the first click
            ' reverses it.
            toggleVFacturaId.Action = New Telerik.Reporting.ToggleVisibilityAction(factura, mostrarDetalle)

            cliente.Visible = mostrarDetalle
            toggleVEntidadId.Action = New Telerik.Reporting.ToggleVisibilityAction(cliente, mostrarDetalle)

            usuario.Visible = mostrarDetalle
            toggleVUsuarioId.Action = New Telerik.Reporting.ToggleVisibilityAction(usuario, mostrarDetalle)

        End If
    End Sub

End Class
