''' <summary>A coupon of rptChequeraFacturaVta (one instalment), named as its detail binds it.</summary>
Friend NotInheritable Class FilaCuponChequera(Of T0, T1, T2, T3, T4, T5, T6, T7, T8, T9)
    ''' <summary>
    ''' Each property takes its type from the type parameter in the same position, from T0 for cuota
    ''' to T9 for mensajePie, so the class fixes only the names and their order, not the value
    ''' types.
    ''' </summary>
    Public Property cuota As T0
    Public Property cliente As T1
    Public Property comprobante As T2
    Public Property importe As T3
    Public Property empresa As T4
    Public Property vto As T5
    Public Property recargo As T6
    Public Property saldo As T7
    Public Property total As T8
    Public Property mensajePie As T9

    ''' <summary>
    ''' The arguments follow that same order, and each is stored unchanged in the property of the
    ''' same name. Nothing is checked, so a Nothing argument stays Nothing.
    ''' </summary>
    Public Sub New(cuota As T0, cliente As T1, comprobante As T2, importe As T3, empresa As T4, vto As T5, recargo As T6, saldo As T7, total As T8, mensajePie As T9)
        Me.cuota = cuota : Me.cliente = cliente : Me.comprobante = comprobante : Me.importe = importe : Me.empresa = empresa
        Me.vto = vto : Me.recargo = recargo : Me.saldo = saldo : Me.total = total : Me.mensajePie = mensajePie
    End Sub
End Class
