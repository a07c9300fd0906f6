Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>The quantity of a product (not held as units) in one deposit (table producto_cantidad).</summary>
    Public Class producto_cantidad
        Inherits EntidadBase

        Public Property id As Integer
        Public Property producto_id As Integer
        Public Property deposito_id As Integer
        Public Property cantidad As Decimal

        Private _Producto As producto
        Public Property Producto As producto
            Get
                Return Referencia(_Producto, "producto", producto_id)
            End Get
            Set(value As producto)
                _Producto = value
            End Set
        End Property

        Private _Deposito As deposito
        Public Property Deposito As deposito
            Get
                Return Referencia(_Deposito, "deposito", deposito_id)
            End Get
            Set(value As deposito)
                _Deposito = value
            End Set
        End Property

        ''' <summary>
        ''' The joins reach the branch (through deposit and sector) and the product, so filters can
        ''' use se.sucursal_id and p.*; inner joins drop quantities whose deposit, sector or product
        ''' row is missing, and "WHERE 1" lets every filter start with " AND".
        ''' </summary>
        Private Const POR_SUCURSAL As String = "SELECT pc.* FROM producto_cantidad pc JOIN deposito d ON d.id = pc.deposito_id JOIN sector se ON se.id = d.sector_id JOIN producto p ON p.id = pc.producto_id WHERE 1"

        ''' <summary>The quantities of the products in the deposits of the branch (0: any), of the deposits given (none: any).</summary>
        Public Shared Function FillListBySucursalProductoIds(ByVal sucursal_id As Integer, ByVal lstProductoIds As List(Of Integer), ByRef _Conexion As MySqlConnection, Optional ByVal lstDepositoIds As List(Of Integer) = Nothing) As List(Of producto_cantidad)
            ' @p0 is always present; @p1 and @p2 are appended only when used, yet both values are
            ' always passed so positions match.
            Dim Sql = POR_SUCURSAL & " AND pc.producto_id IN (@p0)"
            If sucursal_id > 0 Then Sql &= " AND se.sucursal_id = @p1"
            If lstDepositoIds IsNot Nothing AndAlso lstDepositoIds.Any Then Sql &= " AND d.id IN (@p2)"
            Return Consultar(Of producto_cantidad)(_Conexion, Sql, lstProductoIds, sucursal_id, lstDepositoIds)
        End Function

        ''' <summary>The quantities of the products in the deposits given, plus those of the branches given (none: no more).</summary>
        Public Shared Function FillListByProductoDepositoSucursalIds(ByVal lstProductoIds As List(Of Integer), ByVal lstDepositoIds As List(Of Integer), ByVal lstSucursalIds As List(Of Integer), ByRef _Conexion As MySqlConnection) As List(Of producto_cantidad)
            ' A row passes when its product is listed and either its deposit is in the deposit
            ' list or its deposit's branch is in the branch list.
            Return Consultar(Of producto_cantidad)(_Conexion, POR_SUCURSAL & " AND pc.producto_id IN (@p0) AND (d.id IN (@p1) OR se.sucursal_id IN (@p2))", lstProductoIds, lstDepositoIds, lstSucursalIds)
        End Function

        ''' <summary>
        ''' Quantities by code, description, brand, supplier, rubros "3,7" ("" all), deposit and branch
        ''' (0: any); conCantidad keeps those above 0. The other arguments are passed neutral by every caller.
        ''' </summary>
        Public Shared Function FillListByFilter(ByVal cod_bar As String, ByVal descripcion As String, ByVal marca As String, ByVal proveedor_id As Integer, ByVal Rubros As String, ByVal conBaja As Boolean, ByVal p7 As Boolean,
                                                ByVal conCantidad As Boolean, ByVal deposito_id As Integer, ByVal p10 As Boolean, ByVal p11 As Boolean, ByVal p12 As String, ByVal p13 As Object, ByVal p14 As String,
                                                ByVal sucursal_id As Integer, ByVal p16 As Object, ByVal p17 As Boolean) As List(Of producto_cantidad)
            ' Each filter is appended only when set; the values are passed in @p0 to @p6 order
            ' whether used or not.
            Dim Sql = POR_SUCURSAL
            If cod_bar <> "" Then Sql &= " AND p.cod_bar = @p0"
            If descripcion <> "" Then Sql &= " AND p.descripcion LIKE CONCAT('%', @p1, '%')"
            ' A product matches when any of its calculation rows names the supplier, whatever the
            ' company or list.
            If proveedor_id > 0 Then Sql &= " AND p.id IN (SELECT producto_id FROM producto_calculo WHERE proveedor_id = @p2)"
            ' "3, 7,," gives 3 and 7; blank entries are skipped, and a non-numeric entry makes
            ' CInt throw.
            Dim lstRubros = If(Rubros, "").Split(","c).Where(Function(t) t.Trim <> "").Select(Function(t) CInt(t)).ToList
            If lstRubros.Any Then Sql &= " AND p.rubro_id IN (@p3)"
            ' Products marked baja are kept only when conBaja is set.
            If Not conBaja Then Sql &= " AND NOT p.baja"
            If conCantidad Then Sql &= " AND pc.cantidad > 0"
            If deposito_id > 0 Then Sql &= " AND d.id = @p4"
            If sucursal_id > 0 Then Sql &= " AND se.sucursal_id = @p5"
            If marca <> "" Then Sql &= " AND p.marca = @p6"
            ' Runs on the session connection rather than one passed by the caller.
            Return Consultar(Of producto_cantidad)(ClsVariablesSesion.Instancia.getConn, Sql, cod_bar, descripcion, proveedor_id, lstRubros, deposito_id, sucursal_id, marca)
        End Function

    End Class

End Namespace
