' Builds a repair-order voucher with a customer copy and a workshop copy, each made of header,
' body and footer panels. CargarDatos reads branch data from the shared session instance, binds
' the order as the report's data source, and fills the fornitura, material and work tables for
' both copies. Any table left empty is hidden, and the controls below it move up by its height so
' no gap remains. The two flags choose which copies print, and cost figures are shown only after
' passing through FuncUtiles.codJulioCesar.
Option Compare Text
Imports System.Drawing.Printing
Imports Newtonsoft.Json
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities
Imports modFunciones
Imports modFunciones.ModuloAsociadoGeneral
Partial Public Class rptComprobCompostura
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' The workshop copy binds its material and work tables to these two lists rather than to the
    ''' order's own lists.
    ''' </summary>
    Dim lstOrdMatTaller As List(Of orden_material) = New List(Of orden_material)
    Dim lstOrdTrabTaller As List(Of orden_trabajo) = New List(Of orden_trabajo)
    Dim Orden As orden = New orden
    Dim comprobanteReducido As Boolean = False
    Public Sub New()
        Me.InitializeComponent()
    End Sub
    ''' <summary>
    ''' Replaces the process-wide session instance, so every later reader of
    ''' ClsVariablesSesion.Instancia sees the session passed here.
    ''' </summary>
    Public Sub New(ByVal ClsVarSes As ClsVariablesSesion)
        Me.InitializeComponent()
        ClsVariablesSesion.Instancia = ClsVarSes
    End Sub
    Public Sub CargarDatos(ByVal Orden As orden, ByVal comprobCliente As Boolean, ByVal comprobTaller As Boolean, Optional ByVal Proveedor As proveedor = Nothing)
        With ClsVariablesSesion.Instancia
            Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(.Sucursal.pic_header_reporte)
            ' The parameter shadows the field of the same name, so Me is needed to store it.
            Me.Orden = Orden
            txtDatos.Value = .Sucursal.direccion.Trim & " - Tel: " & .Sucursal.telefono & vbCrLf _
                & .Sucursal.Localidad.cp + " " + .Sucursal.Localidad.nombre + " - " + .Sucursal.Localidad.Provincia.nombre & vbCrLf
        End With

        ' The default 0 gives CBool False, so the full voucher prints unless the parameter is set;
        ' the reduced form hides the customer fornitura and material tables.
        comprobanteReducido = CBool(parametro.GetValor("COMPROBANTE COMPOSTURA REDUCIDO", 0, "Si el comprobante de compostura muestra la informacion basica unicamente o no."))
        ctbCliFornituras.Visible = Not comprobanteReducido
        ctbCliMateriales.Visible = Not comprobanteReducido

        Dim mostrarNombreTrabajo As Boolean = CBool(parametro.GetValor("COMPROBANTE COMPOSTURA CON NOMBRE DE TRABAJO", 0, "Si el comprobante de compostura muestra nombre y variacion del trabajo en vez del tipo de trabajo."))
        ' The workshop is attached to the order before the order becomes the data source; it stays
        ' Nothing when no supplier is passed.
        Orden.v_Taller = Proveedor
        Me.DataSource = Orden
        ArmarPropiedades()
        AdecuarReducida()

        If Orden.lst_OrdenProducto_stk.Exists(Function(x) x.tipo = "PRODUCTO_PRESTAMO") Then
            txtPrestamo.Value = "El producto " + Orden.v_Productos("PRODUCTO_PRESTAMO", True, True) + " se entrega en concepto de préstamo por el tiempo requerido por la empresa para realizar el servicio."
        Else
            txtPrestamo.Visible = False
        End If

        ' Moves the authorization panel and the legend up by the hidden loan text's height to
        ' close the gap it leaves.
        If txtPrestamo.Visible = False Then
            pnlAutorizacion.Top -= txtPrestamo.Height
            txtLeyendaCli.Top -= txtPrestamo.Height
        End If

        ' Merges FORNITURA-type stock products with the order's fornituras into one row shape; the
        ' id that is 0 in each row shows which source the row came from.
        Dim lstOrdenFornituras = (From ps In Orden.lst_OrdenProducto_stk Where ps.tipo = "FORNITURA" Select New With {ps.producto_stk_id, .fornitura_id = 0, ps.Producto_stk.descripcion, ps.vSubTotal}).ToList() _
                                    .Union(From f In Orden.lst_OrdenFornitura Select New With {.producto_stk_id = 0, f.fornitura_id, .descripcion = f.v_ProdDescripcion, f.vSubTotal}).ToList()
        If lstOrdenFornituras.Count = 0 Then
            ctbCliFornituras.Visible = False
            ctbProvFornituras.Visible = False
        Else
            ' Both copies bind to the same list instance.
            ctbCliFornituras.DataSource = lstOrdenFornituras
            ctbProvFornituras.DataSource = lstOrdenFornituras
        End If

        MaterialesTrabajosTaller(Orden)
        If Orden.lst_OrdenMaterial.Count = 0 Then
            ctbCliMateriales.Visible = False
            ctbProvMateriales.Visible = False
        Else
            ctbCliMateriales.DataSource = (From m In Orden.lst_OrdenMaterial Select New With {m.id, m.material_id, m.pertenece, m.v_material, m.cantidad, m.vSubTotal}).ToList()
            ' Every row carries the same total, the sum of v_costo over all workshop materials,
            ' rounded and then encoded; for example, costs 10.5 and 4.256 sum to 14.756, which
            ' rounds to 14.76.
            ctbProvMateriales.DataSource = (From m In lstOrdMatTaller Select New With {m.id, m.material_id, m.pertenece, .vMaterial = m.v_material, m.cantidad, m.v_costo, m.v_costoJC, .v_costoTotalJC = FuncUtiles.codJulioCesar(Math.Round(lstOrdMatTaller.Sum(Function(x) x.v_costo), 2))}).ToList()
        End If

        ' The work table moves up by one table height only when both tables above it are hidden.
        If Not ctbCliFornituras.Visible And Not ctbCliMateriales.Visible Then ctbCliTrabajos.Top -= ctbCliFornituras.Height
        If Not ctbProvFornituras.Visible And Not ctbProvMateriales.Visible Then ctbProvTrabajos.Top -= ctbProvFornituras.Height

        If Orden.lst_OrdenTrabajo.Count = 0 Then
            Me.ctbCliTrabajos.Visible = False
        Else
            Me.ctbCliTrabajos.DataSource = (From m In Orden.lst_OrdenTrabajo Select New With {m.id, .codigo = m.trabajo_id, .vTrabajo = m.trabajo, m.variacion, m.vSubTotal}).ToList()
        End If

        ' Closes the gap left by the hidden customer work table.
        If ctbCliTrabajos.Visible = False Then pnlCliPie.Top -= ctbCliTrabajos.Height

        If lstOrdTrabTaller.Count = 0 Then
            ctbProvTrabajos.Visible = False
            ' The workshop footer moves up for the same reason when no workshop work exists.
            pnlProvPie.Top -= ctbProvTrabajos.Height
        Else
            ctbProvTrabajos.DataSource = (From m In lstOrdTrabTaller Select New With {m.id, .codigo = m.trabajo_id, .vTrabajo = m.trabajo, m.variacion, m.v_costo, .vSubTotalCostoJC = m.v_costoJC, .v_costoTotalJC = FuncUtiles.codJulioCesar(Math.Round(lstOrdTrabTaller.Sum(Function(x) x.v_costo), 2))}).ToList()
        End If

        txtLeyendaCli.Value = "Las reparaciones son abonadas en efectivo." & vbCrLf _
                           & "La falta de retiro de los productos ingresados al servicio técnico a partir de los 60 días de la fecha prevista de entrega, liberará a la firma de toda responsabilidad por la guarda o el cuidado de su producto en los términos del artículo 2524, 2525 y concordantes del código civil."

        pnlCliEncab.Visible = comprobCliente
        pnlCliCuerpo.Visible = comprobCliente
        pnlCliPie.Visible = comprobCliente

        pnlProvEncab.Visible = comprobTaller
        pnlProvCuerpo.Visible = comprobTaller
        pnlProvPie.Visible = comprobTaller

        ' When only the workshop copy prints, its panels move to the customer copy's position.
        If Not comprobCliente And comprobTaller Then
            pnlProvEncab.Left = pnlCliEncab.Left
            pnlProvCuerpo.Left = pnlCliCuerpo.Left
            pnlProvPie.Left = pnlCliPie.Left
        End If

        ' With no advance, the advance and balance lines are hidden together.
        If Orden.vAnticipo = 0 Then
            txtTitAnticipos.Visible = False
            txtAnticipos.Visible = False
            txtTitSaldo.Visible = False
            txtSaldo.Visible = False
        End If

        ' The cost figure includes workshop costs only when a supplier was passed.
        If Proveedor Is Nothing Then
            txtCosto.Value = FuncUtiles.codJulioCesar(Math.Round(Orden.v_costoTrabajos, 2))
        Else
            txtCosto.Value = FuncUtiles.codJulioCesar(Math.Round(Orden.v_costoTrabajosConTaller, 2))
        End If

    End Sub
End Class
