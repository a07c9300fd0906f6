Namespace Global.modEntities

    ''' <summary>
    ''' A product's value of a property (table propiedad_producto): a text or a chosen value
    ''' (propiedad_valor_id); dep1..dep12 and filtro1cant, filtro2cant are the quantities the wholesale
    ''' price list shows beside it.
    ''' </summary>
    Public Class propiedad_producto
        Inherits EntidadBase

        ''' <summary>
        ''' Besides the product and property it belongs to, a row records either a chosen
        ''' propiedad_valor_id or free text in valor, and may refer to a stock unit's property row
        ''' through producto_stk_propiedad_id.
        ''' </summary>
        Public Property id As Integer
        Public Property producto_id As Integer
        Public Property propiedad_id As Integer
        Public Property propiedad_valor_id As Integer
        Public Property producto_stk_propiedad_id As Integer
        Public Property valor As String = ""
        Public Property responsable As String = ""
        Public Property dep1 As Decimal
        Public Property dep2 As Decimal
        Public Property dep3 As Decimal
        Public Property dep4 As Decimal
        Public Property dep5 As Decimal
        Public Property dep6 As Decimal
        Public Property dep7 As Decimal
        Public Property dep8 As Decimal
        Public Property dep9 As Decimal
        Public Property dep10 As Decimal
        Public Property dep11 As Decimal
        Public Property dep12 As Decimal
        Public Property filtro1cant As Decimal
        Public Property filtro2cant As Decimal
        ''' <summary>
        ''' Propiedad_valor is a plain auto-property: nothing in this class loads it from
        ''' propiedad_valor_id, so it stays Nothing until a caller assigns it.
        ''' </summary>
        Public Property Propiedad_valor As propiedad_valor

        Private _Propiedad As propiedad
        Public Property Propiedad As propiedad
            Get
                ' The getter hands the backing field and propiedad_id to Referencia; an object
                ' given through the setter is stored in that same field.
                Return Referencia(_Propiedad, "propiedad", propiedad_id)
            End Get
            Set(value As propiedad)
                _Propiedad = value
            End Set
        End Property

        Public ReadOnly Property producto_propiedad_id As Integer
            Get
                Return id
            End Get
        End Property

        Public ReadOnly Property productoId As Integer
            Get
                Return producto_id
            End Get
        End Property

        Public ReadOnly Property vNombreProp As String
            Get
                ' Reads nombre through Propiedad, so the result depends on Propiedad yielding an
                ' object for propiedad_id.
                Return Propiedad.nombre
            End Get
        End Property

        Public Shared Function FillListByProductoIds(ByVal ids As List(Of Integer), ByVal Conn As MySql.Data.MySqlClient.MySqlConnection) As List(Of propiedad_producto)
            ' The whole id list goes into @p0 for the IN clause; rows come back ordered by id, not
            ' grouped by product.
            Return Consultar(Of propiedad_producto)(Conn, "SELECT * FROM propiedad_producto WHERE producto_id IN (@p0) ORDER BY id", ids)
        End Function

        ''' <summary>The values of the properties PropiedadIds that the products ProductoIds have.</summary>
        Public Shared Function FillListByPropiedadProductoIds(ByVal PropiedadIds As List(Of Integer), ByVal ProductoIds As List(Of Integer), ByVal Conn As MySql.Data.MySqlClient.MySqlConnection) As List(Of propiedad_producto)
            ' A row must match both lists at once: its property in PropiedadIds and its product in
            ' ProductoIds; @p0 and @p1 take the lists in argument order.
            Return Consultar(Of propiedad_producto)(Conn, "SELECT * FROM propiedad_producto WHERE propiedad_id IN (@p0) AND producto_id IN (@p1) ORDER BY id", PropiedadIds, ProductoIds)
        End Function

    End Class

End Namespace
