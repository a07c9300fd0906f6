Namespace Global.modEntities

    ''' <summary>A claim handled for a client (table tramite): its number, the branch that sends the goods, the client (insurer) and the beneficiary who receives them.</summary>
    Public Class tramite
        Inherits EntidadBase

        Public Property id As Integer
        Public Property numero As String = ""
        Public Property sucursal_id As Integer
        Public Property cliente_id As Integer
        Public Property cliente_beneficiario_id As Integer

        Private _Sucursal As sucursal
        Public ReadOnly Property Sucursal As sucursal
            Get
                Return Referencia(_Sucursal, "sucursal", sucursal_id)
            End Get
        End Property

        Private _Cliente As cliente
        Public ReadOnly Property Cliente As cliente
            Get
                If _Cliente Is Nothing Then _Cliente = PorEntidad(cliente_id)
                Return _Cliente
            End Get
        End Property

        Private _ClienteBeneficiario As cliente
        Public ReadOnly Property ClienteBeneficiario As cliente
            Get
                If _ClienteBeneficiario Is Nothing Then _ClienteBeneficiario = PorEntidad(cliente_beneficiario_id)
                Return _ClienteBeneficiario
            End Get
        End Property

        ''' <summary>The client of the entity Id with its entity's columns; an empty one when there is none.</summary>
        Private Shared Function PorEntidad(ByVal Id As Integer) As cliente
            Return If(ConsultarUno(Of cliente)(ClsVariablesSesion.Instancia.getConn, "SELECT " & cliente.CAMPOS & " FROM cliente c JOIN entidad e ON e.id = c.entidad_id WHERE c.entidad_id = @p0", Id), New cliente)
        End Function

    End Class

End Namespace
