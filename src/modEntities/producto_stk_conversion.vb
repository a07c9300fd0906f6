Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A stock unit (producto_stk_baja_id) taken out of a kit unit (producto_stk_alta_id), table producto_stk_conversion.</summary>
    Public Class producto_stk_conversion
        Inherits EntidadBase

        Public Property id As Integer
        ''' <summary>
        ''' The kit unit; v_EsCombo counts the rows naming a unit here.
        ''' </summary>
        Public Property producto_stk_alta_id As Integer
        ''' <summary>
        ''' The part taken out of the kit.
        ''' </summary>
        Public Property producto_stk_baja_id As Integer

        Private _Producto_stk_alta As producto_stk
        Public Property Producto_stk_alta As producto_stk
            Get
                ' Both ends of a row point to rows of producto_stk, resolved through Referencia by
                ' their ids.
                Return Referencia(_Producto_stk_alta, "producto_stk", producto_stk_alta_id)
            End Get
            Set(value As producto_stk)
                _Producto_stk_alta = value
            End Set
        End Property

        Private _Producto_stk_baja As producto_stk
        Public Property Producto_stk_baja As producto_stk
            Get
                Return Referencia(_Producto_stk_baja, "producto_stk", producto_stk_baja_id)
            End Get
            Set(value As producto_stk)
                _Producto_stk_baja = value
            End Set
        End Property

        Public Shared Function FillListByProducto_stk_alta_ids(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of producto_stk_conversion)
            ' Returns the parts of every listed kit at once, ordered by id.
            Return Consultar(Of producto_stk_conversion)(Conn, "SELECT * FROM producto_stk_conversion WHERE producto_stk_alta_id IN (@p0) ORDER BY id", Ids)
        End Function

    End Class

End Namespace
