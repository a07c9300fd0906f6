' Builds a DataTable of card settlements for a date range, with fixed columns plus one decimal
' column for each distinct perception type and each distinct extra expense type found in the
' loaded settlements. LiquidcionesSource sets the order: it loads settlements, collects the
' distinct types into lstPercepciones and lstGastosEx, creates columns from those lists, then
' fills one row per settlement through ColumnasGastos. Column creation and row filling derive
' names from the same lists, so the lists must not change between the two steps.
' ActualizarTotalesGrilla works on the table left by the last LiquidcionesSource call and keeps a
' totals row at its end.
Imports modEntities
Imports MySql.Data.MySqlClient
Public Class ClsLiquidaciones
    Inherits ClsMain

    ''' <summary>
    ''' Shared by LiquidcionesSource, AgregarFilaTotales and ActualizarTotalesGrilla, so the totals
    ''' methods need LiquidcionesSource to have run first.
    ''' </summary>
    Private table As DataTable
    Private listaTablas As New List(Of DataTable)
    Private lstMonedaEntr As New List(Of moneda)
    Private lstMonedaReg As New List(Of moneda)

    Private _lstLiquidaciones As List(Of tarjeta_liquidacion)
    Public Property lstLiquidaciones As List(Of tarjeta_liquidacion)
        Get
            If _lstLiquidaciones Is Nothing Then _lstLiquidaciones = New List(Of tarjeta_liquidacion)
            Return _lstLiquidaciones
        End Get
        Set(ByVal value As List(Of tarjeta_liquidacion))
            _lstLiquidaciones = value
        End Set
    End Property


    Private _lstPercepciones As List(Of tarjeta_percepcion)
    Public Property lstPercepciones As List(Of tarjeta_percepcion)
        Get
            If _lstPercepciones Is Nothing Then _lstPercepciones = New List(Of tarjeta_percepcion)
            Return _lstPercepciones
        End Get
        Set(ByVal value As List(Of tarjeta_percepcion))
            _lstPercepciones = value
        End Set
    End Property


    Private _lstGastosEx As List(Of gasto_tipo)
    Public Property lstGastosEx As List(Of gasto_tipo)
        Get
            If _lstGastosEx Is Nothing Then _lstGastosEx = New List(Of gasto_tipo)
            Return _lstGastosEx
        End Get
        Set(ByVal value As List(Of gasto_tipo))
            _lstGastosEx = value
        End Set
    End Property

    ''' <summary>
    ''' Calling without a card sends id 0 to the filter.
    ''' </summary>
    Private Sub BuscarLiquidaciones(desde As Date, hasta As Date, Optional tarjeta As tarjeta = Nothing)
        lstLiquidaciones = New List(Of tarjeta_liquidacion)
        Dim tarjeta_id As Integer = 0
        If tarjeta IsNot Nothing Then tarjeta_id = tarjeta.id

        lstLiquidaciones = tarjeta_liquidacion.FillListByFilter(ClsVariablesSesion.Instancia.getConn, desde, hasta, tarjeta_id, "", "")
    End Sub

    Public Sub IdentificarColumnas()
        ' Setting Nothing resets the lists, because the getters recreate them empty on next access.
        lstPercepciones = Nothing
        lstGastosEx = Nothing
        ' Collects perception types from the coupon expenses of every payment line. ToList runs
        ' the query before AddRange, so Exists sees only types added by earlier batches, and
        ' grouping by id removes duplicates within the batch.
        For Each l As tarjeta_liquidacion In lstLiquidaciones
            For Each l_l As tarjeta_liquidacion_linea In l.lst_TarjetaLiquidacionLinea
                lstPercepciones.AddRange((From lg In l_l.Pago_tarjeta.lst_TarjetaCuponGastos
                                         Group lg By lg.tarjeta_percepcion_id Into Group
                                                                   Where (Not lstPercepciones.Exists(Function(x) x.id = Group.First.tarjeta_percepcion_id))
                                                                   ).Select(Function(a) a.Group.First.Tarjeta_Percepcion).ToList)
            Next
        Next

        ' Adds settlement-level perceptions and extra expense types, using the same de-duplication
        ' by id.
        For Each l As tarjeta_liquidacion In lstLiquidaciones
            lstPercepciones.AddRange((From lg In l.lst_TarjetaLiquidacionGastos
                                      Group lg By lg.tarjeta_percepcion_id Into Group
                                                                Where (Not lstPercepciones.Exists(Function(x) x.id = Group.First.tarjeta_percepcion_id))
                                                                ).Select(Function(a) a.Group.First.Tarjeta_percepcion).ToList)

            lstGastosEx.AddRange((From lg In l.lst_TarjetaLiquidacionGastosExtra
                                 Group lg By lg.gasto_tipo_id Into Group
                                                                   Where (Not lstGastosEx.Exists(Function(x) x.id = Group.First.gasto_tipo_id))
                                                                   ).Select(Function(a) a.Group.First.Gasto_tipo).ToList)
        Next
    End Sub

    Public Function LiquidcionesSource(desde As Date, hasta As Date, Optional tarjeta As tarjeta = Nothing) As DataTable
        table = New DataTable
        BuscarLiquidaciones(desde, hasta, tarjeta)
        IdentificarColumnas()

        ' Columns are built after IdentificarColumnas because the dynamic columns come from the
        ' lists it fills.
        If table.Columns.Count = 0 Then CrearColumnasFijas()
        table.Rows.Clear()

        Dim r As DataRow
        For Each l_l As tarjeta_liquidacion In lstLiquidaciones
            r = table.NewRow

            r("id") = l_l.id
            r("fecha") = l_l.fecha
            ' The payment date is stored as text in the current culture's short date format.
            r("v_fechapago") = l_l.fechapago.ToShortDateString
            r("nro_establecimiento") = l_l.nro_establecimiento
            r("nro_liquidacion") = l_l.nro_liquidacion
            r("tarjeta_id") = l_l.tarjeta_id
            r("v_Tarjeta") = l_l.v_Tarjeta
            r("v_Total") = l_l.v_Total
            r("v_TotalDesc") = l_l.v_TotalDesc
            r("v_TotalGastos") = l_l.v_TotalGastos
            r("v_TotalNeto") = l_l.v_TotalNeto

            ' Fills the dynamic columns. The names must match those created by CrearColumnasFijas
            ' from the same lists.
            ColumnasGastos(r, l_l)
            table.Rows.Add(r)
        Next



        Dim ind As Integer = lstLiquidaciones.Count

        Return table
    End Function

    ''' <summary>
    ''' Only the label is set. The other cells, including id, stay DBNull, which is how
    ''' ActualizarTotalesGrilla recognises this row.
    ''' </summary>
    Private Sub AgregarFilaTotales()
        Dim r As DataRow = table.NewRow

        r("v_Tarjeta") = "---- TOTALES ----"

        table.Rows.Add(r)
    End Sub

    Private Sub CrearColumnasFijas()
        table.Columns.Add("id", GetType(Integer))
        table.Columns.Add("fecha", GetType(Date))
        table.Columns.Add("v_fechapago", GetType(String))
        table.Columns.Add("nro_establecimiento", GetType(String))
        table.Columns.Add("nro_liquidacion", GetType(String))
        table.Columns.Add("tarjeta_id", GetType(Integer))
        table.Columns.Add("v_Tarjeta", GetType(String))
        table.Columns.Add("v_Total", GetType(Decimal))
        table.Columns.Add("v_TotalDesc", GetType(Decimal))
        table.Columns.Add("v_TotalGastos", GetType(Decimal))
        table.Columns.Add("v_TotalNeto", GetType(Decimal))

        ' A description of "Ret. IVA 3%" gives the column "v_totalP_RetIVA3". Descriptions that
        ' differ only in spaces, dots or percent signs give the same name, so every type after the
        ' first with that name gets its id appended.
        For Each gp In lstPercepciones

            table.Columns.Add(NombreColumnaPercepcion(gp), GetType(Decimal))
        Next

        For Each gp In lstGastosEx
            ' Only spaces are removed here, so "Gasto Envio" becomes "v_totalG_GastoEnvio".
            table.Columns.Add("v_totalG_" & gp.descripcion.Replace(" ", ""), GetType(Decimal))
        Next
    End Sub

    Public Sub ColumnasGastos(ByRef r As DataRow, liquidacion As tarjeta_liquidacion)
        Dim columnName As String
        For Each gp In lstPercepciones
            columnName = NombreColumnaPercepcion(gp)
            r(columnName) = liquidacion.v_TotalPercepcion(gp.id)
        Next

        For Each gp In lstGastosEx
            columnName = gp.descripcion.Replace(" ", "")
            r("v_totalG_" & columnName) = liquidacion.v_TotalGastoExtra(gp.id)
        Next
    End Sub

    ''' <summary>
    ''' Example: "Ret IVA" with id 4 listed before "ret. iva" with id 9. Both normalise to "RetIVA"
    ''' ignoring case, and the first match is id 4. So id 4 gets "v_totalP_RetIVA" and id 9 gets
    ''' "v_totalP_RetIVA_9". Because the result depends on list order, reordering lstPercepciones
    ''' between creating and filling columns would break the match.
    ''' </summary>
    Private Function NombreColumnaPercepcion(gp As tarjeta_percepcion) As String
        Dim nombre As String = gp.descripcion.Replace(" ", "").Replace(".", "").Replace("%", "")
        Dim primero As tarjeta_percepcion = lstPercepciones.First(Function(x) String.Equals(x.descripcion.Replace(" ", "").Replace(".", "").Replace("%", ""), nombre, StringComparison.OrdinalIgnoreCase))
        If primero.id <> gp.id Then nombre &= "_" & gp.id
        Return "v_totalP_" & nombre
    End Function

    Public Sub ActualizarTotalesGrilla()
        ' An empty table gets no totals row.
        If table.Rows.Count = 0 Then Return
        ' Settlement rows carry their id; the totals row has none and is added on the first call.
        If table.Rows(table.Rows.Count - 1)("id") IsNot DBNull.Value Then AgregarFilaTotales()

        ' Obtener la última fila (totales) de la grilla
        Dim totalRow As DataRow = table.Rows(table.Rows.Count - 1)

        If (totalRow Is Nothing) Then Return

        ' Recorrer todas las filas de la tabla
        For Each currentRow As DataRow In table.Rows
            ' The totals row is skipped so it is not added into itself.
            If currentRow Is totalRow Then Continue For
            ' Recorrer todas las columnas de la tabla
            For Each currentColumn As DataColumn In table.Columns
                ' Verificar si la columna es relevante (por ejemplo, cantidad o importe)
                If (currentColumn.ColumnName.ToLower().Contains("importe") Or currentColumn.ColumnName.ToLower().Contains("v_total")) Then
                    ' Visiting the first row resets each total to 0, so repeated calls recompute
                    ' the totals instead of adding to them. For example, rows of 100 and 50 give
                    ' 0, then 100, then 150 on every call.
                    If (table.Rows.IndexOf(currentRow) = 0) Then
                        totalRow(currentColumn) = 0
                    End If
                    ' Sumar el valor de la fila actual a la fila de totales
                    totalRow(currentColumn) += currentRow(currentColumn)
                End If
            Next
        Next

    End Sub

End Class
