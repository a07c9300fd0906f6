' Loads the invoices of one client category within a date range and binds a per-product commission
' crosstab for resellers. The category title comes from a stored parameter, and the invoices can
' be narrowed by their reconciliation flag. Their lines are then fetched and linked back to them
' so each line can reach its invoice, client, seller and product. A second parameter gives the
' maximum reseller profit percentage, which becomes a fraction used to price commissions. Lines
' are grouped by seller, client, invoice and product, and each group yields one crosstab row
' priced from its first line.
Imports modReportes.Extensiones
Imports modEntities.Extensiones
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Processing
Imports modEntities
Imports modFunciones
Imports modRecursos
Imports modFiscal
Imports System.Text.RegularExpressions

Partial Public Class rptComisionParaRevendedor
    Inherits Telerik.Reporting.Report

#Region "Métodos Reporte"

    ''' <summary>
    ''' Rows are bound to the crosstab only when every step succeeds. A Nothing conciliadoInput
    ''' keeps invoices of both reconciliation states, while True or False keeps only the matching
    ''' ones.
    ''' </summary>
    Private Sub Rpt_Load(_fechaDesde As Date, _fechaHasta As Date, conciliadoInput As Boolean?)
        Dim _categoria_cliente_reporte As String = ""
        _categoria_cliente_reporte = parametro.GetValor("CATEGORIA CLIENTE PARA REVENDEDOR", "MAYORISTA 0", _
                                                        "Categoria de los clientes a mostrar en el reporte de Comisiones para los Revendedores")
        Dim lstFactura_linea As List(Of factura_linea)
        Dim cliente_categoria As New cliente_categoria
        ' When no category has the configured title, cliente_categoria stays a new, unfilled
        ' object, and its id is still what filters the invoice query.
        If ClsEnumerados.Instancia.lstClienteCategoria.Find(Function(x) x.titulo = _categoria_cliente_reporte) IsNot Nothing Then
            cliente_categoria = ClsEnumerados.Instancia.lstClienteCategoria.Find(Function(x) x.titulo = _categoria_cliente_reporte)
        End If

        lstFactura = New List(Of factura)
        lstFactura_linea = New List(Of factura_linea)

        lstFactura = factura.FillListByClienteCategoria(_fechaDesde, _fechaHasta, cliente_categoria.id, "AMBOS", ClsVariablesSesion.Instancia.getConn)

        If conciliadoInput IsNot Nothing Then
            lstFactura = lstFactura.FindAll(Function(x) x.conciliado = conciliadoInput)
        End If

        ' Distinct passes each invoice id once. CargarRelaciones then links the lines to the
        ' loaded invoices, which the grouping below reads through fl.Factura.
        lstFactura_linea = factura_linea.FillListByFacturaIDS(lstFactura.Select(Function(f) f.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
        lstFactura_linea = factura_linea.CargarRelaciones(lstFactura_linea, lstFactura)
        ' If CDec cannot convert the stored value, a message is shown and the method exits before
        ' the crosstab is bound.
        Try
            coeficienteGanancia = CDec(parametro.GetValor("PORCENTAJE_GANANCIA_MAXIMA_MAYORISTA", "30", _
                                                            "Porcentaje del 1 al 100 para la ganancia máxima que puede obtener el Revendedor como comisión."))
        Catch ex As Exception
            MessageBox.Show("Problema con el parámetro: PORCENTAJE_GANANCIA_MAXIMA_MAYORISTA" & vbCrLf & _
                            "Código: " & ex.Message, "Atención", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Exit Sub
        End Try
        ' The percentage becomes a fraction, so the default 30 gives 0.3. Each row's commission
        ' price receives this fraction.
        coeficienteGanancia = coeficienteGanancia / 100

        'Previo Lectura Factura_lineas para agrupar Cod_bar
        Crosstab1.DataSource = (From fl In lstFactura_linea Group fl By fl.Factura.usuario_id, fl.Factura.entidad_id, fl.factura_id, fl.Producto_stk.producto_id _
        Into Group) _
                    .Select(Function(f) New With {.Usuario_ID = f.usuario_id,
                                                  .Vendedor = CType(f.Group.First.Factura.Usuario, entidad).nombre,
                                                  .Entidad_ID = f.entidad_id,
                                                  .Cliente = CType(f.Group.First.Factura.Cliente, entidad).AyN,
                                                  .Factura_ID = f.factura_id,
                                                  .Factura = f.Group.First.Factura.nro_factura & " - " & f.Group.First.Factura.tipo,
                                                  .Fecha = f.Group.First.Factura.fecha,
                                                  .Producto_id = f.producto_id,
                                                  .Cod_Bar = f.Group.First.cod_bar,
                                                  .Descripcion = f.Group.First.Producto_stk.Producto.DescMarc,
                                                  .PrecioMayorista = getPrecioMayorista(f.Group.First.Producto_stk.Producto),
                                                  .PrecioVenta_c_desc_promo = getPrecioVenta(f.Group.First.Producto_stk.Producto, f.Group.First.Factura.Cliente),
                                                  .PrecioBonificacion = getPrecioBonificacion(f.Group.First.Producto_stk.Producto, f.Group.First.Factura.Cliente),
                                                  .PorcentajeBonificacioin = getPorcentajeBonificacion(f.Group.First.Producto_stk.Producto, f.Group.First.Factura.Cliente),
                                                  .PrecioComision = getPrecioComision(f.Group.First.Producto_stk.Producto, f.Group.First.Factura.Cliente, coeficienteGanancia)
                                                  }).ToList()
    End Sub

#End Region

End Class
