''' <summary>A receipt row of rptRecibosMasivosSyribex (or a blank one), named as its text boxes read it.</summary>
Friend NotInheritable Class FilaReciboMasivo(Of T0, T1, T2, T3, T4, T5, T6, T7, T8, T9, T10, T11, T12, T13)
    ''' <summary>
    ''' Each property has its own type parameter, so whoever names this row's type fixes all
    ''' fourteen types, one per value it projects.
    ''' </summary>
    Public Property ApeYNom As T0
    Public Property Zona As T1
    Public Property NroAfiliado As T2
    Public Property NroRecibo As T3
    Public Property TipoServicio As T4
    Public Property NroContrato As T5
    Public Property Precio As T6
    Public Property MesPago As T7
    Public Property Cobrador As T8
    Public Property Adherentes As T9
    Public Property codBarNroRecibo As T10
    Public Property Observaciones As T11
    Public Property FechaPago As T12
    Public Property vLeyendaCarencia As T13

    ''' <summary>
    ''' Arguments come in property order. Values that share a type can be swapped and still compile,
    ''' filling the wrong property.
    ''' </summary>
    Public Sub New(ApeYNom As T0, Zona As T1, NroAfiliado As T2, NroRecibo As T3, TipoServicio As T4, NroContrato As T5, Precio As T6,
                   MesPago As T7, Cobrador As T8, Adherentes As T9, codBarNroRecibo As T10, Observaciones As T11, FechaPago As T12, vLeyendaCarencia As T13)
        ' Me. is needed because each parameter has its property's name; without it the parameter
        ' would be assigned to itself.
        Me.ApeYNom = ApeYNom : Me.Zona = Zona : Me.NroAfiliado = NroAfiliado : Me.NroRecibo = NroRecibo : Me.TipoServicio = TipoServicio
        Me.NroContrato = NroContrato : Me.Precio = Precio : Me.MesPago = MesPago : Me.Cobrador = Cobrador : Me.Adherentes = Adherentes
        Me.codBarNroRecibo = codBarNroRecibo : Me.Observaciones = Observaciones : Me.FechaPago = FechaPago : Me.vLeyendaCarencia = vLeyendaCarencia
    End Sub
End Class
