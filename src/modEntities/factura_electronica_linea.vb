Namespace Global.modEntities

    ''' <summary>A line of an electronic voucher as printed: the invoice line's amounts, signed and rounded by the report.</summary>
    Public Class factura_electronica_linea
        Inherits EntidadBase

        ''' <summary>
        ''' Plain values set by the report; factura_electronica.cargarIvaLinea reads only subtotal
        ''' and iva of these lines, grouped by iva and tipo_iva.
        ''' </summary>
        Public Property pos As Integer
        Public Property codigo As String = ""
        Public Property codigo_barra As String = ""
        Public Property descripcion As String = ""
        Public Property detalle As String = ""
        Public Property cantidad As Decimal
        Public Property unidad_medida As String = ""
        Public Property precio As Decimal
        Public Property precio_unitario As Decimal
        Public Property precio_bruto_unitario As Decimal
        Public Property bonificacion As String = ""
        Public Property bonifica_en_precio As Boolean
        Public Property interes As Decimal
        ''' <summary>
        ''' A rate in percent: cargarIvaLinea rounds each line's VAT to cents before summing, e.g.
        ''' subtotal 33.33 at 21 gives 6.9993, which counts as 7.00.
        ''' </summary>
        Public Property iva As Decimal
        ''' <summary>
        ''' cargarIvaLinea checks for "G" (VAT row labelled with the rate), "E" (exempt) and "N"
        ''' (not taxed); any other value adds to none of the amounts.
        ''' </summary>
        Public Property tipo_iva As String = ""
        Public Property subtotal As Decimal
        Public Property subtotal_con_iva As Decimal
        Public Property subtotal_neto As Decimal
        Public Property subtotal_iva As Decimal
        Public Property total_con_iva As Decimal
        Public Property total_sin_iva As Decimal
        Public Property cant_bultos As Decimal
        Public Property cantidad_bultos As Decimal
        Public Property cantidad_unxbulto As Decimal
        Public Property importeNeto As Decimal
        Public Property importeIva As Decimal
        Public Property pagSubTotal As Decimal

        ''' <summary>The description of an AFIP unit of measure code (afip_tablas of TABLA "UNIDAD MEDIDA"), else the code.</summary>
        Public Function GetUnidadMedida(Codigo As String) As String
            ' Find returns the first entry whose code matches and that is tagged with TABLA
            ' "UNIDAD MEDIDA", so the same code in another AFIP table is not used.
            Dim Unidad = ClsEnumerados.Instancia.lstAfipTablas.Find(Function(x) x.codigo = Codigo AndAlso x.hasAdicional("TABLA", "UNIDAD MEDIDA"))
            ' With no match the raw code itself is returned.
            Return If(Unidad Is Nothing, Codigo, Unidad.descripcion)
        End Function

    End Class

End Namespace
