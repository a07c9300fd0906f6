' Builds an expense report for a date range and branch from two sources, invoice lines and direct
' expense lines. It projects both into one row shape, merges them, and binds the result as the
' report's data source. The sum of the merged amounts goes into the "total" parameter, and a
' crosstab gets tax data for the processes behind those rows. AdecuarParametros defines the
' "parDetalle" choices, and the ItemDataBinding handler reads that parameter to switch between a
' detailed and a summarized layout.
Option Strict Off
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports modEntities
Imports modFunciones

Partial Public Class RptGastosCopia
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ClsVarSess As ClsVariablesSesion)
        InitializeComponent()
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub
    ''' <summary>
    ''' When Suc is Nothing the session branch is used. The conciliados value, including Nothing, is
    ''' passed unchanged to both queries.
    ''' </summary>
    Public Sub CargarDatos(desde As Date, hasta As Date, Optional conciliados As Nullable(Of Boolean) = Nothing, Optional Suc As sucursal = Nothing)
        Dim laSucursal As sucursal
        If Suc IsNot Nothing Then
            laSucursal = Suc
        Else
            laSucursal = ClsVariablesSesion.Instancia.Sucursal
        End If

        AdecuarParametros()

        ' The logo always comes from the session branch, even when Suc selects another branch for
        ' the data.
        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        Me.txtFechaHora.Value = ClsMain.FechaHora
        Me.txtDesde.Value = desde.Date
        Me.txtHasta.Value = hasta.Date

        Me.txtSucursal.Value = laSucursal.v_EmpresaSucursal
        ' The total is reset here, so it stays 0 when nothing is found.
        Me.ReportParameters("total").Value = 0

        Dim lstProveedores As New List(Of proveedor)
        Dim lstGastoslLineas As New List(Of gasto_linea)
        Dim lstFacturaLineaPrecio As New List(Of factura_linea_precio)
        Dim lstFacturasLinea As New List(Of factura_linea)
        Dim lstFacturas As New List(Of factura)
        Dim lstEntidades As New List(Of entidad)

        lstFacturasLinea = factura_linea.FillListGastos(ClsVariablesSesion.Instancia.getConn, desde, hasta, laSucursal.id, conciliados, Nothing, False, False, False)
        lstGastoslLineas = gasto_linea.FillListByFilter(ClsVariablesSesion.Instancia.getConn, desde, hasta, laSucursal.id, conciliados)

        Dim tot As Decimal
        ' If both lists are empty, the data source is cleared and no lookups run.
        If lstFacturasLinea.Count > 0 Or lstGastoslLineas.Count > 0 Then
            lstFacturas = factura.FillListByIds(lstFacturasLinea.Select(Function(x) x.factura_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            lstFacturaLineaPrecio = factura_linea_precio.FillListByFacturaLineaIDS(lstFacturasLinea.Select(Function(x) x.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            lstProveedores = proveedor.FillListByIDS(lstGastoslLineas.Select(Function(gl As gasto_linea) gl.proveedor_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            lstEntidades = entidad.FillListByEntidadIds(lstFacturas.Select(Function(x) x.entidad_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            ' Only supplier entities not already loaded through invoices are fetched here, so the
            ' combined entity list has no repeats from the second query.
            lstEntidades.AddRange(entidad.FillListByEntidadIds(lstProveedores.Select(Function(x) x.entidad_id).Except(lstFacturas.Select(Function(x) x.entidad_id)).Distinct.ToList, ClsVariablesSesion.Instancia.getConn))

            ' Each invoice line gets only the price rows whose factura_linea_id matches its own
            ' id.
            For Each fl As factura_linea In lstFacturasLinea
                fl.lst_Factura_Linea_Precio = lstFacturaLineaPrecio.FindAll(Function(x) x.factura_linea_id = fl.id).ToList
            Next

            ' The inner join drops any expense line whose supplier was not returned. The amount is
            ' net price times quantity, for example 100 × 3 = 300.
            Dim DtGastos = (From gl In lstGastoslLineas
                            Join p In lstProveedores On gl.proveedor_id Equals p.id
                            Select gl.vencimiento, descripcion = gl.Gasto_tipo.Cuenta.descripcion, razon_social = p.razon_social, fecha = gl.fecha, v_Importe = gl.vImporteSinIva * gl.cantidad, cuenta_id = gl.Gasto_tipo.cuenta_id, desc_gasto = gl.descripcion, comprobante = gl.comprobante, tipo = gl.tipo, entidad_id = p.entidad_id).ToList

            ' The field names, order and types here must match the expense projection above, or
            ' Union cannot combine the two sequences. Any change to one Select has to be mirrored
            ' in the other.
            Dim DTFacturas = From fl In lstFacturasLinea
                             Join f In lstFacturas On fl.factura_id Equals f.id
                             Join e In lstEntidades On f.entidad_id Equals e.id
                             Select vencimiento = fl.vencimiento, descripcion = fl.Gasto_tipo.Cuenta.descripcion, razon_social = e.AyN, fecha = f.fecha, v_Importe = fl.v_PrecioSinIva * fl.cantidad, cuenta_id = fl.Gasto_tipo.cuenta_id, desc_gasto = fl.descripcion, comprobante = f.nro_factura, tipo = f.tipo, entidad_id = f.entidad_id

            ' Union is declared as Object, so the loop below relies on late binding under Option
            ' Strict Off. VB's case-insensitive member lookup lets v_importe resolve to v_Importe.
            Dim Union As Object = DtGastos.Union(DTFacturas).ToList

            For Each i In Union
                tot += i.v_importe
            Next

            Me.ReportParameters("total").Value = tot
            Me.DataSource = Union

            ' Process ids from invoices and expense lines are merged and deduplicated before the
            ' tax lookup.
            Me.Crosstab1.DataSource = oLibroDiario.FillImpuestosGastos(lstFacturas.Select(Function(x) x.proceso_id).ToList.Union(lstGastoslLineas.Select(Function(x) x.proceso_id).ToList).Distinct.ToList(), False, Nothing, False)
        Else
            Me.DataSource = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Pairs a Boolean value with a display label for the SI/NO parameter choices.
    ''' </summary>
    Private Class Booleano
        Private _id As Boolean
        Public Property id() As Boolean
            Get
                Return _id
            End Get
            Set(ByVal value As Boolean)
                _id = value
            End Set
        End Property
        Private _valor As String
        Public Property valor() As String
            Get
                Return _valor
            End Get
            Set(ByVal value As String)
                _valor = value
            End Set
        End Property
        Public Sub New(i As Boolean, val As String)
            Me.id = i
            Me.valor = val
        End Sub
    End Class

    ''' <summary>
    ''' This also sets "parDetalle" back to True, so every call to CargarDatos starts in the
    ''' detailed layout.
    ''' </summary>
    Private Sub AdecuarParametros()

        Dim Booleanos As New List(Of Booleano)
        Booleanos.Add(New Booleano(True, "SI"))
        Booleanos.Add(New Booleano(False, "NO"))

        Dim Availables = Me.ReportParameters("parDetalle").AvailableValues
        Availables.DisplayMember = "valor"
        Availables.ValueMember = "id"
        Availables.DataSource = Booleanos
        Me.ReportParameters("parDetalle").Value = True

    End Sub

    ''' <summary>
    ''' The detailed layout shows the detail rows and column titles, shades and indents the
    ''' description, and moves txtImporte into the group footer aligned with txtSubtotal. The
    ''' summary layout hides those items and moves txtImporte into the group header on the
    ''' txtPorcentaje row. It also hides the footer.
    ''' </summary>
    Private Sub RptGastos_ItemDataBinding(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ItemDataBinding

        If Me.Report.ReportParameters("parDetalle").Value Then
            Me.detail.Visible = True
            For Each i As ReportItemBase In Me.pnlTitulos.Items
                i.Visible = True
            Next
            Me.txtDescripcion.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.txtPorcentaje.Style.BackgroundColor = System.Drawing.Color.Silver

            Me.txtDescripcion.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.5, UnitType.Cm)

            Me.txtImporte.Height = Me.txtSubtotal.Height
            Me.txtImporte.Top = Me.txtSubtotal.Top

            ' The box is removed from one section before being added to the other, so it sits in
            ' only one section at a time.
            Me.GroupHeaderSection1.Items.Remove(Me.txtImporte)
            Me.GroupFooterSection1.Items.Add(Me.txtImporte)
            Me.GroupFooterSection1.Visible = True
        Else


            Me.detail.Visible = False
            For Each i As ReportItemBase In Me.pnlTitulos.Items
                i.Visible = False
            Next

            Me.txtDescripcion.Style.BackgroundColor = System.Drawing.Color.White
            Me.txtPorcentaje.Style.BackgroundColor = System.Drawing.Color.White

            Me.txtDescripcion.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0)

            Me.txtImporte.Height = Me.txtPorcentaje.Height
            Me.txtImporte.Top = Me.txtPorcentaje.Top

            Me.GroupFooterSection1.Items.Remove(Me.txtImporte)
            Me.GroupHeaderSection1.Items.Add(Me.txtImporte)
            Me.GroupFooterSection1.Visible = False
        End If

    End Sub

End Class
