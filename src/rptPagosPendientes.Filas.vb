''' <summary>
''' A row of the pending supplier payments of rptPagosPendientes, built from its values in order, under the
''' names that the crosstab's expressions read.
''' </summary>
Friend NotInheritable Class FilaPagoPendiente(Of T1, T2, T3, T4, T5, T6, T7, T8, T9, T10, T11, T12, T13, T14, T15, T16, T17, T18, T19, T20)

    ''' <summary>
    ''' Each property has its own type parameter, so every value keeps the type it was built with. A
    ''' name changed here no longer matches the expression that reads it.
    ''' </summary>
    Public ReadOnly Property proveedor_id As T1
    Public ReadOnly Property v_ProveedorAyN As T2
    Public ReadOnly Property v_fecha As T3
    Public ReadOnly Property proceso_id As T4
    Public ReadOnly Property forma_pago_id As T5
    Public ReadOnly Property pago_prov_id As T6
    Public ReadOnly Property orden_pago_id As T7
    Public ReadOnly Property retencion_id As T8
    Public ReadOnly Property v_importe As T9
    Public ReadOnly Property v_DetalleProceso As T10
    Public ReadOnly Property v_DetallePago As T11
    Public ReadOnly Property importe As T12
    Public ReadOnly Property apagar As T13
    Public ReadOnly Property reg_real As T14
    Public ReadOnly Property conciliado As T15
    Public ReadOnly Property v_cotizacion As T16
    Public ReadOnly Property moneda_id As T17
    Public ReadOnly Property v_MonedaNombre As T18
    Public ReadOnly Property apagar_moneda_id As T19
    Public ReadOnly Property v_ApagarMonedaNombre As T20

    ''' <summary>
    ''' Arguments are taken by position only. Many of the types can be the same, so two swapped
    ''' values of one type compile without error and land under each other's names.
    ''' </summary>
    Public Sub New(proveedor_id As T1, v_ProveedorAyN As T2, v_fecha As T3, proceso_id As T4, forma_pago_id As T5, pago_prov_id As T6, orden_pago_id As T7,
                   retencion_id As T8, v_importe As T9, v_DetalleProceso As T10, v_DetallePago As T11, importe As T12, apagar As T13, reg_real As T14,
                   conciliado As T15, v_cotizacion As T16, moneda_id As T17, v_MonedaNombre As T18, apagar_moneda_id As T19, v_ApagarMonedaNombre As T20)
        ' Each parameter has the same name as its property, and VB ignores case, so Me. is what
        ' reaches the property. These read-only properties can be set only here, so a row never
        ' changes once it is built.
        Me.proveedor_id = proveedor_id
        Me.v_ProveedorAyN = v_ProveedorAyN
        Me.v_fecha = v_fecha
        Me.proceso_id = proceso_id
        Me.forma_pago_id = forma_pago_id
        Me.pago_prov_id = pago_prov_id
        Me.orden_pago_id = orden_pago_id
        Me.retencion_id = retencion_id
        Me.v_importe = v_importe
        Me.v_DetalleProceso = v_DetalleProceso
        Me.v_DetallePago = v_DetallePago
        Me.importe = importe
        Me.apagar = apagar
        Me.reg_real = reg_real
        Me.conciliado = conciliado
        Me.v_cotizacion = v_cotizacion
        Me.moneda_id = moneda_id
        Me.v_MonedaNombre = v_MonedaNombre
        Me.apagar_moneda_id = apagar_moneda_id
        Me.v_ApagarMonedaNombre = v_ApagarMonedaNombre
    End Sub

End Class
