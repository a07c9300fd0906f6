''' <summary>
''' A row of the crosstab of rptEstadoResultados and rptReporteSemestral, named: the group (PRODUCTOS,
''' SERVICIOS, EGRESOS, IMPUESTOS, CUENTAS) and its order, the journal entry with its account, parent and
''' branch, the branch's totals of sales, profit and concepts, and the row's kind (VENTA, COSTO, the
''' expense type or CUENTA).
''' </summary>
Friend NotInheritable Class FilaEstadoResultados(Of T0, T1, T2, T3, T4, T5, T6, T7, T8, T9, T10, T11, T12, T13, T14, T15)
    Public Property Grupo As T0
    Public Property Orden As T1
    Public Property id As T2
    Public Property cuenta_id As T3
    Public Property madre_id As T4
    Public Property sucursal_id As T5
    Public Property Cuenta_Descripcion As T6
    Public Property vCuentaMadre As T7
    Public Property totalVentas As T8
    Public Property totalUtilidad As T9
    Public Property totalConceptos As T10
    Public Property Sucursal As T11
    Public Property debe As T12
    Public Property haber As T13
    Public Property vencimiento As T14
    Public Property Tipo As T15

    Public Sub New(Grupo As T0, Orden As T1, id As T2, cuenta_id As T3, madre_id As T4, sucursal_id As T5, Cuenta_Descripcion As T6, vCuentaMadre As T7,
                   totalVentas As T8, totalUtilidad As T9, totalConceptos As T10, Sucursal As T11, debe As T12, haber As T13, vencimiento As T14, Tipo As T15)
        Me.Grupo = Grupo : Me.Orden = Orden : Me.id = id : Me.cuenta_id = cuenta_id : Me.madre_id = madre_id : Me.sucursal_id = sucursal_id
        Me.Cuenta_Descripcion = Cuenta_Descripcion : Me.vCuentaMadre = vCuentaMadre : Me.totalVentas = totalVentas : Me.totalUtilidad = totalUtilidad
        Me.totalConceptos = totalConceptos : Me.Sucursal = Sucursal : Me.debe = debe : Me.haber = haber : Me.vencimiento = vencimiento : Me.Tipo = Tipo
    End Sub
End Class
