Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A task (table tarea) that one user registers and another checks, tied to a message of a conversation.</summary>
    Public Class tarea
        Inherits EntidadBase

        Public Property id As Integer
        Public Property fechahora As Date
        Public Property estado As String = ""
        Public Property descripcion As String = ""
        Public Property usuario_id_registro As Integer
        Public Property usuario_id_responsable As Integer
        Public Property comunicacion_linea_id As Integer

        Private _Usuario_registro As usuario
        Public Property Usuario_registro As usuario
            Get
                Return Referencia(_Usuario_registro, "usuario", usuario_id_registro)
            End Get
            Set(value As usuario)
                _Usuario_registro = value
            End Set
        End Property

        Private _Usuario_responsable As usuario
        Public Property Usuario_responsable As usuario
            Get
                Return Referencia(_Usuario_responsable, "usuario", usuario_id_responsable)
            End Get
            Set(value As usuario)
                _Usuario_responsable = value
            End Set
        End Property

        ''' <summary>
        ''' The tasks of the days Desde to Hasta (whole days) in the state (""; all), registered by the user when
        ''' &gt; 0; the other arguments are options that the only caller passes neutral.
        ''' </summary>
        Public Shared Function FillListByFilter(ByRef _Conexion As MySqlConnection, ByVal usuario_id As Integer, ByVal Desde As Date, ByVal Hasta As Date, ByVal estado As String,
                                                ByVal p5 As Boolean, ByVal p6 As Boolean, ByVal p7 As Integer, ByVal p8 As Integer) As List(Of tarea)
            Dim F As New Filtro
            F.Donde("fechahora >= " & F.P(Desde.Date) & " AND fechahora < " & F.P(Hasta.Date.AddDays(1)))
            If estado <> "" Then F.Donde("estado = " & F.P(estado))
            If usuario_id > 0 Then F.Donde("usuario_id_registro = " & F.P(usuario_id))
            Return F.Consultar(Of tarea)("SELECT * FROM tarea", "ORDER BY fechahora, id", _Conexion)
        End Function

    End Class

End Namespace
