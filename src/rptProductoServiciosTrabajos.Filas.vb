''' <summary>
''' The rows of rptProductoServiciosTrabajos, named: FilaProductoVenta is a sold product, job or concept with its branch,
''' category, code, quantity, price, amount (before the invoice's promotions) and net amount, brand and
''' seller; FilaOpcionConcepto is an option of the concepts filter.
''' </summary>
Friend NotInheritable Class FilaProductoVenta(Of T0, T1, T2, T3, T4, T5, T6, T7, T8, T9, T10, T11, T12)
    Public Property tipo As T0
    Public Property sucursal_id As T1
    Public Property sucursal As T2
    Public Property rubro_id As T3
    Public Property id As T4
    Public Property cod_bar As T5
    Public Property descripcion As T6
    Public Property cantidad As T7
    Public Property precio As T8
    Public Property importe As T9
    Public Property importeNeto As T10
    Public Property marca_id As T11
    Public Property usuario_id As T12

    Public Sub New(tipo As T0, sucursal_id As T1, sucursal As T2, rubro_id As T3, id As T4, cod_bar As T5, descripcion As T6, cantidad As T7, precio As T8,
                   importe As T9, importeNeto As T10, marca_id As T11, usuario_id As T12)
        Me.tipo = tipo : Me.sucursal_id = sucursal_id : Me.sucursal = sucursal : Me.rubro_id = rubro_id : Me.id = id : Me.cod_bar = cod_bar
        Me.descripcion = descripcion : Me.cantidad = cantidad : Me.precio = precio : Me.importe = importe : Me.importeNeto = importeNeto
        Me.marca_id = marca_id : Me.usuario_id = usuario_id
    End Sub
End Class

Friend NotInheritable Class FilaOpcionConcepto(Of TDesc, TId)
    Public Property desc As TDesc
    Public Property id As TId

    Public Sub New(desc As TDesc, id As TId)
        Me.desc = desc : Me.id = id
    End Sub
End Class
