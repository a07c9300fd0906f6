Namespace Global.modEntities

    ''' <summary>A value that a property offers, with its code.</summary>
    Public Class propiedad_valor
        Inherits EntidadBase

        Public Property id As Integer
        Public Property propiedad_id As Integer
        Public Property valor As String = ""
        Public Property codigo As String = ""

        Public ReadOnly Property valor_propiedad As String
            Get
                Return valor
            End Get
        End Property

        ''' <summary>The value and its code, as "valor (codigo)".</summary>
        Public ReadOnly Property NomCod As String
            Get
                ' Example: valor "Rojo" with codigo "R" gives "Rojo (R)"; a codigo that is empty
                ' or only spaces gives just "Rojo".
                Return If(String.IsNullOrWhiteSpace(codigo), valor, valor & " (" & codigo & ")")
            End Get
        End Property

        Public Shared Function FillListByPropiedadIds(ByVal ids As List(Of Integer), ByVal Conn As MySql.Data.MySqlClient.MySqlConnection) As List(Of propiedad_valor)
            ' The values of every listed property come back in one list ordered by id, not grouped
            ' by propiedad_id.
            Return Consultar(Of propiedad_valor)(Conn, "SELECT * FROM propiedad_valor WHERE propiedad_id IN (@p0) ORDER BY id", ids)
        End Function

    End Class

End Namespace
