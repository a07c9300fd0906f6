''' <summary>A log of rptMonitoreoOperacion, named as its crosstab binds it.</summary>
Friend NotInheritable Class FilaLogOperacion(Of T0, T1, T2, T3, T4, T5)
    ''' <summary>
    ''' Each property has its own type parameter, so the caller fixes every column's type. The
    ''' constructor only copies its six arguments in the same order.
    ''' </summary>
    Public Property id As T0
    Public Property log_categoria_id As T1
    Public Property Log_categoria As T2
    Public Property vCategoria As T3
    Public Property puntos As T4
    Public Property mes As T5

    Public Sub New(id As T0, log_categoria_id As T1, Log_categoria As T2, vCategoria As T3, puntos As T4, mes As T5)
        Me.id = id : Me.log_categoria_id = log_categoria_id : Me.Log_categoria = Log_categoria
        Me.vCategoria = vCategoria : Me.puntos = puntos : Me.mes = mes
    End Sub
End Class
