Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A cost centre: the entity (entidad_id) that the ledger lines of its costs carry.</summary>
    Public Class centro_costo
        Inherits EntidadBase

        Public Property id As Integer
        Public Property entidad_id As Integer
        Public Property nombre As String = ""

        Private _Entidad As entidad
        ''' <summary>The name of the cost centre's entity.</summary>
        Public ReadOnly Property vEntidad As String
            Get
                Return Referencia(_Entidad, "entidad", entidad_id).ApeyNom
            End Get
        End Property

        ''' <summary>The cost centres of the given entities.</summary>
        Public Shared Function FillListByIds(ByVal EntidadIds As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of centro_costo)
            Return Consultar(Of centro_costo)(Conn, "SELECT * FROM centro_costo WHERE entidad_id IN (@p0) ORDER BY id", EntidadIds)
        End Function

    End Class

End Namespace
