Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A row of the table mail: a mail address of an entity.</summary>
    Public Class mail
        Inherits EntidadBase

        Public Property id As Integer
        Public Property entidad_id As Integer
        Public Property email As String = ""
        Public Property contacto As String = ""

        Public ReadOnly Property v_email As String
            Get
                ' Null-safe, trimmed form of email.
                Return If(email, "").Trim
            End Get
        End Property

        Public Shared Function FillListByEntidadIds(Ids As List(Of Integer), Conn As MySqlConnection) As List(Of mail)
            ' Sorting by entidad_id and then id keeps each entity's addresses together and in
            ' insertion order. Ids goes in as the single parameter of the IN clause.
            Return Consultar(Of mail)(Conn, "SELECT * FROM mail WHERE entidad_id IN (@p0) ORDER BY entidad_id, id", Ids)
        End Function

    End Class

End Namespace
