' Builds four grouped datasets for a seller coverage report. It loads "VENTA" and "NOTA DE
' CREDITO" invoices between fechaD and fechaH for the active users and loads their lines. It then
' drops exchange lines and keeps only invoices that still have lines. Each line is linked back to
' its invoice, so the LINQ groupings can read seller and date through fl.Factura. consulta1 and
' consulta4 group lines by seller and calendar month, while consulta2 and consulta3 group
' invoices. fechaD, fechaH, cantidadDiasMostrar and cantidadDiasRetroceso are class members read
' here and must hold the wanted range first.
Option Strict Off
Imports modEntities
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modReportes.clsFunccionesReporte
Imports modFunciones
Partial Public Class rptCoberturaDeVendedoresPorMes

	''' <summary>
	''' Results go only into the consulta1 to consulta4 fields. For the month of fechaH, consulta1
	''' projects sales as cantidadDiasMostrar times sales per worked day, plus actual sales: with 10
	''' days to show, 5 worked days and 1000 sold, totalVentaPeriodo is 10*1000/5 + 1000 = 3000.
	''' Other months get 0.
	''' </summary>
	Private Sub rptDocPrincipal_NeedDataSource(sender As Object, e As EventArgs)
		' One month before the current clock, not before fechaH; a run in January gives December
		' of the previous year. Only consulta1 and consulta2 use it as their starting month and
		' year.
		Dim qFecha2 = DateTime.Now.AddMonths(-1)

		' Only invoices of these users are fetched, passed below as a distinct list of their ids.
		Dim VendedoresEnSesion = ClsEnumerados.Instancia.lst_UsuariosActivos
		Dim tiposDocPermitidos = New List(Of String)
		tiposDocPermitidos.Add("VENTA")
		tiposDocPermitidos.Add("NOTA DE CREDITO")

		' The empty positional arguments keep the loader's optional defaults; the date range,
		' document types and user ids are the filters set here.
		Dim lst_Facturas_Mes_Anterio = factura.FillListByParametersListaUsuarios(ClsVariablesSesion.Instancia.getConn, fechaD, fechaH, , tiposDocPermitidos,,,,,,,, "0", "0",,, VendedoresEnSesion.Select(Function(u) u.id).Distinct.ToList)
		' Lines are loaded in one call for the distinct ids of all fetched invoices.
		Dim lst_Facturas_Lineas_Mes_Anterior = factura_linea.FillListByFacturaIDS(lst_Facturas_Mes_Anterio.Select(Function(f) f.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
		' After this, every line reaching the queries has vEsCambio False, so consulta1's
		' vEsCambio tests always take the False branch.
		lst_Facturas_Lineas_Mes_Anterior = lst_Facturas_Lineas_Mes_Anterior.FindAll(Function(x) x.vEsCambio = False)

		' Invoices whose lines were all exchanges disappear here, so consulta2 and consulta3 count
		' only invoices with at least one remaining line.
		lst_Facturas_Mes_Anterio = lst_Facturas_Mes_Anterio.Where(Function(f) lst_Facturas_Lineas_Mes_Anterior.Exists(Function(fl) fl.factura_id = f.id)).ToList

		For Each f In lst_Facturas_Lineas_Mes_Anterior
			' Step 23 guarantees a match, so Factura is never Nothing for these lines; the queries
			' dereference it without checks.
			f.Factura = lst_Facturas_Mes_Anterio.Find(Function(x) x.id = f.factura_id)
			' Every line is given a new empty price list.
			f.lst_Factura_Linea_Precio = New List(Of factura_linea_precio)
		Next

		'' REPORTE1

		Me.consulta1 = (From fl In lst_Facturas_Lineas_Mes_Anterior Group By fl.Factura.usuario_id, mesGrupo = fl.Factura.fecha.Month, mesAnio = fl.Factura.fecha.Year Into Group
						Select Group, cantidadDiasTrabajados = (From fac In Group.ToList Group By fac.Factura.fecha Into g = Group Select fecha).Count
						Select New With {.usuario_id = Group.First.Factura.usuario_id, .NombreVendedor = Group.First.Factura.Usuario.AyN,
								.mes_num = Group.First.Factura.fecha.Month,
								.anio_num = Group.First.Factura.fecha.Year,
								.CantDiasTrabajados = cantidadDiasTrabajados,
								.mesMostrarD = qFecha2.Month,
								.anioMostrarD = qFecha2.Year,
								.mesMostrarH = fechaH.Month,
								.anioMostrarH = fechaH.Year,
								.diasMes = cantidadDiasMostrar,
								.mes_nomb = MonthName(Month(Group.First.Factura.fecha), False).ToUpper,
								.totalVenta = Group.Sum(Function(x) CDec(IIf(x.vEsCambio = False AndAlso x.vAdicPorcPromocion < 100, x.v_Subtotal, CDec(IIf(x.vEsCambio = False, x.vBonificacionUnitaria * x.cantidad * -1, 0))))),
								.totalVentaPeriodo = If(Group.First.Factura.fecha.Month = fechaH.Month And Group.First.Factura.fecha.Year = fechaH.Year, (cantidadDiasMostrar * Group.Sum(Function(x) CDec(IIf(x.vEsCambio = False AndAlso x.vAdicPorcPromocion < 100, x.v_Subtotal, CDec(IIf(x.vEsCambio = False, x.vBonificacionUnitaria * x.cantidad * -1, 0))))) / cantidadDiasTrabajados) + Group.Sum(Function(x) CDec(IIf(x.vEsCambio = False AndAlso x.vAdicPorcPromocion < 100, x.v_Subtotal, CDec(IIf(x.vEsCambio = False, x.vBonificacionUnitaria * x.cantidad * -1, 0))))), 0)}).ToList

		'' REPORTE2
		Me.consulta2 = (From f In lst_Facturas_Mes_Anterio Group By f.entidad_id, f.usuario_id, mesGrupo = f.fecha.Month, mesAnio = f.fecha.Year Into Group Select New With {.entidad_id = Group.First.entidad_id, .usuario_id = Group.First.usuario_id, .nomb_vendedor = Group.First.Usuario.AyN, .mes_num = Group.First.fecha.Month, .anio_num = Group.First.fecha.Year, .mesMostrarD = qFecha2.Month, .anioD = qFecha2.Year, .mesMostrarH = fechaH.Month, .anioH = fechaH.Year, .mes_nomb = MonthName(Month(Group.First.fecha), False).ToUpper}).ToList


		'' REPORTE3
		Me.consulta3 = (From f In lst_Facturas_Mes_Anterio Group By f.usuario_id, mesGrupo = f.fecha.Month, mesAnio = f.fecha.Year Into Group
						Select Group, cantPedidos = (From x In Group.ToList Select x.id).Distinct.Count, diasTrabajados = (From fac In Group.ToList Group By fac.fecha Into j = Group Select fecha).Count
						Select New With {
										.usuario_id = Group.First.usuario_id,
										.NombreVendedor = Group.First.Usuario.AyN,
										.mes_num = Group.First.fecha.Month,
										.anio_num = Group.First.fecha.Year,
										.mesMostrarD = fechaH.Month,
										.mesMostrarH = fechaH.Month,
										.anioMostrarD = fechaH.Year,
										.anioMostrarH = fechaH.Year,
										.mes_nomb = MonthName(Month(Group.First.fecha), False).ToUpper,
										.cantPedidos = cantPedidos,
										.totalDiasTrabajados = diasTrabajados,
										.cantidadPromedioPedidosxDia = If(Group.First.fecha.Month = fechaH.Month And Group.First.fecha.Year = fechaH.Year, If(cantidadDiasMostrar <> 0, (Group.Count / diasTrabajados) * cantidadDiasMostrar, 0), 0)}).ToList

		' For each seller and month, cantPedidos counts distinct invoice ids among the lines and
		' totUnidades sums their quantities. For example, 3 invoices with 5 lines of quantity 2
		' give 3 and 10. diasMes here comes from cantidadDiasRetroceso, not cantidadDiasMostrar.
		Me.consulta4 = (From fl In lst_Facturas_Lineas_Mes_Anterior Group By fl.Factura.usuario_id, mesGrupo = fl.Factura.fecha.Month, mesAnio = fl.Factura.fecha.Year Into Group
						Select New With {
										.usuario_id = Group.First.Factura.usuario_id,
										.NombreVendedor = Group.First.Factura.Usuario.AyN,
										.mes_num = Group.First.Factura.fecha.Month,
										.anio_num = Group.First.Factura.fecha.Year,
										.mesMostrarD = fechaD.Month,
										.mesMostrarH = fechaH.Month,
										.anioMostrarD = fechaD.Year,
										.anioMostrarH = fechaH.Year,
										.diasMes = cantidadDiasRetroceso,
										.mes_nomb = MonthName(Month(Group.First.Factura.fecha), False).ToUpper,
										.cantPedidos = (From l In Group Select l.Factura.id).Distinct.Count,
										.totUnidades = Group.Sum(Function(x) x.cantidad)}).ToList

	End Sub
End Class
