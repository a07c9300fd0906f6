Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A commission plan held by a user (table usuario_comision).</summary>
    Public Class usuario_comision
        Inherits EntidadBase

        Public Property id As Integer
        Public Property usuario_id As Integer
        Public Property comision_id As Integer

        Private _Comision As comision
        Public ReadOnly Property Comision As comision
            Get
                ' The commission plan from comision_id, resolved through Referencia with its
                ' backing field.
                Return Referencia(_Comision, "comision", comision_id)
            End Get
        End Property

        Public Shared Function FillListByUsuarioIds(ByVal ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of usuario_comision)
            ' Loads the plans of many users in one query ordered by id; the rows of all users come
            ' mixed, so usuario_id is what tells them apart.
            Return Consultar(Of usuario_comision)(Conn, "SELECT * FROM usuario_comision WHERE usuario_id IN (@p0) ORDER BY id", ids)
        End Function

    End Class

End Namespace
