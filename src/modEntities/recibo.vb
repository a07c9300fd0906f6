Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A receipt of a client's payments (table recibo); anulado holds the process that voided it.</summary>
    Public Class recibo
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nro_recibo As Integer
        Public Property tipo As String = ""
        Public Property proceso_id As Integer
        Public Property anulado As Integer
        Public Property cliente_id As Integer
        Public Property sucursal_id As Integer
        Public Property pto_vta_id As Integer
        Public Property usuario_id As Integer
        Public Property fechahora As Date
        Public Property observaciones As String = ""
        Public Property conciliado As Boolean
        Public Property entregado As Boolean

        Private _Cliente As cliente
        ''' <summary>The client who paid, with its entidad's columns.</summary>
        Public ReadOnly Property Cliente As cliente
            Get
                If _Cliente Is Nothing Then _Cliente = If(ConsultarUno(Of cliente)(ClsVariablesSesion.Instancia.getConn, "SELECT e.*, c.* FROM cliente c JOIN entidad e ON e.id = c.entidad_id WHERE c.entidad_id = @p0", cliente_id), New cliente)
                Return _Cliente
            End Get
        End Property

        Private _Sucursal As sucursal
        Public ReadOnly Property Sucursal As sucursal
            Get
                Return Relacion(_Sucursal, "sucursal", sucursal_id)
            End Get
        End Property

        Private _lst_ReciboLinea As List(Of recibo_linea)
        Public ReadOnly Property lst_ReciboLinea As List(Of recibo_linea)
            Get
                If _lst_ReciboLinea Is Nothing Then _lst_ReciboLinea = recibo_linea.FillListByRecibosIds(New List(Of Integer) From {id}, ClsVariablesSesion.Instancia.getConn)
                Return _lst_ReciboLinea
            End Get
        End Property

        ''' <summary>The names of the receipt's forms of payment.</summary>
        Public ReadOnly Property vDetallePagosAbrev As String
            Get
                Return String.Join(", ", Tabla(ClsVariablesSesion.Instancia.getConn, "SELECT DISTINCT fp.nombre FROM pago p JOIN forma_pago fp ON fp.id = p.forma_pago_id WHERE p.recibo_id = @p0", id).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
            End Get
        End Property

        ''' <summary>The receipts in force made between the dates (whole days).</summary>
        Public Shared Function FillListByFilter(ByVal Conn As MySqlConnection, ByVal desde As Date, ByVal hasta As Date) As List(Of recibo)
            Return Consultar(Of recibo)(Conn, "SELECT * FROM recibo WHERE fechahora BETWEEN @p0 AND @p1 AND IFNULL(anulado, 0) = 0 ORDER BY fechahora, id", desde.Date, hasta.Date.AddDays(1).AddSeconds(-1))
        End Function

    End Class

End Namespace
