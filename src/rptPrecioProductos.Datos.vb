' Builds the price report's header from the session's branch data, and loads products for the
' rubros chosen in the Rubro parameter along with their calculation rows, brands and "U/C"
' property values. CargarDatos stores the retail and wholesale flags before ArmarEncabezado runs,
' because the header layout depends on them. getCantBulto reads lstPPcantBulto, which ArmarCuerpo
' fills, so it returns values only after ArmarCuerpo. Option Compare Text makes string
' comparisons, such as the "U/C" name test, case-insensitive.
Option Compare Text

Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modFunciones
Imports modEntities

Partial Public Class rptPrecioProductos
    Inherits Telerik.Reporting.Report

    Dim lstProducto As New List(Of producto)
    Dim lstProductoExistencia As New List(Of npProductoExistencia)
    Dim mayorista As Boolean = True
    Dim minorista As Boolean = True
    Dim lstProductoEnStk As New List(Of yg_productos_en_stock)
    Dim lstProductoCalculo As New List(Of producto_calculo)
    Dim lstDepositosId As New List(Of Integer)
    Dim lstPP As New List(Of propiedad_producto)
    Dim inicio As Boolean = True
    ''' <summary>
    ''' Stores the given session as the shared instance that every other method here reads, so it
    ''' must be set before CargarDatos.
    ''' </summary>
    Public Sub New(VarSession As ClsVariablesSesion)
        InitializeComponent()
        ClsVariablesSesion.Instancia = VarSession
    End Sub
    Public Sub CargarDatos(mostrarMinorista As Boolean, mostrarMayorista As Boolean)
        mayorista = mostrarMayorista
        minorista = mostrarMinorista

        ArmarEncabezado()
        CargarParametros()
    End Sub

    Private Sub ArmarEncabezado()

        ' Only a wholesale-only report with inicio set hides the logo, date, title and company
        ' lines and shows the search box instead.
        If mayorista = True AndAlso minorista = False AndAlso inicio = True Then
            picLogoEmpresa.Visible = False
            txtFecha.Visible = False
            txtReporte.Visible = False
            txtBuscar.Visible = True
            txtRazonSocial.Visible = False
            txtDireccion.Visible = False
            txtTelefono.Visible = False
        End If
        ' These values are filled even when the fields are hidden.
        txtRazonSocial.Value = String.Format("Empresa: {0}", ClsVariablesSesion.Instancia.Sucursal.v_EmpresaNombre)
        txtDireccion.Value = String.Format("Dirección: {0}", ClsVariablesSesion.Instancia.Sucursal.direccion)
        txtTelefono.Value = String.Format("Teléfono: {0}", ClsVariablesSesion.Instancia.Sucursal.telefono)

        picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        txtFecha.Value = "Fecha de Impresión :" & ClsVariablesSesion.Instancia.FechaHora
    End Sub
    Private Sub ArmarCuerpo()
        ' The Rubro parameter must hold an Integer array, otherwise the cast fails.
        Dim lstRubroId As List(Of Integer) = CType(Me.ReportParameters("Rubro").Value, Integer()).
            Select(Function(x) x).
            ToList
        lstProducto = producto.FillListByFilter(ClsVariablesSesion.Instancia.getConn, lstRubroIds:=lstRubroId)
        lstProductoCalculo = producto_calculo.FillListByProductoIds(lstProducto.Select(Function(p) p.id).Distinct().ToList, ClsVariablesSesion.Instancia.getConn)
        Dim lstMarcas As New List(Of marca)
        lstMarcas = marca.FillList(ClsVariablesSesion.Instancia.getConn)
        For Each p In lstProducto
            ' FindAll gives an empty list when a product has no calculation rows.
            p.lstProductoCalculo = lstProductoCalculo.FindAll(Function(pr) pr.productoId = p.id)
            ' MarKa stays Nothing when no brand matches marcaId.
            p.MarKa = lstMarcas.Find(Function(m) m.id = p.marcaId)
        Next
        Dim lstProdIds As New List(Of Integer)
        lstProdIds = lstProducto.Select(Function(p) p.id).ToList
        Dim lstPropId As New List(Of Integer)
        ' Several properties may share the name "U/C", so all their ids are kept.
        lstPropId = (From pr In ClsEnumerados.Instancia.lst_Propiedad Where pr.nombre = "U/C" Select pr.id).ToList()
        lstPPcantBulto = propiedad_producto.FillListByPropiedadProductoIds(lstPropId, lstProdIds, ClsVariablesSesion.Instancia.getConn)
    End Sub

    Private Function getCantBulto(ByVal prodId As Integer) As String
        Dim retVal As String
        Dim pp As propiedad_producto = lstPPcantBulto.Find(Function(fpp) fpp.productoId = prodId)
        ' If a product has several matching rows, the first one is used.
        If pp IsNot Nothing Then retVal = pp.valor Else retVal = ""
        Return retVal
    End Function
End Class
