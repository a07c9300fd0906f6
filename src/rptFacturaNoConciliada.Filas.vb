''' <summary>A line of rptFacturaNoConciliada, named as its detail binds it.</summary>
Friend NotInheritable Class FilaLineaNoConciliada(Of T0, T1, T2, T3, T4, T5)
    ''' <summary>
    ''' Each property has its own type parameter, so a row can hold six values of any types.
    ''' </summary>
    Public Property orden As T0
    Public Property id As T1
    Public Property cantidad As T2
    Public Property descripcion As T3
    Public Property precioUnitario As T4
    Public Property precioTotalLinea As T5

    ''' <summary>
    ''' Arguments are assigned to the properties of the same name, so the order at each call decides
    ''' which column gets which value.
    ''' </summary>
    Public Sub New(orden As T0, id As T1, cantidad As T2, descripcion As T3, precioUnitario As T4, precioTotalLinea As T5)
        Me.orden = orden : Me.id = id : Me.cantidad = cantidad : Me.descripcion = descripcion
        Me.precioUnitario = precioUnitario : Me.precioTotalLinea = precioTotalLinea
    End Sub
End Class
