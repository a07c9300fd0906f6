Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A payment order to a supplier (table orden_pago).</summary>
    Public Class orden_pago
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nro_orden As Integer
        Public Property proceso_id As Integer
        Public Property anulado As Integer
        Public Property entidad_id As Integer
        Public Property sucursal_id As Integer
        Public Property fechahora As Date
        Public Property total_orden As Decimal

        Private _Proveedor As proveedor
        ''' <summary>The supplier paid: the row of proveedor of entidad_id.</summary>
        Public ReadOnly Property Proveedor As proveedor
            Get
                If _Proveedor Is Nothing Then _Proveedor = If(ConsultarUno(Of proveedor)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM proveedor WHERE entidad_id = @p0", entidad_id), New proveedor)
                Return _Proveedor
            End Get
        End Property

        Public Shared Function FillListByProcesoIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of orden_pago)
            Return Consultar(Of orden_pago)(Conn, "SELECT * FROM orden_pago WHERE proceso_id IN (@p0) ORDER BY id", Ids)
        End Function
    End Class

End Namespace
