Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A row of the table relacion: a tie between two entities (PAREJA, HIJO, ...).</summary>
    Public Class relacion
        Inherits EntidadBase

        Public Property id As Integer
        Public Property entidad_id_Origen As Integer
        Public Property entidad_id_Destino As Integer
        Public Property relacion As String = ""

        Public Property Entidad_origen As entidad
            Get
                ' The entity is read by entidad_id_Origen only while the cached field is Nothing;
                ' when PorId finds no row, an empty entidad is cached instead, so the getter never
                ' returns Nothing and later reads make no new query.
                If _Entidad_origen Is Nothing Then _Entidad_origen = If(PorId(Of entidad)(ClsVariablesSesion.Instancia.getConn, "entidad", entidad_id_Origen), New entidad)
                Return _Entidad_origen
            End Get
            Set(value As entidad)
                ' Setting the field, for example with an entity already loaded, makes the getter
                ' skip its query; setting Nothing makes the next read query again.
                _Entidad_origen = value
            End Set
        End Property
        Private _Entidad_origen As entidad

        Public Property Entidad_destino As entidad
            Get
                If _Entidad_destino Is Nothing Then _Entidad_destino = If(PorId(Of entidad)(ClsVariablesSesion.Instancia.getConn, "entidad", entidad_id_Destino), New entidad)
                Return _Entidad_destino
            End Get
            Set(value As entidad)
                _Entidad_destino = value
            End Set
        End Property
        Private _Entidad_destino As entidad

        ''' <summary>The relations that have one of the entities at either end.</summary>
        Public Shared Function FillListByEntidadIds(Ids As List(Of Integer), Conn As MySqlConnection) As List(Of relacion)
            ' The same list fills both IN clauses through @p0, so the query returns each relation
            ' only once, even when both of its ends are in Ids.
            Return Consultar(Of relacion)(Conn, "SELECT * FROM relacion WHERE entidad_id_Origen IN (@p0) OR entidad_id_Destino IN (@p0)", Ids)
        End Function

    End Class

End Namespace
