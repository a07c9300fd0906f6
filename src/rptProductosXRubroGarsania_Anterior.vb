' Builds a Telerik stock report grouped by rubro. Each CargarDatos overload fills the header from
' the shared session's sucursal and loads stock rows into lstProdStk, either by a barcode or by a
' list of rubros. MostrarDatos then joins those rows with their material costs and rubros, keeps
' only the deposits picked in the "deposito" parameter, and binds per-product, per-currency totals
' to the crosstab. The crosstab's ItemDataBinding handler reruns MostrarDatos, so the parameter
' values current at render time decide what is shown.
Imports modEntities
Imports modFunciones

Partial Public Class rptProductosXRubroGarsania_Anterior
    Inherits Telerik.Reporting.Report

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaImpresion As Telerik.Reporting.TextBox
    Friend WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents Crosstab1 As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Option item for the "cantidad" parameter. id is Boolean, so the Integer passed in is
    ''' converted: 0 becomes False and -1 becomes True.
    ''' </summary>
    Private Class CantidadStock
        Public Property id As Boolean
        Public Property valor As String
        Public Sub New(i As Integer, val As String)
            Me.id = i
            Me.valor = val
        End Sub
    End Class
    'pero este es el reporte que saca  stock de un determinado rubro o Subrubro ,  
    'poruqe el otro  lo usamos para ver el que falta ahcer un infor,e del stock actual las materias primas 
    'para que nos conste todo lo que tenemos antes de abastecer el stock
    Private lstProdStk As New List(Of modEntities.producto_stk)

    'NOTA: el Diseñador de Telerik Reporting requiere el siguiente método
    Public Sub New()
        MyBase.New()

        'Llamada necesaria para el diseñador.
        InitializeComponent()
    End Sub

    'otro constructor cuando se le pasa parametro
    Public Sub New(ClsVarSes As modEntities.ClsVariablesSesion)
        ' Stores the caller's session in the shared instance before the designer code runs,
        ' because CargarDatos and MostrarDatos read the sucursal, date, connection and rubro list
        ' from that instance.
        modEntities.ClsVariablesSesion.Instancia = ClsVarSes

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Public Sub CargarDatos(ByVal codBar As String)
        ' The header logo, print date and company name come from the shared session, so a session
        ' must be set before either CargarDatos overload is called.
        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(modEntities.ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        Me.txtFechaImpresion.Value = String.Format("{0:g}", modEntities.ClsVariablesSesion.Instancia.FechaHora)
        Me.txtEmpresa.Value = modEntities.ClsVariablesSesion.Instancia.Sucursal.v_EmpresaSucursal

        ' The barcode is passed in two argument positions, and the query is limited to the
        ' session's sucursal.
        lstProdStk = producto_stk.FillListByParameters(False, "", "", codBar, "", codBar, modEntities.ClsVariablesSesion.Instancia.Sucursal.id)

        ' This overload does not fill the "deposito" parameter itself, so MostrarDatos filters
        ' with whatever values that parameter already holds.
        MostrarDatos()
    End Sub

    Public Sub CargarDatos(Optional LstRubro As List(Of modEntities.rubro) = Nothing, Optional IncluirSinStock As Boolean = False)
        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(modEntities.ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        Me.txtFechaImpresion.Value = String.Format("{0:g}", modEntities.ClsVariablesSesion.Instancia.FechaHora)
        Me.txtEmpresa.Value = modEntities.ClsVariablesSesion.Instancia.Sucursal.v_EmpresaSucursal

        ' With no rubro list, only the header is filled; lstProdStk and the parameters stay as
        ' they were.
        If LstRubro IsNot Nothing Then
            ' Builds a comma-separated id list, e.g. rubros 3 and 7 give "3,7," and the Remove
            ' call below trims it to "3,7". An empty list leaves "", and Remove(-1) then throws
            ' ArgumentOutOfRangeException, so at least one rubro is required.
            Dim strLst As String = ""
            For Each rub In LstRubro
                strLst &= rub.id & ","
            Next
            strLst = strLst.Remove(strLst.Length - 1)
            lstProdStk = producto_stk.FillStockListByLstRubro(strLst, modEntities.ClsVariablesSesion.Instancia.Sucursal.id)
            ' Adds the rubros' products that have no stock row, passing the product ids already
            ' loaded so they are not fetched twice.
            lstProdStk.AddRange(producto_stk.FillSinStockListByLstRubro((From ps In lstProdStk Select ps.producto_id).Distinct.ToList, strLst, modEntities.ClsVariablesSesion.Instancia.Sucursal.id))

            With Me.ReportParameters("deposito").AvailableValues
                .DisplayMember = "nombre"
                .ValueMember = "id"
                ' The deposit choices offered are those found in each row's last movement, shown
                ' by name and keyed by id.
                .DataSource = (From ps In lstProdStk Select ps.vUltimoMovimiento.Deposito).Distinct.ToList
            End With
            ' Preselects every listed deposit, so the first MostrarDatos call shows all rows.
            ReportParameters("deposito").Value = (From ps In lstProdStk Select ps.vUltimoMovimiento.Deposito.id).Distinct.ToArray
            ' Runs after the deposito parameter is set, because MostrarDatos filters on its
            ' values.
            MostrarDatos()

            Dim lstCantStock As New List(Of CantidadStock)
            lstCantStock.Add(New CantidadStock(0, "SIN STOCK"))
            lstCantStock.Add(New CantidadStock(-1, "CON STOCK"))
            With Me.ReportParameters("cantidad").AvailableValues
                .DisplayMember = "valor"
                .ValueMember = "id"
                .DataSource = lstCantStock
            End With
            ' Both options start selected.
            ReportParameters("cantidad").Value = (From c In lstCantStock Select c.id).Distinct.ToArray
        End If
    End Sub

    Private Sub MostrarDatos()
        ' An empty list leaves the crosstab's data source unchanged.
        If lstProdStk.Count > 0 Then
            Dim lstDeposito As New List(Of Integer)
            ' Loads the cost-material rows for every loaded stock row in one call, using the
            ' session's connection.
            Dim lstStkCostoMat = costo_material.FillListByIds((From ps In lstProdStk Select ps.id).ToList, modEntities.ClsVariablesSesion.Instancia.getConn)
            ' Parameter values arrive as Objects, so each is converted with CInt before being
            ' compared with v_deposito_id.
            For Each dep In ReportParameters("deposito").Value
                lstDeposito.Add(CInt(dep))
            Next
            ' Inner joins: a stock row with no cost material or an unknown rubro is dropped, and a
            ' row with several materials yields one entry per material. A currency with a base
            ' currency reports the base's name and id, but the quote is always the material's own.
            ' Public price is cost times one plus margin, rounded to 2 places: cost 200 with
            ' utilidad 25 gives 250.00.
            Dim queryRub = (From p In lstProdStk
                            Join cm In lstStkCostoMat On p.id Equals cm.producto_stk_id
                            Join r In modEntities.ClsEnumerados.Instancia.lst_Rubro On DirectCast(p, modEntities.producto).rubro_id Equals r.id
                            Where lstDeposito.Contains(p.v_deposito_id)
                            Select New With {.monedaNombre = If(cm.Material.Moneda.moneda_base_id = 0, cm.Material.Moneda.nombre, cm.Material.Moneda.Moneda_Base.nombre),
                                             .moneda_id = If(cm.Material.Moneda.moneda_base_id = 0, cm.Material.Moneda.id, cm.Material.Moneda.moneda_base_id),
                                             .monedaCotizacion = cm.Material.Moneda.v_cotizacion,
                                             .orden = r.vOrden, .producto_id = p.producto_id, .producto_stk_id = p.id, .material_id = cm.material_id, .importe = cm.cantidad, .importePeso = cm.v_costo,
                                             .rubro_id = DirectCast(p, producto).rubro_id, .rubro = r.v_NombreRubrosPadres, .descripcion = DirectCast(p, producto).descripcion,
                                             .v_PrecioPublico = Math.Round(cm.v_costo * (1 + p.utilidad / 100), 2), .utilidad = p.utilidad, .v_CodigoBarra = p.v_CodigoBarra, .cantidad = p.cantidad,
                                             .v_Deposito = p.v_Deposito, .v_deposito_id = p.v_deposito_id}).ToList
            ' Totals cost, cost in base money and public price for each product and currency pair.
            Dim GrupoCompletoImporte = From g In queryRub
                                       Group By g.producto_id, g.moneda_id Into Group, TotImporte = Sum(g.importe), TotImportePeso = Sum(g.importePeso), TotPrecioPublico = Sum(g.v_PrecioPublico)
            ' TotCantidad counts each stock row once, however many materials it joined to. For
            ' example, row A with quantity 5 and three materials, plus row B with quantity 2,
            ' gives 7, not 17. All other fields come from the group's first entry, and the deposit
            ' names are joined with " | ".
            Dim GrupoCompleto = From g In GrupoCompletoImporte
                                Select TotCantidad = (From t In g.Group Group By t.producto_stk_id Into gr = Group Select gr.First.cantidad).Sum,
                                     g.TotImporte, g.TotImportePeso, g.TotPrecioPublico, g.Group.First.cantidad, g.Group.First.descripcion, g.Group.First.importe, g.Group.First.importePeso,
                                     g.Group.First.material_id, g.Group.First.moneda_id, g.Group.First.monedaCotizacion, g.Group.First.monedaNombre, g.Group.First.orden, g.Group.First.producto_id,
                                     g.Group.First.producto_stk_id, g.Group.First.rubro, g.Group.First.rubro_id, g.Group.First.utilidad, g.Group.First.v_CodigoBarra, g.Group.First.v_PrecioPublico,
                                     v_Deposito = String.Join(" | ", g.Group.Select(Function(x) x.v_Deposito).Distinct)
            ' Materialised with ToList so the crosstab binds to a fixed snapshot of the query.
            Me.Crosstab1.DataSource = GrupoCompleto.ToList
            ' The page switches to landscape when the crosstab has more than one column group, and
            ' is never switched back here.
            If Me.Crosstab1.ColumnGroups.Count > 1 Then
                Me.PageSettings.Landscape = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the data each time the crosstab binds, so a deposit selection changed in the viewer
    ''' takes effect.
    ''' </summary>
    Private Sub Crosstab1_ItemDataBinding(sender As Object, e As EventArgs) Handles Crosstab1.ItemDataBinding
        MostrarDatos()
    End Sub
End Class
