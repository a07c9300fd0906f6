Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A step of a work order (table orden_linea): a state it reached at a branch, or its trip to a workshop, with the voucher that took it.</summary>
    Public Class orden_linea
        Inherits EntidadBase

        Public Property id As Integer
        Public Property orden_id As Integer
        Public Property fechahora As Date
        Public Property estado As String = ""
        Public Property nro_comprobante As String = ""
        Public Property sucursal_id As Integer
        Public Property proveedor_id As Integer
        Public Property usuario_id As Integer

        Private _Orden As orden
        Public Property Orden As orden
            Get
                Return Referencia(_Orden, "orden", orden_id)
            End Get
            Set(value As orden)
                _Orden = value
            End Set
        End Property

        Private _Sucursal As sucursal
        Public Property Sucursal As sucursal
            Get
                Return Referencia(_Sucursal, "sucursal", sucursal_id)
            End Get
            Set(value As sucursal)
                _Sucursal = value
            End Set
        End Property

        Private _Proveedor As proveedor
        Public Property Proveedor As proveedor
            Get
                Return Referencia(_Proveedor, "proveedor", proveedor_id)
            End Get
            Set(value As proveedor)
                _Proveedor = value
            End Set
        End Property

        Private _lst_orden_extraordinaria As List(Of orden_extraordinaria)
        Public Property lst_orden_extraordinaria As List(Of orden_extraordinaria)
            Get
                Return Hijos(_lst_orden_extraordinaria, "orden_extraordinaria", "orden_linea_id", id)
            End Get
            Set(value As List(Of orden_extraordinaria))
                _lst_orden_extraordinaria = value
            End Set
        End Property

        ''' <summary>"3RO" when the step is at a third party's workshop, else "PROPIO".</summary>
        Public ReadOnly Property v_tipoTaller As String
            Get
                Return If(proveedor_id > 0, "3RO", "PROPIO")
            End Get
        End Property

        ''' <summary>How a spare part came to the step: taken from another stock unit (STOCK), else the step's workshop (3RO, PROPIO).</summary>
        Public Function v_TipoAsociadoGTS(ByVal producto_stk_origen_id As Integer) As String
            Return If(producto_stk_origen_id > 0, "STOCK", v_tipoTaller)
        End Function

        Public Shared Function FillListByIds(ByVal Ids As List(Of Integer), ByRef _Conexion As MySqlConnection) As List(Of orden_linea)
            Return Consultar(Of orden_linea)(_Conexion, "SELECT * FROM orden_linea WHERE id IN (@p0) ORDER BY id", Ids)
        End Function

        Public Shared Function FillListByOrdenIds(ByVal Ids As List(Of Integer), ByRef _Conexion As MySqlConnection) As List(Of orden_linea)
            Return Consultar(Of orden_linea)(_Conexion, "SELECT * FROM orden_linea WHERE orden_id IN (@p0) ORDER BY orden_id, fechahora, id", Ids)
        End Function

        ''' <summary>The lines in the state with the voucher number, of the order and of the branch when &gt; 0.</summary>
        Public Shared Function FillListByEstadoComprobante(ByRef _Conexion As MySqlConnection, ByVal estado As String, ByVal nro_comprobante As String, ByVal orden_id As Integer, ByVal sucursal_id As Integer) As List(Of orden_linea)
            Dim F As New Filtro
            F.Donde("estado = " & F.P(estado))
            F.Donde("nro_comprobante = " & F.P(nro_comprobante))
            If orden_id > 0 Then F.Donde("orden_id = " & F.P(orden_id))
            If sucursal_id > 0 Then F.Donde("sucursal_id = " & F.P(sucursal_id))
            Return F.Consultar(Of orden_linea)("SELECT * FROM orden_linea", "ORDER BY orden_id, id", _Conexion)
        End Function

    End Class

End Namespace
