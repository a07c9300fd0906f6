Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A row of the table log: an operation recorded by a user, in a category, supervised and audited.</summary>
    Public Class log
        Inherits EntidadBase

        Public Property id As Integer
        Public Property fechahora As Date
        Public Property fechahora_supervisa As Date
        Public Property fechahora_audita As Date
        Public Property log As String = ""
        Public Property log_categoria_id As Integer
        Public Property usuario_id As Integer
        Public Property usuario_supervisa_id As Integer
        Public Property usuario_audita_id As Integer
        Public Property sucursal_id As Integer
        Public Property tabla As String = ""
        Public Property registro_id As Integer

        Public Property Log_categoria As log_categoria
            Get
                ' Lazily loads the category by log_categoria_id and caches it. When PorId returns
                ' Nothing, a new log_categoria stands in, so vCategoria and vPuntos give "" and 0
                ' instead of failing.
                If _Log_categoria Is Nothing Then _Log_categoria = If(PorId(Of log_categoria)(ClsVariablesSesion.Instancia.getConn, "log_categoria", log_categoria_id), New log_categoria)
                Return _Log_categoria
            End Get
            Set(value As log_categoria)
                _Log_categoria = value
            End Set
        End Property
        Private _Log_categoria As log_categoria

        Public ReadOnly Property vCategoria As String
            Get
                Return Log_categoria.descripcion
            End Get
        End Property

        Public ReadOnly Property vPuntos As Decimal
            Get
                Return Log_categoria.puntos
            End Get
        End Property

        ''' <summary>
        ''' The logs whose date TipoFecha (FECHAHORA, FECHAHORA_SUPERVISA or FECHAHORA_AUDITA; "" is
        ''' FECHAHORA) falls from Desde to Hasta (whole days), filtered by each argument that is given:
        ''' text in the log, record id, categories, table, branches, supervisors, auditors, and users.
        ''' </summary>
        Public Shared Function FillListByFilter(Conn As MySqlConnection, TipoFecha As String, Desde As Date, Hasta As Date, Texto As String, RegistroId As Integer,
                                                CategoriaIds As List(Of Integer), Tabla As String, SucursalIds As List(Of Integer), Supervisado As Boolean?, Auditado As Boolean?,
                                                UsuarioSupervisaIds As List(Of Integer), UsuarioIds As List(Of Integer)) As List(Of log)
            Dim Columna = "fechahora"
            ' TipoFecha may be Nothing, and case and spaces are ignored. Any value other than
            ' these two keeps fechahora. The column name is always one of three literals, never
            ' the caller's text.
            Select Case If(TipoFecha, "").Trim.ToUpper
                Case "FECHAHORA_SUPERVISA" : Columna = "fechahora_supervisa"
                Case "FECHAHORA_AUDITA" : Columna = "fechahora_audita"
            End Select
            ' Half-open range ending at the day after Hasta, so all of the Hasta day is included.
            ' With Desde and Hasta on the same day at 14:00, it covers that day from 00:00 to the
            ' next midnight.
            Dim Sql = "SELECT * FROM log WHERE " & Columna & " >= @p0 AND " & Columna & " < @p1"
            ' Substring match: the text may appear anywhere in the log.
            If Not String.IsNullOrEmpty(Texto) Then Sql &= " AND log LIKE CONCAT('%', @p2, '%')"
            ' Zero or a negative RegistroId applies no record filter.
            If RegistroId > 0 Then Sql &= " AND registro_id = @p3"
            ' A list that is Nothing or empty adds no clause, so it means all categories; the same
            ' holds for the other id lists below.
            If CategoriaIds IsNot Nothing AndAlso CategoriaIds.Count > 0 Then Sql &= " AND log_categoria_id IN (@p4)"
            If Not String.IsNullOrEmpty(Tabla) Then Sql &= " AND tabla = @p5"
            If SucursalIds IsNot Nothing AndAlso SucursalIds.Count > 0 Then Sql &= " AND sucursal_id IN (@p6)"
            ' Nothing leaves supervision unfiltered. True keeps rows with a supervision time and
            ' False keeps rows without one. Auditado works the same way.
            If Supervisado.HasValue Then Sql &= If(Supervisado.Value, " AND fechahora_supervisa IS NOT NULL", " AND fechahora_supervisa IS NULL")
            If Auditado.HasValue Then Sql &= If(Auditado.Value, " AND fechahora_audita IS NOT NULL", " AND fechahora_audita IS NULL")
            If UsuarioSupervisaIds IsNot Nothing AndAlso UsuarioSupervisaIds.Count > 0 Then Sql &= " AND usuario_supervisa_id IN (@p7)"
            If UsuarioIds IsNot Nothing AndAlso UsuarioIds.Count > 0 Then Sql &= " AND usuario_id IN (@p8)"
            ' All nine values are always passed in fixed positions @p0 to @p8, even when their
            ' clause is left out, so each placeholder keeps its number. Lists that are Nothing are
            ' replaced by empty lists. Rows are sorted by the chosen date column, with id breaking
            ' ties.
            Return Consultar(Of log)(Conn, Sql & " ORDER BY " & Columna & ", id", Desde.Date, Hasta.Date.AddDays(1), Texto, RegistroId,
                                     If(CategoriaIds, New List(Of Integer)), Tabla, If(SucursalIds, New List(Of Integer)), If(UsuarioSupervisaIds, New List(Of Integer)), If(UsuarioIds, New List(Of Integer)))
        End Function

    End Class

End Namespace
