' Builds a delivery-note quantity report for one or several remitos. Either CargarDatos overload
' stores the remitos and then calls ArmarReporte. ArmarReporte fills the header boxes from the
' session singleton and loads the lines of all distinct remito ids in one call. It then merges
' repeated items per remito and binds the flattened rows as the report's DataSource.
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient
Imports modEntidad
Imports modEntities

Public Class rptRemitoCantidadACliente

    ''' <summary>
    ''' Set by CargarDatos. It must be filled before ArmarReporte runs.
    ''' </summary>
    Dim lstRemitos As List(Of remito)
    ''' <summary>
    ''' Filled by ArmarReporte from the database, not from each remito's own line list.
    ''' </summary>
    Dim lstRemitoLineas As List(Of remito_linea)

    Public Sub New()
        ' Esta llamada es exigida por el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    Public Sub CargarDatos(VariableSesion As ClsVariablesSesion, Remito As remito)
        lstRemitos = New List(Of remito)
        lstRemitos.Add(Remito)
        ArmarReporte()

    End Sub

    Public Sub CargarDatos(VariableSesion As ClsVariablesSesion, lstRemitos As List(Of remito))
        Me.lstRemitos = lstRemitos
        ArmarReporte()
    End Sub

    Private Sub ArmarReporte()
        tbxRazonSocial.Value = ClsVariablesSesion.Instancia.Empresa.razonsocial
        tbxSucursal.Value = ClsVariablesSesion.Instancia.Sucursal.nombre
        tbxDireccion.Value = ClsVariablesSesion.Instancia.Sucursal.direccion
        tbxTelefono.Value = ClsVariablesSesion.Instancia.Sucursal.telefono
        ' Distinct stops a remito passed twice from having its lines fetched twice.
        Dim ids As List(Of Integer) = lstRemitos.Select(Function(r) r.id).Distinct.ToList()
        lstRemitoLineas = modEntities.remito_linea.FillListByRemitoIds(ids, ClsVariablesSesion.Instancia.getConn).ToList()

        ' Groups lines by remito, by product-or-service kind and by item id, summing quantities.
        ' For example, two lines of product 7 in remito 10 with quantities 3 and 2 become one row
        ' with cant 5. The esProducto key keeps a product and a service with the same id apart.
        ' Other fields come from the group's first line.
        Dim Detalle = From rl In lstRemitoLineas
                      Group By rl.remito_id, esProducto = rl.producto_id > 0, id = IIf(rl.producto_id > 0, rl.producto_id, rl.servicio_id) Into Group
                      Select r = Group.First.Remito, l = Group.First, cant = Group.Sum(Function(x) x.cantidad)

        ' These field names must match the designer's expressions (=cant, =nroRemito, =idRemito
        ' grouping); renaming one blanks that box.
        Dim resultado = (From q In Detalle
                         Select idRemito = q.r.id, nroRemito = q.r.num_remito, fecha = q.r.v_fecha, nroOrdenEntrega = q.r.v_NroOrdenEntrega, nroFactura = q.r.v_FacturaNro,
                         cliente = IIf(q.r.cliente_sucursal_id > 0, q.r.EntidadDestino.ApeyNom + " - " + q.r.ClienteSucursal.nombre, q.r.EntidadDestino.ApeyNom),
                         domicilio = IIf(q.r.cliente_sucursal_id > 0, q.r.ClienteSucursal.v_DireccionObservacion, q.r.EntidadDestino.domicilio),
                         capital = q.r.EntidadDestino.Localidad.nombre + ", " + q.r.EntidadDestino.Localidad.v_provincia,
                         telefono = q.r.EntidadDestino.v_telefonosLinea,
                         observaciones = IIf(q.r.observaciones.Length > 1, "Observaciones: " + q.r.observaciones, ""),
                         horario = IIf(q.r.lst_RemitoLinea.First.OrdenEntregaRetiroLinea.Orden_entrega_linea.Orden_entrega.horario.Length > 0, "Horarios: " + q.r.lst_RemitoLinea.First.OrdenEntregaRetiroLinea.Orden_entrega_linea.Orden_entrega.horario, ""),
                         totalRemito = getTotalRemito(q.r),
                         idLinea = q.l.id, cant = q.cant, descripcion = q.l.descripcion, codBarra = q.l.v_CodBarProducto).OrderBy(Function(d) d.descripcion).ToList()


        Me.DataSource = resultado

    End Sub

    Private Function getCantidadLinea(r As remito, idRemitoLinea As Integer) As Decimal
        Dim result As Decimal = 0
        For Each rl In r.lst_RemitoLinea
            If rl.id = idRemitoLinea Then
                result += rl.cantidad
            End If
        Next
        Return result
    End Function

    ''' <summary>
    ''' Sums every line's quantity, giving 0 for an empty list. The same total repeats on each row
    ''' of that remito.
    ''' </summary>
    Private Function getTotalRemito(r As remito) As Decimal
        Dim result As Decimal = 0
        For Each rl In r.lst_RemitoLinea
            result += rl.cantidad
        Next
        Return result
    End Function

    ''' <summary>
    ''' Returns the first description longer than one character, trying v_DescMarcMod, then
    ''' v_Descripcion. Otherwise it falls back to descripcion.
    ''' </summary>
    Private Function getDescripcionProducto(ByVal rl As remito_linea) As String
        Dim result = ""
        If rl.v_DescMarcMod.Length > 1 Then
            result = rl.v_DescMarcMod
        ElseIf rl.v_Descripcion.Length > 1 Then
            result = rl.v_Descripcion
        Else
            result = rl.descripcion
        End If

        Return result
    End Function

End Class
