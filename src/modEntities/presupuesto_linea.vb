Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A line of a quote (table presupuesto_linea). precio includes IVA (iva is the rate in percent); descuento is a percent of the price.</summary>
    Public Class presupuesto_linea
        Inherits EntidadBase

        Public Property id As Integer
        Public Property presupuesto_id As Integer
        Public Property producto_id As Integer
        Public Property codigo As String = ""
        Public Property descripcion As String = ""
        Public Property detalle As String = ""
        Public Property cantidad As Decimal
        Public Property precio As Decimal
        Public Property descuento As Decimal
        Public Property iva As Decimal
        Public Property cant_bultos As Decimal
        Public Property magnitud As String = ""

        Private _Producto As producto
        Public Property Producto As producto
            Get
                Return Relacion(_Producto, "producto", producto_id)
            End Get
            Set(value As producto)
                _Producto = value
            End Set
        End Property

        Public ReadOnly Property vPrecioBonificado As Decimal
            Get
                Return precio * (1 - descuento / 100)
            End Get
        End Property

        Public ReadOnly Property vPrecioSinIva As Decimal
            Get
                Return precio / (1 + iva / 100)
            End Get
        End Property

        Public ReadOnly Property vPrecioBonificadoSinIva As Decimal
            Get
                Return vPrecioBonificado / (1 + iva / 100)
            End Get
        End Property

        Public ReadOnly Property vTotalLinea As Decimal
            Get
                Return Math.Round(vPrecioBonificado * cantidad, 2)
            End Get
        End Property

        Public ReadOnly Property vTotalLineaSinIva As Decimal
            Get
                Return Math.Round(vPrecioBonificadoSinIva * cantidad, 2)
            End Get
        End Property

        Public ReadOnly Property vTotalIvaLinea As Decimal
            Get
                Return vTotalLinea - vTotalLineaSinIva
            End Get
        End Property

        Public ReadOnly Property vTipoIvaLinea As String
            Get
                Return iva.ToString("0.##") & "%"
            End Get
        End Property

        Public ReadOnly Property v_Codigo As String
            Get
                Return codigo
            End Get
        End Property

        Public ReadOnly Property vMagnitud As String
            Get
                Return magnitud
            End Get
        End Property

        Public Shared Function FillListByPresupuestoIds(ByVal ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of presupuesto_linea)
            Return Consultar(Of presupuesto_linea)(Conn, "SELECT * FROM presupuesto_linea WHERE presupuesto_id IN (@p0) ORDER BY id", ids)
        End Function

    End Class

End Namespace
