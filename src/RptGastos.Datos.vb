' Builds the expense report for a date range and branch. It reads expense invoice lines and
' expense lines, then the invoices, prices, suppliers and entities they reference, and the tax
' entries of their processes. The tax rows are left-joined to cost centres and bound to one of two
' crosstabs. The constructor taking ClsVariablesSesion replaces the shared session instance, which
' CargarDatos reads for the connection, the default branch and the logo.
Option Compare Text

Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Paging
Imports modEntities
Imports MySql.Data.MySqlClient
Imports modFunciones

Partial Public Class RptGastos
    Inherits Telerik.Reporting.Report

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' Assigning ClsVariablesSesion.Instancia changes the shared instance for all its users, not
    ''' only this report.
    ''' </summary>
    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        InitializeComponent()

        ClsVariablesSesion.Instancia = ClsVarSess

    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, Optional ByVal conciliados As Boolean? = Nothing,
                           Optional ByVal Suc As sucursal = Nothing, Optional regReal As Boolean? = Nothing)

        Dim _sucursal As sucursal
        ' When no branch is passed, the session's branch filters the queries below.
        If Suc IsNot Nothing Then _sucursal = Suc Else _sucursal = ClsVariablesSesion.Instancia.Sucursal

        ' Looks up the form configuration by NombreBase, ignoring case. When none matches, an
        ' empty formulario_configuracion is used so fconf is never Nothing afterwards.
        fconf = ClsEnumerados.Instancia.lstFormularioConfiguracion.Find(Function(x) x.nombre_form.ToUpper = NombreBase.ToUpper)
        If fconf Is Nothing Then
            fconf = New formulario_configuracion
        End If

        AdecuarParametros()

        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        txtFechaHora.Value = ClsMain.FechaHora
        txtDesde.Value = desde.Date
        txtHasta.Value = hasta.Date

        Me.ReportParameters("total").Value = 0

        lstFacturaLineas = factura_linea.FillListGastos(ClsVariablesSesion.Instancia.getConn, desde, hasta, _sucursal.id, conciliados, regReal, False, False, False)
        lstGastoLinea = gasto_linea.FillListByFilter(ClsVariablesSesion.Instancia.getConn, desde, hasta, _sucursal.id, conciliados)
        Dim lstImp As List(Of oLibroDiario)
        Dim lstCC As List(Of centro_costo)
        ' Related data is loaded only when at least one of the two expense sources returned rows.
        If lstFacturaLineas.Count > 0 Or lstGastoLinea.Count > 0 Then

            lstFactura = factura.FillListByIds(lstFacturaLineas.Select(Function(x) x.factura_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            lstFacLinPrecio = factura_linea_precio.FillListByFacturaLineaIDS(lstFacturaLineas.Select(Function(x) x.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            lstProveedores = proveedor.FillListByIDS(lstGastoLinea.Select(Function(gl) gl.proveedor_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            lstEntidades = entidad.FillListByEntidadIds(lstFactura.Select(Function(x) x.entidad_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            lstEntidades.AddRange(entidad.FillListByEntidadIds(lstProveedores.Select(Function(x) x.entidad_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn))
            ' Invoice and supplier entities can overlap, so duplicates are dropped by id, keeping
            ' the first one.
            lstEntidades = lstEntidades.
                GroupBy(Function(e) e.id, Function(id, a) New With {id, .Group = a}).
                Select(Function(a) a.Group.First).ToList()

            ' Each invoice line gets the price rows whose factura_linea_id matches its id.
            For Each fl In lstFacturaLineas
                fl.lst_Factura_Linea_Precio = lstFacLinPrecio.FindAll(Function(flp) flp.factura_linea_id = fl.id).ToList
            Next

            Dim tipoReporte = 1

            ' Process ids from invoices and expense lines are merged without repeats.
            lstImp = oLibroDiario.FillImpuestosGastos(lstFactura.Select(Function(x) x.proceso_id).ToList.Union(lstGastoLinea.Select(Function(x) x.proceso_id).ToList).Distinct.ToList, True, regReal, True)
            lstCC = centro_costo.FillListByIds(lstImp.Select(Function(x) x.entidad_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)

            ' This is a left join, so a tax row with no matching cost centre still appears. Rows
            ' whose cost-centre entidad_id is 0 are labelled (SIN CENTRO DE COSTOS).
            Dim ds = From i In lstImp
                     Group Join cc In lstCC On i.entidad_id Equals cc.entidad_id Into a = Group
                     From tmpCC In a.DefaultIfEmpty(New centro_costo)
                     Select i.cuenta_id, i.Cuenta_Descripcion, i.Ingresos, CC = If(tmpCC.entidad_id = 0, "(SIN CENTRO DE COSTOS)", tmpCC.vEntidad), CCID = tmpCC.entidad_id

            ' A nonzero tipoReporte converts to True, so ctbImpuestos takes Crosstab1's position
            ' and Crosstab1 is hidden.
            If tipoReporte Then 'Linea por Linea
                Me.ctbImpuestos.Left = Me.Crosstab1.Left
                Me.Crosstab1.Visible = False
                ctbImpuestos.DataSource = ds
            Else
                Me.ctbImpuestos.Visible = False
                Crosstab1.DataSource = ds
            End If
        Else
            ' With no rows, only the report's own data source is cleared, and neither crosstab is
            ' rebound.
            Me.DataSource = Nothing
        End If
    End Sub

End Class
