Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A difference found by a deposit count (table control_deposito_diferencia), its kind of error and its correction.</summary>
    Public Class control_deposito_diferencia
        Inherits EntidadBase

        Public Property id As Integer
        Public Property control_deposito_id As Integer
        Public Property error_stock_id As Integer
        Public Property producto_stk_id As Integer
        Public Property usuario_diferencia_id As Integer
        Public Property fecha_correccion As Date
        Public Property notificacion_diferencia As Date = New Date(1900, 1, 1)

        Private _Error_Stock As error_stock
        Public Property Error_Stock As error_stock
            Get
                Return Referencia(_Error_Stock, "error_stock", error_stock_id)
            End Get
            Set(value As error_stock)
                _Error_Stock = value
            End Set
        End Property

        ''' <summary>
        ''' The differences corrected on the days Desde to Hasta (whole days), of counts of the deposit group
        ''' and of the user who caused them when &gt; 0.
        ''' </summary>
        Public Shared Function FillListDiferenciaByFecha(ByRef _Conexion As MySqlConnection, ByVal Desde As Date, ByVal Hasta As Date, ByVal grupo_dep_id As Integer, ByVal usuario_diferencia_id As Integer) As List(Of control_deposito_diferencia)
            Dim F As New Filtro
            F.Donde("d.fecha_correccion >= " & F.P(Desde.Date) & " AND d.fecha_correccion < " & F.P(Hasta.Date.AddDays(1)))
            If grupo_dep_id > 0 Then F.Donde("c.grupo_dep_id = " & F.P(grupo_dep_id))
            If usuario_diferencia_id > 0 Then F.Donde("d.usuario_diferencia_id = " & F.P(usuario_diferencia_id))
            Return F.Consultar(Of control_deposito_diferencia)("SELECT d.* FROM control_deposito_diferencia d JOIN control_deposito c ON c.id = d.control_deposito_id", "ORDER BY d.fecha_correccion, d.id", _Conexion)
        End Function

    End Class

End Namespace
