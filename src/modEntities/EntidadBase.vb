Imports System.Reflection
Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' One result row copied into an entity object.
    ''' </summary>
    Public Interface IEntidad
        Sub CargarFila(ByRef Fila As DataRow, ByRef O As Object)
    End Interface

    ''' <summary>
    ''' The base of the entity classes (one class per table): a row's columns go to the properties
    ''' of the same name through <see cref="Mapeo"/>.
    ''' </summary>
    Public MustInherit Class EntidadBase
        Implements IEntidad

        Private Sub CargarFilaEntidad(ByRef Fila As DataRow, ByRef O As Object) Implements IEntidad.CargarFila
            Mapeo.Cargar(Fila, O)
        End Sub

        ''' <summary>Every column of the row it was loaded from, by name (case-insensitive).</summary>
        Friend Valores As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        ''' <summary>Called by the mapper once a row is copied in.</summary>
        Protected Friend Overridable Sub AlCargar()
        End Sub

        ''' <summary>
        ''' A column of the loaded row that has no property of its own (a joined column), else the value
        ''' under that key of the JSON object in the row's adicional column, else Nothing.
        ''' </summary>
        Public Function getAdicional(ByVal Nombre As String) As Object
            Dim V As Object = Nothing
            If Valores.TryGetValue(Nombre, V) Then Return V
            Dim Json As Object = Nothing
            If Not Valores.TryGetValue("adicional", Json) OrElse String.IsNullOrWhiteSpace(TryCast(Json, String)) Then Return Nothing
            Dim Valor = Newtonsoft.Json.Linq.JObject.Parse(CStr(Json))(Nombre)
            Return If(Valor Is Nothing, Nothing, Valor.ToString())
        End Function

        ''' <summary>Whether the loaded row's column Nombre holds Valor, compared as text.</summary>
        Public Function hasAdicional(ByVal Nombre As String, ByVal Valor As String) As Boolean
            Return String.Equals(Convert.ToString(getAdicional(Nombre), Globalization.CultureInfo.InvariantCulture), Valor)
        End Function

        ''' <summary>The names of the loaded row's columns.</summary>
        Public ReadOnly Property vLstNombresAdicionales As List(Of String)
            Get
                Return Valores.Keys.ToList()
            End Get
        End Property

        ''' <summary>Copies the row's columns to the same-named members of O.</summary>
        Public Shared Sub CargarFila(ByVal Fila As DataRow, ByVal O As Object)
            Mapeo.Cargar(Fila, O)
        End Sub

        ''' <summary>Maps the rows of Dt to new T added to Lista.</summary>
        Public Shared Sub CargarLista(Of T As New)(ByVal Dt As DataTable, ByVal Lista As List(Of T))
            Lista.AddRange(Mapeo.Lista(Of T)(Dt))
        End Sub

        ''' <summary>The row of NombreTabla with key Id, loaded once into Cache on the session's connection; Nothing when Id is 0 or missing.</summary>
        Protected Friend Shared Function Relacion(Of T As New)(ByRef Cache As T, ByVal NombreTabla As String, ByVal Id As Integer) As T
            If Cache Is Nothing AndAlso Id > 0 Then Cache = PorId(Of T)(ClsVariablesSesion.Instancia.getConn, NombreTabla, Id)
            Return Cache
        End Function

    End Class

    ''' <summary>
    ''' The shared row-to-object mapper and query helpers of the entity classes. Values are always
    ''' passed as parameters: the n-th value binds to @p{n} in the SQL text. A value that is a list
    ''' (not a String) expands @p{n} to one parameter per item, for IN (...); an empty list gives NULL.
    ''' </summary>
    Public Module Mapeo

        Private ReadOnly _Miembros As New Dictionary(Of Type, Dictionary(Of String, MemberInfo))

        ''' <summary>Runs a SELECT and returns its rows.</summary>
        Public Function Tabla(ByVal Conn As MySqlConnection, ByVal Sql As String, ByVal ParamArray Valores() As Object) As DataTable
            Using Comm = Comando(Conn, Sql, Valores)
                Dim Dt As New DataTable
                Using Adap As New MySqlDataAdapter(Comm)
                    Adap.Fill(Dt)
                End Using
                Return Dt
            End Using
        End Function

        ''' <summary>Runs a SELECT and maps each row to a new T.</summary>
        Public Function Consultar(Of T As New)(ByVal Conn As MySqlConnection, ByVal Sql As String, ByVal ParamArray Valores() As Object) As List(Of T)
            Return Lista(Of T)(Tabla(Conn, Sql, Valores))
        End Function

        ''' <summary>Runs a SELECT and maps its first row, or returns Nothing when there is none.</summary>
        Public Function ConsultarUno(Of T As New)(ByVal Conn As MySqlConnection, ByVal Sql As String, ByVal ParamArray Valores() As Object) As T
            Return Consultar(Of T)(Conn, Sql, Valores).FirstOrDefault()
        End Function

        ''' <summary>Runs a SELECT and returns the first column of its first row (Nothing when none or NULL).</summary>
        Public Function Escalar(ByVal Conn As MySqlConnection, ByVal Sql As String, ByVal ParamArray Valores() As Object) As Object
            Using Comm = Comando(Conn, Sql, Valores)
                Dim r = Comm.ExecuteScalar()
                Return If(r Is DBNull.Value, Nothing, r)
            End Using
        End Function

        ''' <summary>Runs an INSERT, UPDATE or DELETE; returns the new id of an INSERT, else the rows touched.</summary>
        Public Function Ejecutar(ByVal Conn As MySqlConnection, ByVal Sql As String, ByVal ParamArray Valores() As Object) As Long
            Using Comm = Comando(Conn, Sql, Valores)
                Dim n = Comm.ExecuteNonQuery()
                Return If(Comm.LastInsertedId > 0, Comm.LastInsertedId, n)
            End Using
        End Function

        ''' <summary>The row of a table whose key column equals Id, or Nothing; a user's row comes with its entity's (its name).</summary>
        Public Function PorId(Of T As New)(ByVal Conn As MySqlConnection, ByVal NombreTabla As String, ByVal Id As Integer, Optional ByVal Clave As String = "id") As T
            If String.Equals(NombreTabla, "usuario", StringComparison.OrdinalIgnoreCase) Then Return ConsultarUno(Of T)(Conn, usuario.CONSULTA & " WHERE u." & Clave & " = @p0", Id)
            Return ConsultarUno(Of T)(Conn, "SELECT * FROM " & NombreTabla & " WHERE " & Clave & " = @p0", Id)
        End Function

        ''' <summary>Every row of a table, by id, on the session's connection.</summary>
        Public Function Todos(Of T As New)(ByVal NombreTabla As String) As List(Of T)
            Return Consultar(Of T)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM " & NombreTabla & " ORDER BY id")
        End Function

        ''' <summary>
        ''' A navigation property's value: the row of NombreTabla whose id is Id, read once on the session's
        ''' connection into Campo; a new T when Id is 0 or the row is missing.
        ''' </summary>
        Public Function Referencia(Of T As New)(ByRef Campo As T, ByVal NombreTabla As String, ByVal Id As Integer) As T
            If Campo Is Nothing Then Campo = If(EntidadBase.Relacion(Campo, NombreTabla, Id), New T)
            Return Campo
        End Function

        ''' <summary>A child list's value: the rows of NombreTabla whose Columna equals Id, read once into Campo.</summary>
        Public Function Hijos(Of T As New)(ByRef Campo As List(Of T), ByVal NombreTabla As String, ByVal Columna As String, ByVal Id As Integer) As List(Of T)
            If Campo Is Nothing Then Campo = Consultar(Of T)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM " & NombreTabla & " WHERE " & Columna & " = @p0 ORDER BY id", Id)
            Return Campo
        End Function

        ''' <summary>Maps every row of a table to a new T.</summary>
        Public Function Lista(Of T As New)(ByVal Dt As DataTable) As List(Of T)
            Dim Resultado As New List(Of T)
            For Each Fila As DataRow In Dt.Rows
                Dim O As New T
                Cargar(Fila, O)
                Resultado.Add(O)
            Next
            Return Resultado
        End Function

        ''' <summary>
        ''' Copies each column of the row to the writable property or field of the same name
        ''' (case-insensitive) of O, converted to its type. NULL and unknown columns leave O as it was.
        ''' </summary>
        Public Sub Cargar(ByVal Fila As DataRow, ByVal O As Object)
            Dim Miembros = MiembrosDe(O.GetType())
            Dim Entidad = TryCast(O, EntidadBase)
            For Each Col As DataColumn In Fila.Table.Columns
                If Entidad IsNot Nothing Then Entidad.Valores(Col.ColumnName) = If(Fila(Col) Is DBNull.Value, Nothing, Fila(Col))
                Dim Miembro As MemberInfo = Nothing
                If Fila(Col) Is DBNull.Value OrElse Not Miembros.TryGetValue(Col.ColumnName, Miembro) Then Continue For
                If TypeOf Miembro Is PropertyInfo Then
                    Dim P = DirectCast(Miembro, PropertyInfo)
                    P.SetValue(O, Convertir(Fila(Col), P.PropertyType), Nothing)
                Else
                    Dim F = DirectCast(Miembro, FieldInfo)
                    F.SetValue(O, Convertir(Fila(Col), F.FieldType))
                End If
            Next
            If Entidad IsNot Nothing Then Entidad.AlCargar()
        End Sub

        Private Function MiembrosDe(ByVal Tipo As Type) As Dictionary(Of String, MemberInfo)
            SyncLock _Miembros
                Dim M As Dictionary(Of String, MemberInfo) = Nothing
                If _Miembros.TryGetValue(Tipo, M) Then Return M
                M = New Dictionary(Of String, MemberInfo)(StringComparer.OrdinalIgnoreCase)
                For Each P In Tipo.GetProperties(BindingFlags.Public Or BindingFlags.Instance)
                    If P.CanWrite AndAlso P.GetIndexParameters().Length = 0 AndAlso EsSimple(P.PropertyType) AndAlso Not M.ContainsKey(P.Name) Then M(P.Name) = P
                Next
                For Each F In Tipo.GetFields(BindingFlags.Public Or BindingFlags.Instance)
                    If Not F.IsInitOnly AndAlso EsSimple(F.FieldType) AndAlso Not M.ContainsKey(F.Name) Then M(F.Name) = F
                Next
                _Miembros(Tipo) = M
                Return M
            End SyncLock
        End Function

        Private Function EsSimple(ByVal Tipo As Type) As Boolean
            Tipo = If(Nullable.GetUnderlyingType(Tipo), Tipo)
            Return Tipo.IsPrimitive OrElse Tipo.IsEnum OrElse Tipo Is GetType(String) OrElse Tipo Is GetType(Decimal) OrElse
                Tipo Is GetType(Date) OrElse Tipo Is GetType(TimeSpan) OrElse Tipo Is GetType(Byte()) OrElse Tipo Is GetType(Object)
        End Function

        ''' <summary>A database value converted to the type of the member that receives it.</summary>
        Public Function Convertir(ByVal Valor As Object, ByVal Tipo As Type) As Object
            Tipo = If(Nullable.GetUnderlyingType(Tipo), Tipo)
            If Valor Is Nothing OrElse Tipo.IsInstanceOfType(Valor) Then Return Valor
            If Tipo Is GetType(String) Then Return Convert.ToString(Valor)
            If Tipo Is GetType(Boolean) Then
                If TypeOf Valor Is String Then Return Valor.ToString() = "1" OrElse Valor.ToString().Equals("true", StringComparison.OrdinalIgnoreCase)
                Return Convert.ToDecimal(Valor) <> 0
            End If
            If Tipo.IsEnum Then Return [Enum].ToObject(Tipo, Convert.ToInt64(Valor))
            If Tipo Is GetType(Date) AndAlso TypeOf Valor Is MySql.Data.Types.MySqlDateTime Then Return DirectCast(Valor, MySql.Data.Types.MySqlDateTime).GetDateTime()
            If Tipo Is GetType(TimeSpan) Then Return TimeSpan.Parse(Valor.ToString())
            Return Convert.ChangeType(Valor, Tipo, Globalization.CultureInfo.InvariantCulture)
        End Function

        ''' <summary>A command on Conn with Valores bound to @p0, @p1, ...</summary>
        Public Function Comando(ByVal Conn As MySqlConnection, ByVal Sql As String, ByVal Valores() As Object) As MySqlCommand
            Dim Comm As New MySqlCommand With {.Connection = Conn}
            If Valores IsNot Nothing Then
                ' From the last index down, so that @p1 is not replaced inside @p10.
                For i = Valores.Length - 1 To 0 Step -1
                    Dim Nombre = "@p" & i
                    Dim Valor = Valores(i)
                    If TypeOf Valor Is IEnumerable AndAlso Not TypeOf Valor Is String AndAlso Not TypeOf Valor Is Byte() Then
                        Dim Nombres As New List(Of String)
                        For Each Item In DirectCast(Valor, IEnumerable)
                            Dim N = Nombre & "_" & Nombres.Count
                            Comm.Parameters.AddWithValue(N, Item)
                            Nombres.Add(N)
                        Next
                        Sql = Text.RegularExpressions.Regex.Replace(Sql, Nombre & "\b", If(Nombres.Count = 0, "NULL", String.Join(",", Nombres)))
                    Else
                        Comm.Parameters.AddWithValue(Nombre, If(Valor, DBNull.Value))
                    End If
                Next
            End If
            Comm.CommandText = Sql
            Return Comm
        End Function

    End Module

    ''' <summary>
    ''' A SELECT whose WHERE is built from optional filters: P adds a value and returns its @p name,
    ''' Donde adds a condition; Texto joins them with AND after the base SQL.
    ''' </summary>
    Public Class Filtro
        Public ReadOnly Condiciones As New List(Of String)
        Public ReadOnly Valores As New List(Of Object)

        Public Function P(ByVal Valor As Object) As String
            Valores.Add(Valor)
            Return "@p" & (Valores.Count - 1)
        End Function

        Public Sub Donde(ByVal Condicion As String)
            Condiciones.Add(Condicion)
        End Sub

        Public Function Texto(ByVal Sql As String, Optional ByVal Resto As String = "") As String
            Return Sql & If(Condiciones.Count > 0, " WHERE " & String.Join(" AND ", Condiciones), "") & " " & Resto
        End Function

        Public Function Consultar(Of T As New)(ByVal Sql As String, Optional ByVal Resto As String = "", Optional ByVal Conn As MySqlConnection = Nothing) As List(Of T)
            Return Mapeo.Consultar(Of T)(If(Conn, ClsVariablesSesion.Instancia.getConn), Texto(Sql, Resto), Valores.ToArray())
        End Function
    End Class

End Namespace
