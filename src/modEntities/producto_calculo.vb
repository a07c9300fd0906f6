Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>One price component of a product (table producto_calculo): cost, tax, margin, ... by supplier, company and currency.</summary>
    Public Class producto_calculo
        Inherits EntidadBase

        ''' <summary>
        ''' The key of the catalogue product; the Producto and productoId properties both read it.
        ''' </summary>
        Public Property id As Integer
        Public Property producto_id As Integer
        Public Property tipo_producto_calculo_id As Integer
        Public Property importe As Decimal
        Public Property proveedor_id As Integer
        Public Property empresa_id As Integer
        Public Property moneda_id As Integer
        Public Property lista_precio_id As Integer
        Public Property cliente_categoria_id As Integer
        Public Property cod_bar_proveedor As String = ""
        Public Property fecha As Date

        Private _Proveedor As proveedor
        Public Property Proveedor As proveedor
            Get
                ' The getter passes the cached field, the table name and the key to Referencia;
                ' the setter only replaces the cached object and leaves proveedor_id unchanged, so
                ' saving goes by the id, not by the assigned object.
                Return Referencia(_Proveedor, "proveedor", proveedor_id)
            End Get
            Set(value As proveedor)
                _Proveedor = value
            End Set
        End Property

        ''' <summary>
        ''' A read-only alias of producto_id.
        ''' </summary>
        Public ReadOnly Property productoId As Integer
            Get
                Return producto_id
            End Get
        End Property

        Private _Producto As producto
        Public Property Producto As producto
            Get
                Return Referencia(_Producto, "producto", producto_id)
            End Get
            Set(value As producto)
                _Producto = value
            End Set
        End Property

        Private _Tipo As tipo_producto_calculo
        Public Property Tipo_producto_calculo As tipo_producto_calculo
            Get
                Return Referencia(_Tipo, "tipo_producto_calculo", tipo_producto_calculo_id)
            End Get
            Set(value As tipo_producto_calculo)
                _Tipo = value
            End Set
        End Property

        Private _Moneda As moneda
        Public Property Moneda As moneda
            Get
                Return Referencia(_Moneda, "moneda", moneda_id)
            End Get
            Set(value As moneda)
                _Moneda = value
            End Set
        End Property

        ''' <summary>
        ''' The calculations of the products, of the company and supplier when &gt; 0, of the price lists
        ''' given (none: any), valid at Fecha (MinValue: any).
        ''' </summary>
        Public Shared Function FillListByProductoIds(ByVal lstProductoIds As List(Of Integer), ByRef _Conexion As MySqlConnection, Optional ByVal empresa_id As Integer = 0, Optional ByVal proveedor_id As Integer = 0,
                                                     Optional ByVal lstListaPrecio As IEnumerable = Nothing, Optional ByVal Fecha As Date = Nothing, Optional ByVal lstDepositoIds As List(Of Integer) = Nothing) As List(Of producto_calculo)
            ' Each value goes to Consultar in the order of its @pN marker, so an unused filter's
            ' value is still passed to keep the later positions right.
            Dim Sql = "SELECT * FROM producto_calculo WHERE producto_id IN (@p0)"
            If empresa_id > 0 Then Sql &= " AND empresa_id = @p1"
            If proveedor_id > 0 Then Sql &= " AND proveedor_id = @p2"
            Dim Listas As New List(Of Integer)
            If lstListaPrecio IsNot Nothing Then
                For Each l In lstListaPrecio
                    ' Accepts plain Integer ids or any object with an id property, read late-bound
                    ' through CallByName; an object without id makes the call fail at run time.
                    Listas.Add(If(TypeOf l Is Integer, CInt(l), CInt(CallByName(l, "id", CallType.Get))))
                Next
            End If
            ' Rows with lista_precio_id 0 always pass, so with lists 2 and 5 the result holds rows
            ' of lists 2, 5 and 0.
            If Listas.Any Then Sql &= " AND (lista_precio_id IN (@p3) OR lista_precio_id = 0)"
            ' Every row dated up to Fecha is returned, not only the latest one, so callers pick
            ' among them.
            If Fecha <> Nothing Then Sql &= " AND fecha <= @p4"
            Return Consultar(Of producto_calculo)(_Conexion, Sql, lstProductoIds, empresa_id, proveedor_id, Listas, Fecha)
        End Function

    End Class

End Namespace
