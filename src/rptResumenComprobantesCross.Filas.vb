''' <summary>
''' The rows of rptResumenComprobantesCross's delivery-note projection, named: FilaRemito is a note with its
''' pertenece, FilaRemitoImporte the note with its document title and amounts, FilaResumenComprobante the cross-tab
''' row built from it (the same columns, in the same order, as the invoice and receipt rows).
''' </summary>
Friend NotInheritable Class FilaRemito(Of TR, TPertenece)
    ''' <summary>
    ''' With no constructor, r and pertenece keep their type's default (Nothing for reference types)
    ''' until an object initializer sets them.
    ''' </summary>
    Public Property r As TR
    Public Property pertenece As TPertenece
End Class

''' <summary>
''' Each property's type is a separate type parameter, so a row holds whatever types the caller
''' supplies, and it is filled only through an object initializer.
''' </summary>
Friend NotInheritable Class FilaRemitoImporte(Of TTipo, TR, TDescuento, TTotal, TPertenece)
    Public Property vTipoComprobante As TTipo
    Public Property r As TR
    Public Property descuento As TDescuento
    Public Property total As TTotal
    Public Property pertenece As TPertenece
End Class

''' <summary>
''' The twenty type parameters map one to one, in declaration order, to the twenty properties.
''' </summary>
Friend NotInheritable Class FilaResumenComprobante(Of T0, T1, T2, T3, T4, T5, T6, T7, T8, T9, T10, T11, T12, T13, T14, T15, T16, T17, T18, T19)
    Public Property Comprobante As T0
    Public Property Fecha As T1
    Public Property Numero As T2
    Public Property Nombre As T3
    Public Property cantProd As T4
    Public Property descuento As T5
    Public Property Total As T6
    Public Property recaudado As T7
    Public Property vDocum As T8
    Public Property anulado As T9
    Public Property vTipoComprobante As T10
    Public Property vTipoComprobante_prefijo As T11
    Public Property vDescuento As T12
    Public Property pto_vta_id As T13
    Public Property pto_vta_nombre As T14
    Public Property esFactura As T15
    Public Property v_Comprobante As T16
    Public Property Servicios As T17
    Public Property Productos As T18
    Public Property Conceptos As T19

    ''' <summary>
    ''' Arguments are positional and assigned to the property of the same name. Two columns that
    ''' share a type can be swapped at the call site without any compile error, so callers must keep
    ''' this exact order.
    ''' </summary>
    Public Sub New(Comprobante As T0, Fecha As T1, Numero As T2, Nombre As T3, cantProd As T4, descuento As T5, Total As T6, recaudado As T7, vDocum As T8, anulado As T9,
                   vTipoComprobante As T10, vTipoComprobante_prefijo As T11, vDescuento As T12, pto_vta_id As T13, pto_vta_nombre As T14, esFactura As T15, v_Comprobante As T16,
                   Servicios As T17, Productos As T18, Conceptos As T19)
        Me.Comprobante = Comprobante : Me.Fecha = Fecha : Me.Numero = Numero : Me.Nombre = Nombre : Me.cantProd = cantProd
        Me.descuento = descuento : Me.Total = Total : Me.recaudado = recaudado : Me.vDocum = vDocum : Me.anulado = anulado
        Me.vTipoComprobante = vTipoComprobante : Me.vTipoComprobante_prefijo = vTipoComprobante_prefijo : Me.vDescuento = vDescuento
        Me.pto_vta_id = pto_vta_id : Me.pto_vta_nombre = pto_vta_nombre : Me.esFactura = esFactura : Me.v_Comprobante = v_Comprobante
        Me.Servicios = Servicios : Me.Productos = Productos : Me.Conceptos = Conceptos
    End Sub
End Class
