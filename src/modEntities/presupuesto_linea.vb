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
        Public Property EstadoFila As String = ""

        Private _Producto As producto
        Public Property Producto As producto
            Get
                Return Referencia(_Producto, "producto", producto_id)
            End Get
            Set(value As producto)
                _Producto = value
            End Set
        End Property

        Public ReadOnly Property vPrecioBonificado As Decimal
            Get
                ' The discount is a percent of the price with IVA: precio 121 and descuento 10
                ' give 108.9, and descuento 100 gives 0.
                Return precio * (1 - descuento / 100)
            End Get
        End Property

        Public ReadOnly Property vPrecioSinIva As Decimal
            Get
                ' Removes IVA by dividing by 1 plus the rate: precio 121 at iva 21 gives 121 /
                ' 1.21 = 100.
                Return precio / (1 + iva / 100)
            End Get
        End Property

        Public ReadOnly Property vPrecioBonificadoSinIva As Decimal
            Get
                ' Discounted price without IVA: 108.9 / 1.21 = 90 in the example above.
                Return vPrecioBonificado / (1 + iva / 100)
            End Get
        End Property

        Public ReadOnly Property vTotalLinea As Decimal
            Get
                ' Rounded to 2 decimals only after multiplying by the quantity: 108.9 × 3 =
                ' 326.70.
                Return Math.Round(vPrecioBonificado * cantidad, 2)
            End Get
        End Property

        Public ReadOnly Property vTotalLineaSinIva As Decimal
            Get
                ' The net line total is rounded the same way: 90 × 3 = 270.00.
                Return Math.Round(vPrecioBonificadoSinIva * cantidad, 2)
            End Get
        End Property

        Public ReadOnly Property vTotalIvaLinea As Decimal
            Get
                ' The line's IVA is the difference of the two rounded totals, 326.70 − 270.00 =
                ' 56.70, so net plus IVA always equals vTotalLinea.
                Return vTotalLinea - vTotalLineaSinIva
            End Get
        End Property

        Public ReadOnly Property vTipoIvaLinea As Decimal
            Get
                Return iva
            End Get
        End Property

        ''' <summary>The IVA rate that a promotion adds to the line (adicional iva_promocion; 0 when unset).</summary>
        Public ReadOnly Property vIvaLineaPromocion As Decimal
            Get
                ' When getAdicional returns Nothing, the value becomes 0 before CDec converts it.
                Return CDec(If(getAdicional("iva_promocion"), 0))
            End Get
        End Property

        ''' <summary>The discount of one unit.</summary>
        Public ReadOnly Property vDescuentoUnitario As Decimal
            Get
                ' Discount of one unit with IVA: 121 − 108.9 = 12.1.
                Return precio - vPrecioBonificado
            End Get
        End Property

        ''' <summary>The discount of one unit, without IVA.</summary>
        Public ReadOnly Property vDescuentoSinIva As Decimal
            Get
                ' The same discount without IVA: 100 − 90 = 10.
                Return vPrecioSinIva - vPrecioBonificadoSinIva
            End Get
        End Property

        ''' <summary>The place of the line on the printed quote (adicional orden; 0 when unset).</summary>
        Public ReadOnly Property vOrdenAdic As Integer
            Get
                Return CInt(If(getAdicional("orden"), 0))
            End Get
        End Property

        ''' <summary>A copy of the line with its price in the currency.</summary>
        Public Function Cotizada(ByVal Moneda As moneda) As presupuesto_linea
            ' MemberwiseClone makes a shallow copy. Value fields are copied, while reference
            ' fields such as the cached product point to the same objects as in the original.
            Dim Copia = DirectCast(MemberwiseClone(), presupuesto_linea)
            ' Only the price is passed through Moneda.CotizarDePeso. descuento and iva stay
            ' percents, so every derived total follows the converted price.
            Copia.precio = Moneda.CotizarDePeso(precio)
            Return Copia
        End Function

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
            ' Returns the lines of any of the given quotes, in id order;
            ' presupuesto.lstPresupuestoLinea calls this with a one-element list.
            Return Consultar(Of presupuesto_linea)(Conn, "SELECT * FROM presupuesto_linea WHERE presupuesto_id IN (@p0) ORDER BY id", ids)
        End Function

    End Class

End Namespace
