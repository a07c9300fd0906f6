Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' A line of a purchase order (table ordencompra_linea): a quantity of a product, expense type or
    ''' service at a unit amount (importe), charged to an entity (cost centre) and a branch; a tax line
    ''' carries its impuesto_id.
    ''' </summary>
    Public Class ordencompra_linea
        Inherits EntidadBase

        Public Property id As Integer
        Public Property ordencompra_id As Integer
        Public Property entidad_id As Integer
        Public Property impuesto_id As Integer
        Public Property sucursal_id As Integer
        ''' <summary>
        ''' producto_id, gasto_tipo_id and servicio_id say what the line buys; vGastoOServicio reads
        ''' only the last two.
        ''' </summary>
        Public Property producto_id As Integer
        Public Property gasto_tipo_id As Integer
        Public Property servicio_id As Integer
        Public Property descripcion As String = ""
        Public Property cantidad As Decimal
        ''' <summary>
        ''' importe is the amount per unit; v_totallinea multiplies it by cantidad.
        ''' </summary>
        Public Property importe As Decimal
        Public Property vencimiento As Date
        Public Property EstadoFila As String = ""

        Private _Entidad As entidad
        Public Property Entidad As entidad
            Get
                Return Referencia(_Entidad, "entidad", entidad_id)
            End Get
            Set(value As entidad)
                _Entidad = value
            End Set
        End Property

        Public ReadOnly Property v_PrecioFinal As Decimal
            Get
                ' Returns importe unchanged: no tax or discount is applied here.
                Return importe
            End Get
        End Property

        Public ReadOnly Property v_totallinea As Decimal
            Get
                ' Rounded to cents half to even, so 3 × 1.235 = 3.705 becomes 3.70, not 3.71.
                ' ordencompra.v_total sums these rounded values.
                Return Math.Round(cantidad * importe, 2)
            End Get
        End Property

        ''' <summary>The expense type's description, else the service's.</summary>
        Public ReadOnly Property vGastoOServicio As String
            Get
                ' Runs a query on every read, with no cache. gasto_tipo is used when its id is >
                ' 0; otherwise servicio is looked up by servicio_id, even when that is 0.
                If gasto_tipo_id > 0 Then Return Convert.ToString(Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT descripcion FROM gasto_tipo WHERE id = @p0", gasto_tipo_id))
                Return Convert.ToString(Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT descripcion FROM servicio WHERE id = @p0", servicio_id))
            End Get
        End Property

        ''' <summary>The line's text, else its expense type's or service's.</summary>
        Public ReadOnly Property vDescripcion As String
            Get
                ' A description of only spaces counts as empty, so the expense type or service
                ' text is shown instead, at the cost of a query.
                Return If(String.IsNullOrWhiteSpace(descripcion), vGastoOServicio, descripcion)
            End Get
        End Property

        Public ReadOnly Property vEntidad As String
            Get
                ' The name of the entity the line is charged to, through the Entidad lookup.
                Return Entidad.ApeyNom
            End Get
        End Property

        Public ReadOnly Property vSucursal As String
            Get
                ' Like vGastoOServicio, this queries the branch name on every read, through the
                ' session's connection.
                Return Convert.ToString(Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT nombre FROM sucursal WHERE id = @p0", sucursal_id))
            End Get
        End Property

        Public Shared Function FillListByOrdenCompraIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of ordencompra_linea)
            ' Gets the lines of several purchase orders in one query, in id order and not grouped
            ' by order.
            Return Consultar(Of ordencompra_linea)(Conn, "SELECT * FROM ordencompra_linea WHERE ordencompra_id IN (@p0) ORDER BY id", Ids)
        End Function

    End Class

End Namespace
