Imports MySql.Data.MySqlClient
Imports Newtonsoft.Json

Namespace Global.modEntities

    ''' <summary>
    ''' A row of the table usuario_configuracion: a user's saved preferences on one form, as
    ''' name/value pairs kept in the column configuracion (JSON).
    ''' </summary>
    Public Class usuario_configuracion
        Inherits EntidadBase

        Public Property id As Integer
        Public Property usuario_id As Integer
        Public Property formulario As String = ""
        Public Property configuracion As String = ""

        Private ReadOnly Property Valores As Dictionary(Of String, String)
            Get
                If _Valores Is Nothing Then
                    _Valores = If(String.IsNullOrWhiteSpace(configuracion), Nothing, JsonConvert.DeserializeObject(Of Dictionary(Of String, String))(configuracion))
                    If _Valores Is Nothing Then _Valores = New Dictionary(Of String, String)
                End If
                Return _Valores
            End Get
        End Property
        Private _Valores As Dictionary(Of String, String)

        ''' <summary>The value saved under Clave, or "".</summary>
        Public Function GetValor(Clave As String) As String
            Dim V As String = Nothing
            Return If(Valores.TryGetValue(Clave, V), If(V, ""), "")
        End Function

        Public Sub SetValor(Clave As String, Valor As String)
            Valores(Clave) = Valor
            configuracion = JsonConvert.SerializeObject(Valores)
        End Sub

        Public Sub Insert(Conn As MySqlConnection, Trans As MySqlTransaction)
            id = CInt(Ejecutar(Conn, "INSERT INTO usuario_configuracion (usuario_id, formulario, configuracion) VALUES (@p0, @p1, @p2)", usuario_id, formulario, configuracion))
        End Sub

        Public Sub Update(Conn As MySqlConnection, Trans As MySqlTransaction)
            Ejecutar(Conn, "UPDATE usuario_configuracion SET usuario_id = @p0, formulario = @p1, configuracion = @p2 WHERE id = @p3", usuario_id, formulario, configuracion, id)
        End Sub

        ''' <summary>The preferences of the user on the form, or new empty ones (id 0) when none are saved.</summary>
        Public Shared Function GetPorUsuarioForm(UsuarioId As Integer, Formulario As String, Conn As MySqlConnection) As usuario_configuracion
            Return If(ConsultarUno(Of usuario_configuracion)(Conn, "SELECT * FROM usuario_configuracion WHERE usuario_id = @p0 AND formulario = @p1", UsuarioId, Formulario),
                New usuario_configuracion With {.usuario_id = UsuarioId, .formulario = Formulario})
        End Function

    End Class

End Namespace
