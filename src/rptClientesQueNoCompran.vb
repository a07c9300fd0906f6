' Builds a report of client branches that made no purchase between the two given dates.
' CargarDatos fetches those branches, gathers their earlier invoices into a shared list and
' attaches each branch's client, showing progress in a small form. It then projects one row per
' branch and keeps only rows whose last purchase falls within two years before FechaHoy.
' CargarParametros fills the sort, direction, seller and zone parameters, and the ItemDataBinding
' handler turns the sort and direction choices into crosstab sortings.
Option Compare Text

Imports Telerik.Reporting.Drawing
Imports modEntities.ClsVariablesSesion
Imports modEntities.cliente
Imports modEntities.cliente_sucursal
Imports modEntities.entidad
Imports modEntities.factura
Imports modEntities.usuario
Imports modEntities.zona
Imports modFunciones.FuncUtiles

Partial Public Class rptClientesQueNoCompran
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Progress window, bar and label. FormularioProgreso builds the window around the bar and
    ''' label, and CargarDatos updates them at each stage.
    ''' </summary>
    Dim Frm As New Form
    Dim Pro As New ProgressBar
    Dim lbl As New Label

    ''' <summary>
    ''' Filled by CargarDatos before the rows are projected, and read by getUltimaCompra for every
    ''' row.
    ''' </summary>
    Dim lstFacturasAnterioresAlPeriodo As List(Of modEntities.factura)

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' Stores the given session as the shared Instancia, which CargarDatos reads unqualified for
    ''' the branch logo, connection and current date.
    ''' </summary>
    Public Sub New(ClsVarSess As modEntities.ClsVariablesSesion)
        InitializeComponent()
        modEntities.ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    ''' <summary>
    ''' Runs the stages in order: header, parameters, branches without invoices, earlier invoices,
    ''' clients, row projection and filter.
    ''' </summary>
    Public Sub CargarDatos(desde As Date, hasta As Date)

        picLogoEmpresa.Value = Bytes2Image(Instancia.Sucursal.pic_header_reporte)

        txtFechas.Value = Instancia.Sucursal.v_EmpresaSucursal + vbNewLine + "Desde: " + desde.ToShortDateString + " " + "Hasta: " + hasta.ToShortDateString
        Dim f As Date = modEntities.ClsMain.FechaHora
        txtImpresion.Value = "Impresión: " + f.ToShortDateString + " " + f.ToShortTimeString

        CargarParametros()


        Frm = FormularioProgreso(Pro, lbl)
        Pro.Value = 0
        Pro.Maximum = 1
        lbl.Text = "Buscando información . . ."
        Frm.Show()
        Frm.Refresh()

        Dim lstClienteSucursales As New List(Of modEntities.cliente_sucursal)
        ' Branches with no invoices in the desde–hasta range. Its count sets the progress maximum
        ' for the next loops.
        lstClienteSucursales = modEntities.cliente_sucursal.FillListSinFacturasIn(desde, hasta, Instancia.getConn)
        Pro.Value += 1
        Frm.Refresh()
        lstFacturasAnterioresAlPeriodo = New List(Of modEntities.factura)
        Pro.Value = 0
        Pro.Maximum = lstClienteSucursales.Count
        ' Makes one getLastByClienteSucursalIds call per branch, each with a single-id list, and
        ' appends the invoices to the shared field.
        For Each cs As modEntities.cliente_sucursal In lstClienteSucursales
            Dim lstClienteSucursalIds As New List(Of Integer)
            lstClienteSucursalIds.Add(cs.id)
            lstFacturasAnterioresAlPeriodo.AddRange(
                modEntities.factura.getLastByClienteSucursalIds(lstClienteSucursalIds, Instancia.getConn))
            Pro.Value += 1
            Frm.Refresh()
        Next
        Pro.Value = 0
        Pro.Maximum = 2
        Pro.Value += 1
        Frm.Refresh()

        Dim lstClientes As List(Of modEntities.cliente) =
            modEntities.cliente.FillListByClienteIds(lstClienteSucursales.Select(Function(cs) cs.cliente_id).Distinct.ToList, Instancia.getConn)

        Pro.Value += 1
        Frm.Refresh()

        Pro.Value = 0
        Pro.Maximum = lstClienteSucursales.Count
        ' Guards the percentage against zero branches. Inside the loop below, Maximum is at least
        ' 1, since the loop only runs when branches exist.
        lbl.Text = "Procesando información . . . " & If(Pro.Maximum > 0, CInt((Pro.Value * 100) / Pro.Maximum), 0) & "%"
        Frm.Refresh()

        For Each clienteSucursal As modEntities.cliente_sucursal In lstClienteSucursales
            Pro.Value += 1
            ' With 4 branches, the second pass sets Value to 2, so CInt(200 / 4) shows 50%.
            lbl.Text = "Procesando información . . . " & CInt((Pro.Value * 100) / Pro.Maximum) & "%"
            Frm.Refresh()
            ' Links a client to a branch by comparing the client's entidad_id with the branch's
            ' cliente_id.
            clienteSucursal.Cliente = lstClientes.Find(Function(x) x.entidad_id = clienteSucursal.cliente_id)
        Next
        Frm.Close()

        ' This projection is lazy. getUltimaCompra runs for each row only when ToList enumerates
        ' it, after the invoice list is complete.
        Dim source = lstClienteSucursales.Select(
            Function(cs) New With {
                .vendedor_id = cs.Zona.usuario_id,
                .vendedorAyN = cs.Zona.Usuario.ApeyNom,
                .zona_id = cs.zona_id,
                .zona = cs.Zona.nombre,
                .cliente_sucursal_id = cs.id,
                .ordenPreVenta = cs.orden_preventa,
                .ordenReparto = cs.orden_reparto,
                .clte = cs.Cliente.ApeyNom,
                .direccion = cs.v_NombreDireccion,
                .ultimaCompra = getUltimaCompra(cs)
            })
        ' A branch with no earlier invoice keeps the 1900 default date, so this filter drops it
        ' along with any whose last purchase is older than two years.
        Dim lista = source.Where(Function(a) a.ultimaCompra > Instancia.FechaHoy.AddYears(-2)).ToList()
        Crosstab1.DataSource = lista
    End Sub

    Private Sub rptClientesQueNoCompran_ItemDataBinding(sender As Object, e As EventArgs) Handles Crosstab1.ItemDataBinding
        Crosstab1.Sortings.Clear()
        ' Criterio "2" sorts descending and anything else ascending. SortColumn holds a projected
        ' field name, such as ultimaCompra, which becomes the expression "=ultimaCompra".
        If Crosstab1.Report.ReportParameters.Item("Criterio").Value = "2" Then
            Crosstab1.Sortings.AddRange(
            {
            New Telerik.Reporting.Sorting("=" & Crosstab1.Report.ReportParameters.Item("SortColumn").Value, Telerik.Reporting.SortDirection.Desc)
            })
        Else
            Crosstab1.Sortings.AddRange(
            {
            New Telerik.Reporting.Sorting("=" & Crosstab1.Report.ReportParameters.Item("SortColumn").Value, Telerik.Reporting.SortDirection.Asc)
            })
        End If

        ' Client name is always added as a second ascending key, so rows that tie on the chosen
        ' column still come out in a fixed order.
        Crosstab1.Sortings.AddRange(
          {
          New Telerik.Reporting.Sorting("=clte", Telerik.Reporting.SortDirection.Asc)
          })
    End Sub

    ''' <summary>
    ''' Each Orden id must match a projected field name, because ItemDataBinding builds its sort
    ''' expression straight from it.
    ''' </summary>
    Private Sub CargarParametros()
        Dim lstSort As New List(Of Orden)

        lstSort.Add(New Orden("clte", "Nombre y Apellido"))
        lstSort.Add(New Orden("ultimaCompra", "Ultima Compra"))
        lstSort.Add(New Orden("ordenPreVenta", "Pre Venta"))
        lstSort.Add(New Orden("ordenReparto", "Reparto"))
        With Crosstab1.Report.ReportParameters.Item("SortColumn").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstSort
        End With
        Crosstab1.Report.ReportParameters.Item("SortColumn").Value = "clte"

        '------Criterios para ordenar-----------
        Dim lstCriterios As New List(Of Orden)

        lstCriterios.Add(New Orden("1", "Ascendente"))
        lstCriterios.Add(New Orden("2", "Descendente"))
        With Crosstab1.Report.ReportParameters.Item("Criterio").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstCriterios
        End With
        Crosstab1.Report.ReportParameters.Item("Criterio").Value = "1"

        With Crosstab1.Report.ReportParameters.Item("Vendedor").AvailableValues
            .DisplayMember = "ApeyNom"
            .ValueMember = "id"
            .DataSource = modEntities.ClsEnumerados.Instancia.lstVendedor.OrderBy(Function(x) x.ApeyNom).ToList()
        End With

        ' Selects every seller id by default, so all sellers are included until the user narrows
        ' the choice.
        Crosstab1.Report.ReportParameters.Item("Vendedor").Value = modEntities.ClsEnumerados.Instancia.lstVendedor.Select(Function(u) u.id).ToArray
        With Crosstab1.Report.ReportParameters.Item("Zona").AvailableValues
            .DisplayMember = "nombre"
            .ValueMember = "id"
            .DataSource = modEntities.ClsEnumerados.Instancia.lstZona.OrderBy(Function(x) x.nombre)
        End With

        ' Selects every zone id by default, the same way.
        Crosstab1.Report.ReportParameters.Item("Zona").Value = modEntities.ClsEnumerados.Instancia.lstZona.Select(Function(z) z.id).ToArray

    End Sub

    ''' <summary>
    ''' Holds id/display pairs for the parameter lists. The Object arguments are stored into String
    ''' properties.
    ''' </summary>
    Private Class Orden
        Public Sub New(_id As Object, _valor As Object)
            Me.id = _id
            Me.valor = _valor
        End Sub
        Public Property id As String
        Public Property valor As String
    End Class

    ''' <summary>
    ''' Returns the latest fecha among the gathered invoices whose entidad_id matches the branch's
    ''' client, or 1900-01-01 when there are none.
    ''' </summary>
    Private Function getUltimaCompra(clienteSucursal As modEntities.cliente_sucursal) As Date

        Dim ultimaCompra As Date = Nothing

        ultimaCompra = Date.Parse("1900-01-01")
        Dim ultimosAños As List(Of Date)
        If clienteSucursal.id = 735 OrElse clienteSucursal.id = 734 Then
            ultimosAños = (From f In lstFacturasAnterioresAlPeriodo
                           Where f.entidad_id = clienteSucursal.Cliente.entidad_id
                           Select f.fecha
                           Order By fecha Descending).ToList

            If (ultimosAños.Count > 0) Then
                ultimaCompra = ultimosAños.First
            End If
        End If
        ' Matches invoices by client, not by branch. A client with several listed branches gets
        ' the same date on each branch.
        ultimosAños = (From f In lstFacturasAnterioresAlPeriodo
                       Where f.entidad_id = clienteSucursal.Cliente.entidad_id
                       Select f.fecha
                       Order By fecha Descending).ToList

        If (ultimosAños.Count > 0) Then
            ultimaCompra = ultimosAños.First
        End If

        Return ultimaCompra

    End Function

End Class
