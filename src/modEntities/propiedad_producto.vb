Namespace Global.modEntities

    ''' <summary>A product's value of a property.</summary>
    Public Class propiedad_producto
        Inherits EntidadBase

        Public Property id As Integer
        Public Property producto_id As Integer
        Public Property propiedad_id As Integer
        Public Property valor As String = ""
        Public Property Propiedad_valor As propiedad_valor

        Private _Propiedad As propiedad
        Public Property Propiedad As propiedad
            Get
                Return Referencia(_Propiedad, "propiedad", propiedad_id)
            End Get
            Set(value As propiedad)
                _Propiedad = value
            End Set
        End Property

        Public ReadOnly Property vNombreProp As String
            Get
                Return Propiedad.nombre
            End Get
        End Property

        Public Shared Function FillListByProductoIds(ByVal ids As List(Of Integer), ByVal Conn As MySql.Data.MySqlClient.MySqlConnection) As List(Of propiedad_producto)
            Return Consultar(Of propiedad_producto)(Conn, "SELECT * FROM propiedad_producto WHERE producto_id IN (@p0) ORDER BY id", ids)
        End Function

    End Class

End Namespace
