Imports modEntities
Partial Public Class rptPreVentasYProductosSinRefinanciacion
	Inherits Telerik.Reporting.Report

	''' <summary>
	''' This constructor leaves ClsVariablesSesion.Instancia unchanged, so the report uses whatever
	''' session was set before it.
	''' </summary>
	Public Sub New()
		MyBase.New()

		'This call is required by the designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call.

	End Sub
	'Propiedades
	Dim lista As List(Of oVentas) = New List(Of oVentas)

	''' <summary>
	''' Field initializers run in both constructors before their bodies, so these lists start empty
	''' rather than Nothing.
	''' </summary>
	Dim listaPago As List(Of pago) = New List(Of pago)
	Dim lstPrefac As List(Of prefactura) = New List(Of prefactura)
	Dim lstEnti As List(Of entidad) = New List(Of entidad)
	Dim lstPrePagos As List(Of prefactura_pago) = New List(Of prefactura_pago)
	Dim lstPreFacturaLineas As List(Of prefactura_linea) = New List(Of prefactura_linea)
	Dim lstProductoStk As List(Of producto_stk) = New List(Of producto_stk)

	''' <summary>
	''' Stores the session in the shared ClsVariablesSesion.Instancia, so it replaces the session
	''' for all other code that reads it, not only this report. The store happens after
	''' InitializeComponent, so anything run during component setup still sees the previous session.
	''' Passing Nothing stores Nothing.
	''' </summary>
	Public Sub New(ClsVarSesion As ClsVariablesSesion)

		'This call is required by the designer.
		InitializeComponent()
		'Add any initialization after the InitializeComponent() call.

		ClsVariablesSesion.Instancia = ClsVarSesion


	End Sub

End Class
