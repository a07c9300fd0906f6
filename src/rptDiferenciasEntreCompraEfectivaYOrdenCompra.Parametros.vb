' Sets up and uses this report's parameters. CargarParametros fills the pickers for sort column,
' sort direction, branch and comparison fields with Orden id/label pairs and picks their defaults.
' When the cross tab binds, it reads SortColumn and Criterio back to rebuild its single sort. When
' the report binds, it runs ArmarCabecera and then CalcularConsulta. getJoin turns a total and a
' set of Linea rows into a hash built only from the fields ticked in parFiltros, so purchases that
' match on those fields give the same number.
Option Compare Text

Imports modEntidad
Imports modEntities
Imports modFuncionesGenerales
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class rptDiferenciasEntreCompraEfectivaYOrdenCompra
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Builds one string from the selected fields and returns its hash. Lines are sorted first, so
    ''' their order in lstLineas does not change the result. Example: with TOTAL and CANTIDAD
    ''' ticked, a total of 12.3456 and lines with cantidad 3 and 1 give "12.35|1|3" before hashing.
    ''' </summary>
    Private Function getJoin(total As Decimal, lstLineas As List(Of Linea)) As Integer
        Dim filters As Object() = CType(ReportParameters("parFiltros").Value, Object())
        Dim lst As New List(Of String)

        ' Rounding to two decimals keeps differences below a cent from changing the key.
        If filters.Contains("TOTAL") Then
            lst.Add(Math.Round(total, 2).ToString())
        End If

        ' Sorts on every field, whichever are ticked, so the order is fixed. Null descriptions
        ' sort as empty text.
        For Each l As Linea In lstLineas.OrderBy(Function(x) x.cantidad).ThenBy(Function(x) If(x.descripcion, "").ToLower.Trim).ThenBy(Function(x) x.gasto_tipo_id).ThenBy(Function(x) x.entidad_id).ThenBy(Function(x) x.sucursal_id).ThenBy(Function(x) x.vencimiento).ThenBy(Function(x) x.impuesto_id).ThenBy(Function(x) x.servicio_id)
            ' Each ticked field is followed by ";". Fields appear in this fixed order, which
            ' differs from the sort order (servicio comes before entidad here).
            Dim str As String =
                        If(filters.Contains("CANTIDAD"), l.cantidad & ";", "") &
                        If(filters.Contains("DESCRIPCION"), l.descripcion.ToLower.Trim & ";", "") &
                        If(filters.Contains("GASTO_TIPO"), l.gasto_tipo_id & ";", "") &
                        If(filters.Contains("SERVICIO"), l.servicio_id & ";", "") &
                        If(filters.Contains("CENTRO_COSTO"), l.entidad_id & ";", "") &
                        If(filters.Contains("SUCURSAL"), l.sucursal_id & ";", "") &
                        If(filters.Contains("PERIODO"), l.vencimiento.ToString & ";", "") &
                        If(filters.Contains("IMPUESTO"), l.impuesto_id & ";", "")

            ' Drops the separator left after the last ticked field.
            If str.EndsWith(";") Then
                str = str.Substring(0, str.Length - 1)
            End If
            ' A line with no ticked fields adds nothing, so with only TOTAL ticked the key is just
            ' the rounded total.
            If str.Trim.Length > 0 Then
                lst.Add(str)
            End If

        Next

        Dim result As String = String.Join("|", lst)
        filters = Nothing
        ' The string is lowercased before hashing. Equal strings give equal hashes, but different
        ' strings can still share one.
        Return result.ToLower.GetHashCode()

    End Function

    ''' <summary>
    ''' Id/label pair for the parameter pickers: id is stored as the value and valor is shown to the
    ''' user.
    ''' </summary>
    Private Class Orden
        Public Property id As String
        Public Property valor As String
        Public Sub New(_id, _valor)
            id = _id
            valor = _valor
        End Sub

    End Class
    ''' <summary>
    ''' Fields of one purchase line that getJoin can fold into the key, depending on which filters
    ''' are ticked.
    ''' </summary>
    Private Class Linea
        Public Property cantidad As Integer
        Public Property descripcion As String
        Public Property gasto_tipo_id As Integer
        Public Property servicio_id As Integer
        Public Property entidad_id As Integer
        Public Property sucursal_id As Integer
        Public Property vencimiento As DateTime
        Public Property impuesto_id As Integer
        Public Sub New(cantidad As Integer,
                       descripcion As String,
                       gasto_tipo_id As Integer,
                       entidad_id As Integer,
                       sucursal_id As Integer,
                       vencimiento As DateTime,
                       impuesto_id As Integer,
                       servicio_id As Integer)
            Me.cantidad = cantidad
            Me.descripcion = descripcion
            Me.gasto_tipo_id = gasto_tipo_id
            Me.entidad_id = entidad_id
            Me.sucursal_id = sucursal_id
            Me.vencimiento = vencimiento
            Me.impuesto_id = impuesto_id
            Me.servicio_id = servicio_id
        End Sub
    End Class

    Private Sub crossTabConsulta_ItemDataBinding(sender As Object, e As EventArgs) Handles crossTabConsulta.ItemDataBinding
        ' Clearing first leaves exactly one sort after each binding instead of piling them up.
        Me.crossTabConsulta.Sortings.Clear()
        ' "2" is the Descendente option set in CargarParametros. Any other value, including "1",
        ' sorts ascending.
        If ReportParameters("Criterio").Value = "2" Then
            Me.crossTabConsulta.Sortings.AddRange(
                {
                    New Telerik.Reporting.Sorting("=" & ReportParameters("SortColumn").Value, SortDirection.Desc)
                }
            )
        Else
            Me.crossTabConsulta.Sortings.AddRange(
                {
                    New Telerik.Reporting.Sorting("=" & ReportParameters("SortColumn").Value, SortDirection.Asc)
                }
            )
        End If
    End Sub

    Private Sub CargarParametros(mostrarComboSuc As Boolean)
        Dim lst As New List(Of Orden)
        lst.Add(New Orden("fecha", "Fecha de carga"))
        lst.Add(New Orden("fechaAutorizacion", "Fecha de autorización"))
        lst.Add(New Orden("proveedor", "Proveedor"))
        lst.Add(New Orden("usuarioAutorizacion", "Quién autorizó"))
        lst.Add(New Orden("usuarioCompra", "Quién compró"))
        lst.Add(New Orden("usuarioSolicita", "Quién solicitó"))
        lst.Add(New Orden("usuarioRecibe", "Quién recibió"))
        lst.Add(New Orden("dif", "Diferencia"))
        ' Options are ordered by their label, so "Diferencia" is listed first, while the default
        ' stays "fecha".
        With ReportParameters("SortColumn").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = (From o As Orden In lst Select o Order By o.valor).ToList
        End With
        ReportParameters("SortColumn").Value = "fecha"

        Dim lstCriterio As New List(Of Orden)
        lstCriterio.Add(New Orden("1", "Ascendente"))
        lstCriterio.Add(New Orden("2", "Descendente"))
        With ReportParameters("Criterio").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstCriterio
        End With
        ReportParameters("Criterio").Value = "1"


        With ReportParameters("Sucursal").AvailableValues
            .DisplayMember = "nombre"
            .ValueMember = "id"
            ' Distinct drops branches that appear more than once.
            .DataSource = (From s As sucursal In ClsVariablesSesion.Instancia.Empresa.Sucursales Select s Distinct Order By s.nombre).ToList
        End With
        ReportParameters("Sucursal").Visible = mostrarComboSuc
        ' When the picker is shown, every company branch id is preselected as a list. When it is
        ' hidden, the value is only the session's current branch id.
        If mostrarComboSuc Then
            ReportParameters("Sucursal").Value = (From s As sucursal In ClsVariablesSesion.Instancia.Empresa.Sucursales Select s.id Distinct).ToList
        Else
            ReportParameters("Sucursal").Value = ClsVariablesSesion.Instancia.Sucursal.id
        End If

        With ReportParameters("parFiltros")
            Dim lstOrden As New List(Of Orden)
            With .AvailableValues
                .ValueMember = "id"
                .DisplayMember = "valor"

                lstOrden.Add(New Orden("TOTAL", "Total"))
                lstOrden.Add(New Orden("CANTIDAD", "Cantidad"))
                lstOrden.Add(New Orden("DESCRIPCION", "Descripción"))
                lstOrden.Add(New Orden("GASTO_TIPO", "Gasto"))
                lstOrden.Add(New Orden("SERVICIO", "Concepto"))
                lstOrden.Add(New Orden("IMPUESTO", "Impuesto"))
                lstOrden.Add(New Orden("CENTRO_COSTO", "Centro de Costos"))
                lstOrden.Add(New Orden("PERIODO", "Período"))
                lstOrden.Add(New Orden("SUCURSAL", "Sucursal"))

                .DataSource = lstOrden
            End With
            ' Every comparison field is ticked by default, so getJoin starts out using all of
            ' them, total included.
            .Value = (From o As Orden In lstOrden Select o.id).ToList
            .Visible = True
        End With
    End Sub

    ''' <summary>
    ''' Rebuilds the header before the query each time the report binds.
    ''' </summary>
    Private Sub rptDiferenciasEntreCompraEfectivaYOrdenCompra_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        ArmarCabecera()
        CalcularConsulta()
    End Sub

End Class
