' Builds a DataTable that summarises stock differences with one row per correction day and one
' count column per distinct stock error type. ControlStockSource loads the differences for the
' date range and filters through BuscarControlStock, then derives the error types with
' IdentificarColumnas, creates the columns, and fills each day's row with ColumnasErrores. These
' steps share the table field and both lists. IdentificarColumnas must run before CrearColumnas,
' because the error columns come from lstErrorStock.
Imports modEntities
Imports MySql.Data.MySqlClient
Public Class ClsControlStock
    Inherits ClsMain
    Dim table As DataTable
    Private _lstControlDepositoDiferencia As List(Of control_deposito_diferencia)
    Private _lstErrorStock As List(Of error_stock)
    Public Property lstControlDepositoDiferencia() As List(Of control_deposito_diferencia)
        Get
            ' Lazy creation means reading the list never gives Nothing, so assigning Nothing
            ' elsewhere resets it to empty.
            If _lstControlDepositoDiferencia Is Nothing Then
                _lstControlDepositoDiferencia = New List(Of control_deposito_diferencia)
            End If
            Return _lstControlDepositoDiferencia
        End Get
        Set(ByVal Value As List(Of control_deposito_diferencia))
            _lstControlDepositoDiferencia = Value
        End Set
    End Property

    Public Property lstErrorStock() As List(Of error_stock)
        Get
            If _lstErrorStock Is Nothing Then
                _lstErrorStock = New List(Of error_stock)
            End If
            Return _lstErrorStock
        End Get
        Set(ByVal Value As List(Of error_stock))
            _lstErrorStock = Value
        End Set
    End Property
    Private Sub BuscarControlStock(desde As DateTime, hasta As DateTime, Optional grupo_dep_id As Integer = 0, Optional usuario_diferencia_id As Integer = 0)
        lstControlDepositoDiferencia = Nothing
        With ClsVariablesSesion.Instancia
            lstControlDepositoDiferencia = control_deposito_diferencia.FillListDiferenciaByFecha(.getConn, desde, hasta, grupo_dep_id, usuario_diferencia_id)

        End With
    End Sub
    Sub IdentificarColumnas()
        lstErrorStock = Nothing
        ' Keeps the first error_stock object for each distinct error id, so each error type gets
        ' exactly one column.
        Dim v = From cdd In lstControlDepositoDiferencia Group By id = cdd.Error_Stock.id Into a = Group Select a.First().Error_Stock
        lstErrorStock = v.ToList()
        lstErrorStock = (From x In lstErrorStock Order By x.tipo).ToList()
    End Sub
    Public Function ControlStockSource(desde As DateTime, hasta As DateTime, Optional grupo_dep_id As Integer = 0, Optional usuario_diferencia_id As Integer = 0) As DataTable
        table = New Data.DataTable
        BuscarControlStock(desde, hasta, grupo_dep_id, usuario_diferencia_id)
        IdentificarColumnas()
        ' The table is recreated just above, so this check always passes and the columns are
        ' rebuilt on every call.
        If table.Columns.Count = 0 Then
            CrearColumnas()
        End If
        table.Rows.Clear()
        Dim row As DataRow
        ' Groups records by calendar day only, so corrections at different times on the same date
        ' share one row.
        For Each cci In (From cdd In lstControlDepositoDiferencia
                         Group By [Date] = cdd.fecha_correccion.Date Into Group).ToList()
            row = table.NewRow
            With cci.Group.First()
                row.Item("id") = .id
                row.Item("fecha_correccion") = .fecha_correccion.Date
                ' A 1900-01-01 value marks a missing notification; if any record that day has it,
                ' the cell is blank instead of the latest date.
                If cci.Group.ToList.Exists(Function(x) x.notificacion_diferencia = "1900-01-01 00:00:00") Then
                    row("vNotificacionDiferencia") = ""
                Else
                    row("vNotificacionDiferencia") = cci.Group.ToList.Max(Function(x) x.notificacion_diferencia).ToShortDateString
                End If
                ColumnasErrores(row, cci.Group.First())
            End With
            table.Rows.Add(row)
        Next
        Return table
    End Function
    Private Sub CrearColumnas()
        table.Columns.Add("id", GetType(System.Int32))
        table.Columns.Add("fecha_correccion", GetType(DateTime))
        table.Columns.Add("vNotificacionDiferencia", GetType(String))
        For Each error_stock In lstErrorStock
            ' The column name is "v_total_" plus the id plus the description with spaces, dots,
            ' parentheses, slashes and hyphens removed, so id 3 "Falta (dep.)" gives
            ' v_total_3Faltadep. ColumnasErrores must build the same key.
            table.Columns.Add("v_total_" & error_stock.id.ToString().Trim() & error_stock.descripcion.Replace(" ", "").Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "").Replace("-", ""), GetType(Decimal))
        Next
    End Sub

    Public Sub ColumnasErrores(ByRef r As DataRow, controlDepositoDiferencia As control_deposito_diferencia)
        Dim s As String
        ' Counts that day's records per error type: two records with error 3 leave 2 in its
        ' column. New row cells start as DBNull, so each is set to 0 before the first increment.
        For Each cdd In (From x In lstControlDepositoDiferencia Where x.fecha_correccion.Date = controlDepositoDiferencia.fecha_correccion.Date).ToList()
            s = cdd.Error_Stock.id.ToString().Trim() & cdd.Error_Stock.descripcion.Replace(" ", "").Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "").Replace("-", "")
            If r.Item("v_total_" & s) Is DBNull.Value Then
                r.Item("v_total_" & s) = 0
            End If
            r.Item("v_total_" & s) += 1
        Next
    End Sub
End Class
