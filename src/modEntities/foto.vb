Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A picture or file of a product (table foto).</summary>
    Public Class foto
        Inherits EntidadBase

        Public Property id As Integer
        Public Property producto_id As Integer
        Public Property nombre As String = ""
        Public Property fechahora As Date
        Public Property nro_orden As Integer
        Public Property baja As Boolean
        ''' <summary>The picture's bytes, as the photo service returns them.</summary>
        Public Property foto As Byte()

        Public ReadOnly Property vBaja As Boolean
            Get
                Return baja
            End Get
        End Property

        Public ReadOnly Property vEsImagen As Boolean
            Get
                Return {".jpg", ".jpeg", ".png", ".gif", ".bmp"}.Contains(IO.Path.GetExtension(nombre).ToLowerInvariant())
            End Get
        End Property

        ''' <summary>The pictures of the products, loaded since Desde (MinValue: all).</summary>
        Public Shared Function FillListByProductoIds(ByVal lstProductoIds As List(Of Integer), ByRef _Conexion As MySqlConnection, ByVal Desde As Date) As List(Of foto)
            Return Consultar(Of foto)(_Conexion, "SELECT * FROM foto WHERE producto_id IN (@p0) AND fechahora >= @p1", lstProductoIds, If(Desde = Nothing, Date.MinValue, Desde))
        End Function

    End Class

End Namespace
