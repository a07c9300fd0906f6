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

        Public Shared Function FillListByProcesoIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of orden_pago)
            Return Consultar(Of orden_pago)(Conn, "SELECT * FROM orden_pago WHERE proceso_id IN (@p0) ORDER BY id", Ids)
        End Function
    End Class

End Namespace
