Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A row of the table entidad_caracteristica: a caracteristica given to an entity.</summary>
    Public Class entidad_caracteristica
        Inherits EntidadBase

        ''' <summary>
        ''' Ties one caracteristica to one entity. Caracteristica is read by caracteristica_id on
        ''' first use, and vCaracteristica shows its descripcion. FillListByEntidadIds loads the
        ''' rows of many entities in one query; entidad's lstEntidadCaracteristica calls it with a
        ''' single id.
        ''' </summary>
        Public Property id As Integer
        Public Property entidad_id As Integer
        Public Property caracteristica_id As Integer

        Public Property Caracteristica As caracteristica
            Get
                ' When no caracteristica row matches, an empty one is kept, so vCaracteristica
                ' reads a default descripcion instead of failing on Nothing.
                If _Caracteristica Is Nothing Then _Caracteristica = If(PorId(Of caracteristica)(ClsVariablesSesion.Instancia.getConn, "caracteristica", caracteristica_id), New caracteristica)
                Return _Caracteristica
            End Get
            Set(value As caracteristica)
                _Caracteristica = value
            End Set
        End Property
        Private _Caracteristica As caracteristica

        Public ReadOnly Property vCaracteristica As String
            Get
                Return Caracteristica.descripcion
            End Get
        End Property

        Public Shared Function FillListByEntidadIds(Ids As List(Of Integer), Conn As MySqlConnection) As List(Of entidad_caracteristica)
            ' Ordering by entidad_id and then id keeps each entity's rows together, in id order.
            Return Consultar(Of entidad_caracteristica)(Conn, "SELECT * FROM entidad_caracteristica WHERE entidad_id IN (@p0) ORDER BY entidad_id, id", Ids)
        End Function

    End Class

End Namespace
