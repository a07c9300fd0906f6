Namespace Global.modEntities

    ''' <summary>A deposit of a deposit group, in its counting order (table grupo_dep_deposito).</summary>
    Public Class grupo_dep_deposito
        Inherits EntidadBase

        Public Property id As Integer
        Public Property grupo_dep_id As Integer
        Public Property deposito_id As Integer
        Public Property orden As Integer
        ''' <summary>
        ''' Defaults to True, so a newly built entry is active unless a caller clears it.
        ''' </summary>
        Public Property activo As Boolean = True
        ''' <summary>The minutes a count of the deposit is expected to take.</summary>
        Public Property tiempo_referencia As Integer

        Private _Grupo_dep As grupo_dep
        Public Property Grupo_dep As grupo_dep
            Get
                ' The parent group is resolved from grupo_dep_id. The setter lets a caller attach
                ' a group object already in hand.
                Return Referencia(_Grupo_dep, "grupo_dep", grupo_dep_id)
            End Get
            Set(value As grupo_dep)
                _Grupo_dep = value
            End Set
        End Property

        Private _Deposito As deposito
        Public Property Deposito As deposito
            Get
                ' The deposit is resolved from deposito_id through Referencia.
                Return Referencia(_Deposito, "deposito", deposito_id)
            End Get
            Set(value As deposito)
                _Deposito = value
            End Set
        End Property

        Public ReadOnly Property v_deposito_nombre As String
            Get
                ' Reads through Deposito, so the first read may trigger the lookup of the deposit
                ' row.
                Return Deposito.nombre
            End Get
        End Property

    End Class

End Namespace
