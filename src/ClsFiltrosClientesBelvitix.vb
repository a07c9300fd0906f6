Imports MySql.Data.MySqlClient

Public Class ClsFiltrosClientesBelvitix

    ' --- Filtros (reemplaza los prompts) ---
    Public Property localidadIds As List(Of Integer)
    Public Property convenios As List(Of String)
    Public Property vendedorIds As List(Of Integer)

    ' Categoria objetivo (padre) - opcional
    Public Property categoriaMayoristaId As Nullable(Of Integer)

    ''' <summary>
    ''' MIN(nombre) keeps one name per cuenta_id when several CTA CTE payment forms share an
    ''' account.
    ''' </summary>
    Public Const SQL_CUENTAS_CTA_CTE As String = "SELECT cuenta_id, MIN(nombre) AS nombre FROM forma_pago WHERE tipo IN ('CTA CTE') GROUP BY cuenta_id"

    ' ============================================================
    '  Estrategia de filtro por cliente (auto-adaptativa)
    ' ============================================================
    ' Antes de elegir plan se mide la cantidad de clientes candidatos.
    ' Si es chica se procesa primero el subquery que filtra clientes y sólo
    ' después se accede a los movimientos (hint STRAIGHT_JOIN). Si supera el
    ' umbral se usa un plan de filas: cada movimiento se chequea contra los
    ' candidatos por su entidad. AMBOS planes aplican EXACTAMENTE el mismo
    ' filtro; lo único que cambia es el costo.
    '
    ' Los 2 helpers emiten SQL que depende del resultado de ElegirPlan. Toda
    ' query que use el filtro debe llamar ElegirPlan ANTES de armar el SQL
    ' que lo usa.

    'Máximo de clientes candidatos para usar el plan subquery-first. Por encima
    'se procesa fila por fila.
    Private Const MAX_CANDIDATOS_POR_CLIENTE As Integer = 12000

    'Se decide a partir del plan elegido con ElegirPlan
    Private recorrerPorCliente As Boolean = False

    Public ReadOnly Property TieneFiltroCliente As Boolean
        Get
            ' Only Nothing means "no filter". An empty list still counts as a filter.
            Return localidadIds IsNot Nothing OrElse convenios IsNot Nothing OrElse
                   vendedorIds IsNot Nothing OrElse categoriaMayoristaId IsNot Nothing
        End Get
    End Property

    'Mide la cantidad de clientes candidatos del filtro y elige el plan antes
    'de usarlo (llamar una vez, antes de armar el SQL que lo usa).
    Public Sub ElegirPlan(conn As MySqlConnection)
        ' Reset before the early exit, so a reused instance with no filter falls back to the plain
        ' "libro_diario" FROM.
        recorrerPorCliente = False
        If Not TieneFiltroCliente Then Exit Sub
        'LIMIT: para medir sólo necesitamos saber si supera el umbral
        Using cmd As New MySqlCommand
            cmd.Connection = conn
            ' The LIMIT of 12001 caps the count, so a large filter stops counting as soon as the
            ' threshold is passed. The candidate parameters go onto this same command.
            cmd.CommandText = "SELECT COUNT(*) AS cantidad FROM (" & SqlClientesCandidatos(cmd) & " LIMIT " & (MAX_CANDIDATOS_POR_CLIENTE + 1) & ") cand"
            Dim dt As New DataTable
            Using da = New MySqlDataAdapter(cmd)
                da.Fill(dt)
            End Using
            Dim cantidad As Integer = CInt(dt.Rows(0)("cantidad"))
            ' True means at most 12000 candidates, so the plan is subquery-first. Above the
            ' threshold, each movement is checked against the candidates instead.
            recorrerPorCliente = (cantidad <= MAX_CANDIDATOS_POR_CLIENTE)
        End Using
    End Sub

    'FROM de movimientos para la query actual, con la instancia que ya eligió
    'plan (ElegirPlan).
    'Devuelve:
    '   - "libro_diario l" si no aplica el filtro o se eligió el plan de filas.
    '   - "(SELECT ... FROM entidad e WHERE ...) cand STRAIGHT_JOIN libro_diario
    '      l ON l.entidad_id=cand.entidad_id" si se eligió el plan
    '      subquery-first.
    Public Function FromMovimientos(cmd As MySqlCommand, aliasLibro As String) As String
        If Not recorrerPorCliente Then
            Return "libro_diario " & aliasLibro
        End If
        ' cand is DISTINCT, so joining on entidad_id returns each movement at most once.
        Return "(" & SqlClientesCandidatos(cmd) & ") cand STRAIGHT_JOIN libro_diario " & aliasLibro & " ON " & aliasLibro & ".entidad_id=cand.entidad_id"
    End Function

    'Condición de pertenencia (vacía si no aplica) contra la entidad/cliente de
    'la fila. Usarla junto con FromMovimientos: no se agrega cuando ya se
    'filtra con cand.
    Public Function CondicionCliente(cmd As MySqlCommand, colEntidadId As String) As String
        ' Empty under the subquery-first plan, because FromMovimientos already joins cand. Adding
        ' it again would only repeat the same filter.
        If recorrerPorCliente OrElse Not TieneFiltroCliente Then Return ""
        Return " AND " & colEntidadId & " IN (" & SqlClientesCandidatos(cmd) & ")"
    End Function

    'SELECT DISTINCT de ids de cliente que cumplen TODOS los criterios de
    'cliente.
    Private Function SqlClientesCandidatos(cmd As MySqlCommand) As String
        ' WHERE 1=1 lets each criterion append with a leading AND.
        Dim sql As String = "SELECT DISTINCT e.id AS entidad_id FROM entidad e WHERE 1=1"

        If localidadIds IsNot Nothing Then
            sql &= " AND e.localidad_id IN (" & ParametrosIn(cmd, "filLoc", localidadIds) & ")"
        End If

        If convenios IsNot Nothing Then
            ' A client matches if any of its movements used a CTA CTE account with one of the
            ' chosen names.
            sql &= " AND e.id IN (SELECT lcc.entidad_id FROM libro_diario lcc WHERE lcc.cuenta_id IN (SELECT fpc.cuenta_id FROM (" & ClsFiltrosClientesBelvitix.SQL_CUENTAS_CTA_CTE & ") fpc WHERE fpc.nombre IN (" & ParametrosIn(cmd, "filConvPre", convenios) & ")))"
        End If

        If vendedorIds IsNot Nothing Then
            sql &= " AND e.id IN (SELECT fcv.entidad_id FROM factura fcv WHERE fcv.usuario_id IN (" & ParametrosIn(cmd, "filVenPre", vendedorIds) & "))"
        End If

        If categoriaMayoristaId IsNot Nothing Then
            ' The parameter is used twice. It matches the category itself and its direct children
            ' only, one level down.
            cmd.Parameters.AddWithValue("?filCatMay", categoriaMayoristaId.Value)
            sql &= " AND e.id IN (SELECT ccc.entidad_id FROM cliente_cliente_cat ccc WHERE ccc.cliente_categoria_id IN (SELECT cc.id FROM cliente_categoria cc WHERE cc.padre_id=?filCatMay OR cc.id=?filCatMay))"
        End If

        Return sql
    End Function

    'Condición SQL (por fila) para filtros que se aplican por proceso/factura.
    'colConvenio es la columna de la cuenta CTA CTE elegida por factura.
    'colProcesoFactura es la columna con el proceso de la factura.
    Public Function CondicionFila(cmd As MySqlCommand,
                                   colConvenio As String,
                                   colProcesoFactura As String) As String
        Dim sql As String = ""

        If convenios IsNot Nothing Then
            sql &= " AND " & colConvenio & " IN (" & ParametrosIn(cmd, "filConv", convenios) & ")"
        End If

        If vendedorIds IsNot Nothing Then
            ' Matches rows whose process has an invoice from one of the chosen users.
            sql &= " AND EXISTS (SELECT 1 FROM factura fcv2 WHERE fcv2.proceso_id=" & colProcesoFactura & " AND fcv2.usuario_id IN (" & ParametrosIn(cmd, "filVen", vendedorIds) & "))"
        End If

        Return sql
    End Function

    Public Shared Function SqlConvenioDeFactura(colProcesoFactura As String,
                                                 colEntidadId As String,
                                                 colConvenioRespaldo As String) As String
        ' Takes the CTA CTE name of the lowest lu.id for that process and entity. When none
        ' exists, it uses the fallback column.
        Return "IFNULL((SELECT fpu.nombre FROM libro_diario lu INNER JOIN (" & ClsFiltrosClientesBelvitix.SQL_CUENTAS_CTA_CTE & ") fpu ON fpu.cuenta_id=lu.cuenta_id WHERE lu.proceso_id=" & colProcesoFactura & " AND lu.entidad_id=" & colEntidadId & " ORDER BY lu.id LIMIT 1), " & colConvenioRespaldo & ")"
    End Function

    Private Shared Function ParametrosIn(Of T)(cmd As MySqlCommand, prefijo As String, valores As IEnumerable(Of T)) As String
        Dim params As New List(Of String)
        For Each valor In valores.Distinct
            ' Names are the prefix plus an index, e.g. ?filLoc0 and ?filLoc1. The "Pre" prefixes
            ' keep these apart from CondicionFila's names on a shared command.
            Dim param As String = "?" & prefijo & params.Count
            cmd.Parameters.AddWithValue(param, valor)
            params.Add(param)
        Next
        ' With an empty, non-Nothing list this yields "IN (NULL)", which matches no row. An empty
        ' list therefore filters everything out instead of being ignored.
        If params.Count = 0 Then Return "NULL"
        Return String.Join(",", params)
    End Function

    ' --- Carga de opciones de filtros (reemplaza DAO directo en el form) ---
    Public Shared Function ListarLocalidades(conn As MySqlConnection) As List(Of Opcion(Of Integer))
        Dim lista As New List(Of Opcion(Of Integer))
        ' Only localities used by at least one entity are offered.
        Using cmd As New MySqlCommand("SELECT l.id, l.nombre, p.nombre AS provincia FROM localidad l LEFT JOIN provincia p ON p.id=l.provincia_id WHERE l.id IN (SELECT DISTINCT e.localidad_id FROM entidad e) ORDER BY l.nombre, p.nombre", conn)
            Dim dt As New DataTable
            Using da = New MySqlDataAdapter(cmd)
                da.Fill(dt)
            End Using
            For Each fila As DataRow In dt.Rows
                Dim nombre As String = If(fila("nombre") Is DBNull.Value, "", fila("nombre").ToString)
                If fila("provincia") IsNot DBNull.Value Then nombre &= " (" & fila("provincia").ToString & ")"
                lista.Add(New Opcion(Of Integer) With {.id = CInt(fila("id")), .nombre = nombre})
            Next
        End Using
        Return lista
    End Function

    Public Shared Function ListarConvenios(conn As MySqlConnection) As List(Of Opcion(Of String))
        Dim lista As New List(Of Opcion(Of String))
        Using cmd As New MySqlCommand("SELECT DISTINCT fp.nombre FROM (" & ClsFiltrosClientesBelvitix.SQL_CUENTAS_CTA_CTE & ") fp ORDER BY fp.nombre", conn)
            Dim dt As New DataTable
            Using da = New MySqlDataAdapter(cmd)
                da.Fill(dt)
            End Using
            For Each fila As DataRow In dt.Rows
                ' Rows with a null name are skipped. The name serves as both id and label.
                If fila("nombre") IsNot DBNull.Value Then
                    lista.Add(New Opcion(Of String) With {.id = fila("nombre").ToString, .nombre = fila("nombre").ToString})
                End If
            Next
        End Using
        Return lista
    End Function

    Public Class Opcion(Of T)
        Public Property id As T
        Public Property nombre As String
    End Class

End Class
