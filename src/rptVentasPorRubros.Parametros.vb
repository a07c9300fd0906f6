' Builds the pick-lists and defaults for the sales-by-category report's parameters, then binds the
' report when it renders. CrearParametros fills branch, supplier, brand, display, order and tax
' parameters, taking suppliers and brands from the products in lstPS. During ItemDataBinding the
' viewer's chosen values are copied back onto the same parameters, the filter summary text is
' built from them and the crosstab is bound to lstVtasProd. lstPS has to be loaded before
' CrearParametros runs, and lstVtasProd before the report renders.
Option Compare Text

Imports modEntities
Imports modFunciones
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modFiscal

Partial Public Class rptVentasPorRubros
    Inherits Telerik.Reporting.Report

	Private lstPS As List(Of producto_stk)
	Private clsPP As ClsPropiedadProducto
	Friend WithEvents ctbVentasRub As Telerik.Reporting.Crosstab
	Friend WithEvents txtPropiedades As Telerik.Reporting.TextBox
	''' <summary>
	''' Cadena and Booleano back the fixed lists: id is bound as the ValueMember and valor as the
	''' DisplayMember.
	''' </summary>
	Private Class Cadena
		Public Property id As String
		Public Property valor As String
		Public Sub New(i As String, val As String)
			id = i
			valor = val
		End Sub
	End Class
	Private Class Booleano
		Public Property id As Boolean
		Public Property valor As String
		Public Sub New(i As Boolean, val As String)
			id = i
			valor = val
		End Sub
	End Class

	Private lstVtasProd As Object
	Private Sub CrearParametros(mostrarSuc As Boolean)
		With ReportParameters.Item("parSucursales")
			.AvailableValues.ValueMember = "id"
			.AvailableValues.DisplayMember = "nombre"
			.AvailableValues.DataSource = ClsVariablesSesion.Instancia.Empresa.SucursalesConLogin
			' When shown, every logged-in branch starts selected as a list of ids; when hidden,
			' the value is fixed to the current branch's single id.
			If mostrarSuc Then
				.Visible = True
				.Value = ClsVariablesSesion.Instancia.Empresa.SucursalesConLogin.Select(Function(s) s.id).ToList()
			Else
				.Visible = False
				.Value = ClsVariablesSesion.Instancia.Sucursal.id
			End If
		End With
		With ReportParameters.Item("parProveedor")
			.AvailableValues.ValueMember = "id"
			.AvailableValues.DisplayMember = "legajo"
			' Grouping by proveedor_id keeps one supplier per id, taken from the first product in
			' each group; three products from two suppliers give two entries, and all are
			' preselected.
			Dim lstProveedor = (From ps As producto_stk In lstPS
				Group By proveedor_id = ps.proveedor_id Into Group).Select(Function(a) a.Group.First.Proveedor).ToList
			.AvailableValues.DataSource = lstProveedor
			.Value = lstProveedor.Select(Function(x) x.id).ToList
		End With
		With ReportParameters.Item("parMarca")
			.AvailableValues.ValueMember = "id"
			.AvailableValues.DisplayMember = "descripcion"
			Dim lstMarcas = (From ps As producto_stk In lstPS
				Group By marca_id = ps.marca_id Into Group).Select(Function(a) a.Group.First.MarKa).ToList
			.AvailableValues.DataSource = lstMarcas
			.Value = lstMarcas.Select(Function(x) x.id).ToList
		End With
		' All four display options start selected.
		With ReportParameters.Item("parMostrar")
			.AvailableValues.ValueMember = "id"
			.AvailableValues.DisplayMember = "valor"
			Dim lista As New List(Of Cadena)
			lista.Add(New Cadena("COSTO", "COSTO"))
			lista.Add(New Cadena("PRECIO", "PRECIO"))
			lista.Add(New Cadena("UTILIDAD", "UTILIDAD"))
			lista.Add(New Cadena("UTILCOSTO", "UTILIDAD/COSTO"))
			.AvailableValues.DataSource = lista
			.Value = lista.Select(Function(x) x.id).ToList
		End With
		With ReportParameters.Item("parOrden")
			.AvailableValues.ValueMember = "id"
			.AvailableValues.DisplayMember = "valor"
			Dim lista As New List(Of Cadena)
			lista.Add(New Cadena("FECHA", "FECHA"))
			lista.Add(New Cadena("CODIGO", "CODIGO"))
			lista.Add(New Cadena("COD_PROV", "CODIGO PROVEEDOR"))

			.AvailableValues.DataSource = lista
			' Unlike the other lists, ordering takes a single value, defaulting to CODIGO.
			.Value = "CODIGO"
		End With
		With ReportParameters.Item("parImpuesto")
			.AvailableValues.ValueMember = "id"
			.AvailableValues.DisplayMember = "valor"
			Dim lista As New List(Of Booleano)
			lista.Add(New Booleano(True, "Sí"))
			lista.Add(New Booleano(False, "No"))
			.AvailableValues.DataSource = lista
			' The tax choice defaults to No.
			.Value = False
		End With
	End Sub
	Private Sub rptVentasPorRubros_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
		' The processing report holds the values chosen in the viewer; they are copied onto the
		' definition's parameters, which the filter text reads.
		Dim rptProc = DirectCast(sender, Processing.Report)
		For Each par As ReportParameter In ReportParameters
			par.Value = rptProc.Parameters(par.Name).Value
		Next
		' This runs after the copy, so the summary reflects the viewer's selections rather than
		' the defaults.
		txtPropiedades.Value = ClsReportes.getFiltrosSeleccionados(Me.Report)
		ctbVentasRub.DataSource = lstVtasProd
	End Sub

End Class
