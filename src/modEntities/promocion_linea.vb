Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A product's line of a promotion (table promocion_linea): a descuento of tipo PORCENTAJE or IMPORTE.</summary>
    Public Class promocion_linea
        Inherits EntidadBase

        Public Property id As Integer
        Public Property promocion_id As Integer
        Public Property producto_id As Integer
        Public Property descripcion As String = ""
        Public Property tipo As String = ""
        Public Property descuento As Decimal

        Private _Promocion As promocion
        Public ReadOnly Property Promocion As promocion
            Get
                ' Resolved from promocion_id through Referencia on read.
                Return Referencia(_Promocion, "promocion", promocion_id)
            End Get
        End Property

        Public ReadOnly Property vDescripcionTipo As String
            Get
                ' PORCENTAJE 12.5 gives "(12.5%)" and 10 gives "(10%)"; any other tipo gives an
                ' amount, so 10 gives "($ 10.00)".
                Return descripcion & " (" & If(tipo = "PORCENTAJE", descuento.ToString("0.##") & "%", "$ " & descuento.ToString("0.00")) & ")"
            End Get
        End Property

        Public Shared Function FillListByProductoIds(ByVal ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of promocion_linea)
            ' Returns the lines of every promotion holding the products, with no date check;
            ' promocion.vPromocionActiva decides which promotion is in force.
            Return Consultar(Of promocion_linea)(Conn, "SELECT * FROM promocion_linea WHERE producto_id IN (@p0) ORDER BY id", ids)
        End Function

    End Class

End Namespace
