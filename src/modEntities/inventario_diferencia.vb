Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A difference found by an inventory or a service check (table inventario_diferencia).</summary>
    Public Class inventario_diferencia
        Inherits EntidadBase

        Public Property id As Integer
        Public Property fechahora As Date
        Public Property tipo As String = ""
        Public Property error_stock_id As Integer
        Public Property producto_id As Integer
        Public Property usuario_diferencia_id As Integer
        Public Property notificacion_diferencia As Date = New Date(1900, 1, 1)

        Private _Error_stock As error_stock
        Public Property Error_stock As error_stock
            Get
                Return Referencia(_Error_stock, "error_stock", error_stock_id)
            End Get
            Set(value As error_stock)
                _Error_stock = value
            End Set
        End Property

        ''' <summary>The differences of the days Desde to Hasta (whole days) of the given kinds (INVENTARIO, SERVICIO), of the user when &gt; 0.</summary>
        Public Shared Function FillListByFilterInventarioServicio(ByRef _Conexion As MySqlConnection, ByVal Desde As Date, ByVal Hasta As Date, ByVal usuario_diferencia_id As Integer, ByVal ParamArray Tipos() As String) As List(Of inventario_diferencia)
            Dim F As New Filtro
            F.Donde("fechahora >= " & F.P(Desde.Date) & " AND fechahora < " & F.P(Hasta.Date.AddDays(1)))
            If Tipos IsNot Nothing AndAlso Tipos.Length > 0 Then F.Donde("tipo IN (" & F.P(Tipos.ToList()) & ")")
            If usuario_diferencia_id > 0 Then F.Donde("usuario_diferencia_id = " & F.P(usuario_diferencia_id))
            Return F.Consultar(Of inventario_diferencia)("SELECT * FROM inventario_diferencia", "ORDER BY fechahora, id", _Conexion)
        End Function

    End Class

End Namespace
