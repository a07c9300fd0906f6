' Builds the rows and layout of a Telerik expense report. On item binding it merges expense lines
' and invoice lines into one list of rows of the same anonymous shape and binds that list to the
' ctbGastos crosstab. It then rewrites the crosstab's text box expressions according to the
' parAgruparCuenta parameter. The percentage expressions call the shared totals functions while
' rendering, so the binding and those functions read the same shared lists and must pick branches
' the same way.
Imports modEntities
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports DataLayer = modEntidad.ClsModelo
Imports modRecursos.Recursos

Partial Public Class RptGastos
    Inherits Telerik.Reporting.Report

    Private Sub RptGastos_ItemDataBinding(sender As Object, ev As EventArgs) Handles Me.ItemDataBinding
        ' Rep must be set before AdecuarAgrupamiento, which reads the grouping parameter through
        ' it.
        Rep = sender

        'Datos para crosstab de compras
        Dim LstGastos = (From gl In lstGastoLinea
                         Join p In lstProveedores On gl.proveedor_id Equals p.id
                         Select New With {.proceso_id = gl.proceso_id, .sucursal_id = gl.sucursal_id, .sucursal_nombre = gl.sucursal_nombre,
                             .vencimiento = gl.vencimiento, .descripcion = gl.Gasto_tipo.Cuenta.descripcion,
                             .proveedor = fconf.GetString(p, "Ver Proveedor", p.razon_social),
                             .fecha = gl.fecha, .v_Importe = gl.vImporteSinIva * gl.cantidad, .cuenta_id = gl.Gasto_tipo.cuenta_id,
                             .detalle = gl.descripcion, .nro_factura = gl.comprobante, .tipo = gl.tipo, .entidad_id = p.entidad_id,
                             .centro_costo_id = 0, .vCentroCosto = "SIN DEFINIR"}).ToList

        ' A left join on cost centers. A line whose entidad_id matches n cost centers gives n
        ' rows, each with the full amount. A line with no match gives one row built from a new
        ' centro_costo, shown as SIN DEFINIR when its entidad_id is 0. This projection must keep
        ' the same property names, order and types as the one above, or AddRange will not take it.
        Dim LstFacturas = (From fl In lstFacturaLineas
                           Join f In lstFactura On fl.factura_id Equals f.id
                           Join e In lstEntidades On f.entidad_id Equals e.id
                           Group Join auxCC In ClsEnumerados.Instancia.lstCentroCostos
                               On fl.entidad_id Equals auxCC.entidad_id
                               Into tmpCC = Group
                               From cc In tmpCC.DefaultIfEmpty(New centro_costo)
                           Select New With {.proceso_id = f.proceso_id, .sucursal_id = If(fl.sucursal_id > 0, fl.sucursal_id, f.sucursal_id),
                               .sucursal_nombre = If(fl.sucursal_id > 0, fl.Sucursal.nombre, f.Sucursal.nombre),
                               .vencimiento = fl.vencimiento, .descripcion = fl.Gasto_tipo.Cuenta.descripcion,
                               .proveedor = fconf.GetString(If(e.lst_Proveedor.Any, e.lst_Proveedor.First, Nothing), "Ver Proveedor", e.AyN),
                               .fecha = f.fecha, .v_Importe = fl.Moneda.Cotizar(fl.v_PrecioSinIva) * fl.cantidad,
                               .cuenta_id = fl.Gasto_tipo.cuenta_id, .detalle = fl.descripcion, .nro_factura = f.nro_factura, .tipo = f.tipo,
                               .entidad_id = f.entidad_id, .centro_costo_id = cc.entidad_id,
                               .vCentroCosto = If(cc.entidad_id = 0, "SIN DEFINIR", cc.nombre)}).ToList
        'Si el id_cc = 0 significa sin definir
        LstGastos.AddRange(LstFacturas.ToList)

        Me.ctbGastos.DataSource = LstGastos.ToList

        AdecuarAgrupamiento()
    End Sub

    Private Sub AdecuarAgrupamiento()
        ' True puts accounts in the outer group and cost centers inside, and False swaps them. The
        ' outer percentage is always taken against the branch total, and the inner one against the
        ' total of its outer group.
        If Rep.Parameters("parAgruparCuenta").Value Then
            Me.txtCuenta.Value = "=descripcion"
            Me.txtCentroCosto.Value = "=vCentroCosto"
            ' The reporting engine evaluates these strings per crosstab cell and reaches the
            ' shared functions by their full type name. Renaming the class, namespace or functions
            ' breaks them only at render time.
            Me.txtPorcCuenta.Value = "=sum(v_Importe)/ modReportes.RptGastos.getTotalSucursal(sucursal_id)"
            Me.txtPorcCentroC.Value = "=sum(v_Importe)/ modReportes.RptGastos.getTotalCuenta(sucursal_id, cuenta_id)"
        Else
            Me.txtCuenta.Value = "=vCentroCosto"
            Me.txtCentroCosto.Value = "=descripcion"
            Me.txtPorcCuenta.Value = "=sum(v_Importe)/ modReportes.RptGastos.getTotalSucursal(sucursal_id)"
            Me.txtPorcCentroC.Value = "=sum(v_Importe)/ modReportes.RptGastos.getTotalCentroCosto(sucursal_id, centro_costo_id)"
        End If
        ' P2 shows the ratio as a percentage with two decimals, so 250 out of a branch total of
        ' 1000 shows as 25.00%.
        Me.txtPorcCuenta.Format = "{0:P2}"
        Me.txtPorcCentroC.Format = "{0:P2}"
    End Sub

    ''' <summary>
    ''' Fills both Boolean parameters with a two-entry list and sets each default to True. The id
    ''' property supplies the value and valor the text shown.
    ''' </summary>
    Private Sub AdecuarParametros()
        Dim lstBool As New List(Of Booleano)
        lstBool.Add(New Booleano(True, "SI"))
        lstBool.Add(New Booleano(False, "NO"))

        With Me.ReportParameters("parDetalle").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstBool
        End With
        Me.ReportParameters("parDetalle").Value = True

        Dim lstGDetalle As New List(Of Booleano)
        lstGDetalle.Add(New Booleano(True, "Gastos - Centros de Costos"))
        lstGDetalle.Add(New Booleano(False, "Centros de Costos - Gastos"))

        With Me.ReportParameters("parAgruparCuenta").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstGDetalle
        End With
        Me.ReportParameters("parAgruparCuenta").Value = True
    End Sub

    ''' <summary>
    ''' Pairs a Boolean value with its display text so a list of them can serve as a parameter's
    ''' available values.
    ''' </summary>
    Private Class Booleano
        Public Property id As Boolean
        Public Property valor As String

        Public Sub New(i As Boolean, val As String)
            id = i
            valor = val
        End Sub
    End Class

#Region "Calculos"

    ''' <summary>
    ''' Total for one account in one branch. Expense lines are picked by their own sucursal_id and
    ''' invoice lines by DeSucursal, with each invoice line counted once. Amounts are taken without
    ''' VAT and multiplied by quantity, and invoice prices are converted with Cotizar.
    ''' </summary>
    Public Shared Function getTotalCuenta(sucursal_id As Integer, cuenta_id As Integer) As Double 'parametro que agrupa
        Dim totalGasto = lstGastoLinea.FindAll(Function(x) x.sucursal_id = sucursal_id And x.Gasto_tipo.cuenta_id = cuenta_id).Sum(Function(x) x.vImporteSinIva * x.cantidad)
        Dim totalVenta = lstFacturaLineas.FindAll(Function(x) DeSucursal(x, sucursal_id) And x.Gasto_tipo.cuenta_id = cuenta_id).Sum(Function(x) x.Moneda.Cotizar(x.v_PrecioSinIva) * x.cantidad)
        Return Convert.ToDouble(totalGasto + totalVenta)
    End Function

    ''' <summary>
    ''' Expense lines count in cost center 0; invoice lines count once per row they give in the
    ''' report, matched on the entidad_id of the cost center.
    ''' </summary>
    Public Shared Function getTotalCentroCosto(sucursal_id As Integer, centro_costo_id As Integer) As Double
        'listado de ventas x centro de costo para la sucursal
        Dim totalGasto = If(centro_costo_id = 0, lstGastoLinea.FindAll(Function(x) x.sucursal_id = sucursal_id).Sum(Function(x) x.vImporteSinIva * x.cantidad), 0)
        ' Each invoice line is weighted by the number of rows it produced for this cost center, so
        ' the denominator matches what the crosstab sums.
        Dim totalVenta = lstFacturaLineas.FindAll(Function(x) DeSucursal(x, sucursal_id)).
        Sum(Function(x) x.Moneda.Cotizar(x.v_PrecioSinIva) * x.cantidad * FilasCentroCosto(x.entidad_id, centro_costo_id))
        Return Convert.ToDouble(totalGasto + totalVenta)
    End Function

    ''' <summary>
    ''' An invoice line belongs to the branch of its own sucursal_id, or, when it has none, to the
    ''' branch of its invoice.
    ''' </summary>
    Private Shared Function DeSucursal(x As factura_linea, sucursal_id As Integer) As Boolean
        Return If(x.sucursal_id > 0, x.sucursal_id = sucursal_id, lstFactura.Any(Function(f) f.id = x.factura_id AndAlso f.sucursal_id = sucursal_id))
    End Function

    ''' <summary>
    ''' Returns how many report rows an invoice line of entity entidad_id adds to centro_costo_id,
    ''' following the left join in the binding.
    ''' </summary>
    Private Shared Function FilasCentroCosto(entidad_id As Integer, centro_costo_id As Integer) As Integer
        Dim coincidencias = ClsEnumerados.Instancia.lstCentroCostos.Where(Function(c) c.entidad_id = entidad_id).Count()
        ' When the entity has no cost center, the line falls under SIN DEFINIR, so it counts once
        ' for 0 and not at all for any other id.
        If coincidencias = 0 Then Return If(centro_costo_id = 0, 1, 0)
        ' Matched rows carry the entity's own id as their cost center id. For example, with two
        ' cost centers for entity 7, asking for 7 gives 2 and asking for 5 gives 0.
        Return If(entidad_id = centro_costo_id, coincidencias, 0)
    End Function

    ''' <summary>
    ''' Used as the denominator of the outer percentage in both groupings.
    ''' </summary>
    Public Shared Function getTotalSucursal(sucursal_id As Integer) As Double
        'gastos y ventas para sucursal
        Dim totalGasto = lstGastoLinea.FindAll(Function(x) x.sucursal_id = sucursal_id).Sum(Function(x) x.vImporteSinIva * x.cantidad)
        Dim totalVenta = lstFacturaLineas.FindAll(Function(x) DeSucursal(x, sucursal_id)).Sum(Function(x) x.Moneda.Cotizar(x.v_PrecioSinIva) * x.cantidad)

        Return Convert.ToDouble(totalGasto + totalVenta)
    End Function

    ''' <summary>
    ''' Grand total without VAT across all branches: every expense line plus every invoice line,
    ''' with no branch filter and no cost center weighting.
    ''' </summary>
    Public Shared Function getTotal() As Double 'Importe s/iva
        Dim GasRubros = lstGastoLinea.Sum(Function(x) x.vImporteSinIva * x.cantidad)
        Dim FacturaLineas = lstFacturaLineas.Sum(Function(x) x.Moneda.Cotizar(x.v_PrecioSinIva) * x.cantidad)

        Return Convert.ToDouble(GasRubros + FacturaLineas)

    End Function

#End Region

End Class
