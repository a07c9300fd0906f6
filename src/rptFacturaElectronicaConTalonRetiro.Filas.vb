''' <summary>
''' A line of rptFacturaElectronicaConTalonRetiro's tables, made from a voucher line and named as the tables bind it.
''' </summary>
Friend NotInheritable Class FilaLineaFacturaElectronica(Of T0, T1, T2, T3, T4, T5, T6, T7, T8, T9, T10, T11, T12, T13, T14, T15, T16, T17, T18)
    Public Property ix As T0
    Public Property cant_bultos As T1
    Public Property mostrarCantBultos As T2
    Public Property codigo As T3
    Public Property descripcion As T4
    Public Property cantidad As T5
    Public Property precio As T6
    Public Property bonificacion As T7
    Public Property subtotal As T8
    Public Property unidad_medida As T9
    Public Property tipo_iva As T10
    Public Property interes As T11
    Public Property vIva As T12
    Public Property vSubtotalIvaGravado As T13
    Public Property detalle As T14
    Public Property codigo_barra As T15
    Public Property mostrarBonificacion As T16
    Public Property iva As T17
    Public Property soloIvaGravado As T18

    ''' <summary>
    ''' Each field of the voucher line is converted through C to the type argument in the same
    ''' position, so the caller's type list decides how every column is stored. mostrarCantBultos is
    ''' true only when cant_bultos is not zero.
    ''' </summary>
    Public Sub New(l As modEntities.factura_electronica_linea)
        ix = C(Of T0)(l.pos) : cant_bultos = C(Of T1)(l.cant_bultos) : mostrarCantBultos = C(Of T2)(l.cant_bultos <> 0)
        codigo = C(Of T3)(l.codigo) : descripcion = C(Of T4)(l.descripcion) : cantidad = C(Of T5)(l.cantidad)
        precio = C(Of T6)(l.precio) : bonificacion = C(Of T7)(l.bonificacion) : subtotal = C(Of T8)(l.subtotal)
        unidad_medida = C(Of T9)(l.unidad_medida) : tipo_iva = C(Of T10)(l.tipo_iva) : interes = C(Of T11)(l.interes)
        ' Taxed lines ("G") show the rate with a percent sign, for example iva 21 gives "21%".
        ' Other lines show their tipo_iva code as it is.
        vIva = C(Of T12)(If(l.tipo_iva = "G", l.iva & "%", l.tipo_iva)) : vSubtotalIvaGravado = C(Of T13)(l.subtotal_con_iva)
        detalle = C(Of T14)(l.detalle) : codigo_barra = C(Of T15)(l.codigo_barra)
        ' mostrarBonificacion is false only when the discount text is empty.
        mostrarBonificacion = C(Of T16)(l.bonificacion <> "") : iva = C(Of T17)(l.iva) : soloIvaGravado = C(Of T18)(l.tipo_iva = "G")
    End Sub

    ''' <summary>
    ''' Converts with Mapeo.Convertir to the requested type, then casts the result to T.
    ''' </summary>
    Private Shared Function C(Of T)(Valor As Object) As T
        Return CType(modEntities.Mapeo.Convertir(Valor, GetType(T)), T)
    End Function
End Class
