' Builds a per-day report of inventory differences as a DataTable, with one row per calendar date
' and one Decimal count column per distinct stock error type. ControlInventarioSource drives the
' flow: it loads the differences, derives the error types, builds the columns, then fills one row
' per date and lets ColumnasErrores add the counts. The steps share state through the table,
' lstControlInventarioDiferencia and lstErrorStock fields, so the error types must be known before
' the columns are created, and the columns must exist before counts are written.
Imports modEntities

Public Class ClsControlInventario
    Inherits ClsMain
    Private table As DataTable
    Private _lstControlInventarioDiferencia As List(Of inventario_diferencia)
    Private _lstErrorStock As List(Of error_stock)

    ''' <summary>
    ''' The getter creates an empty list on demand, so assigning Nothing resets the list instead of
    ''' leaving later readers with a null.
    ''' </summary>
    Public Property lstControlInventarioDiferencia As List(Of inventario_diferencia)
        Get
            If _lstControlInventarioDiferencia Is Nothing Then
                _lstControlInventarioDiferencia = New List(Of inventario_diferencia)
            End If
            Return _lstControlInventarioDiferencia
        End Get
        Set(value As List(Of inventario_diferencia))
            _lstControlInventarioDiferencia = value
        End Set
    End Property
    Public Property lstErrorStock As List(Of error_stock)
        Get
            If _lstErrorStock Is Nothing Then
                _lstErrorStock = New List(Of error_stock)
            End If
            Return _lstErrorStock
        End Get
        Set(value As List(Of error_stock))
            _lstErrorStock = value
        End Set
    End Property
    Private Sub BuscarControlInventario(desde As Date, hasta As Date, Optional usuario_diferencia_id As Integer = 0)
        lstControlInventarioDiferencia = Nothing
        lstControlInventarioDiferencia = inventario_diferencia.FillListByFilterInventarioServicio(ClsVariablesSesion.Instancia.getConn, desde, hasta, usuario_diferencia_id, "INVENTARIO", "SERVICIO")
    End Sub

    Public Sub IdentificarColumnas()
        lstErrorStock = Nothing

        ' Grouping by Error_stock.id and keeping the first entry gives one column per error type,
        ' even when many differences share it.
        lstErrorStock = (From cdd In lstControlInventarioDiferencia
                         Group By id = cdd.Error_stock.id
        Into a = Group
                         Select
                             a.First.Error_stock
                            ).ToList


        ' Ordering by tipo fixes the left-to-right order of the count columns.
        lstErrorStock = lstErrorStock.OrderBy(Function(x) x.tipo).ToList


    End Sub
    Public Function ControlInventarioSource(desde As Date, hasta As Date, Optional usuario_diferencia_id As Integer = 0) As DataTable
        ' The table is recreated on every call, so the column check below always passes and the
        ' columns always match the current error types.
        table = New DataTable

        'Obtiene la lista de diferencias de inventario
        BuscarControlInventario(desde, hasta, usuario_diferencia_id)

        'Identifica las distintas categorias (columnas) que ha de tener el reporte
        IdentificarColumnas()
        'Define las columnas que ha de tener el reporte
        If table.Columns.Count = 0 Then
            CrearColumnas()
        End If

        'Agrupa las diferencias por fecha
        table.Rows.Clear()
        Dim rFila As DataRow


        For Each cc In (From cdd In lstControlInventarioDiferencia
                        Group By cdd.fechahora.Date
                        Into Group).ToList


            rFila = table.NewRow()

            With cc.Group.First
                ' The row id comes from the first difference of that day.
                rFila.Item("id") = .id
                rFila.Item("fecha_correccion") = .fechahora.Date

                ' If any difference of the day still holds the 1900-01-01 date, the cell is left
                ' empty; otherwise it shows the latest date, e.g. the 5th when the group has the
                ' 3rd and the 5th.
                If cc.Group.ToList.Exists(Function(x) x.notificacion_diferencia = CDate("1900-01-01 00:00:00")) Then
                    rFila.Item("vNotificacionDiferencia") = ""
                Else
                    rFila.Item("vNotificacionDiferencia") = cc.Group.ToList.Max(Function(x) x.notificacion_diferencia).ToShortDateString

                End If
            End With

            'Busca columnas y les agrega los totales.
            ColumnasErrores(rFila, cc.Group.First)

            'Agrega las columnas de la fila a la lista de la tabla para ponerlo de salida

            table.Rows.Add(rFila)
        Next

        Dim cuenta As Integer = lstControlInventarioDiferencia.Count

        Return table

    End Function

    Private Sub CrearColumnas()
        table.Columns.Add("id", GetType(Integer))
        table.Columns.Add("fecha_correccion", GetType(Date))
        table.Columns.Add("vNotificacionDiferencia", GetType(String))


        For Each CategoriaStock In lstErrorStock
            ' Column names join "v_total_", the id and the description without spaces, dots,
            ' parentheses, slashes or hyphens, e.g. id 7 "Falta (ud.)" gives "v_total_7Faltaud";
            ' ColumnasErrores must build the same name.
            table.Columns.Add("v_total_" & CategoriaStock.id.ToString.Trim & CategoriaStock.descripcion.Replace(" ", "").Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "").Replace("-", ""), GetType(Decimal))
        Next CategoriaStock
    End Sub
    ''' <summary>
    ''' Rescans the whole difference list for entries on the row's date and adds one per entry to
    ''' its error type's column.
    ''' </summary>
    Public Sub ColumnasErrores(ByRef r As DataRow, controlInventarioDiferencia As inventario_diferencia)
        Dim columnaTotal As String
        'Obtiene las diferencias de la misma fecha
        For Each Cp In (From cdd In lstControlInventarioDiferencia
                        Where cdd.fechahora.Date = controlInventarioDiferencia.fechahora.Date
                        ).ToList

            columnaTotal = Cp.Error_stock.id.ToString.Trim & Cp.Error_stock.descripcion.Replace(" ", "").Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "").Replace("-", "")

            ' Decimal cells of a new row start as DBNull, so they are set to 0 before the first
            ' increment; three differences of one type on a day give 3.
            If r.Item("v_total_" & columnaTotal) Is DBNull.Value Then r.Item("v_total_" & columnaTotal) = 0
            r.Item("v_total_" & columnaTotal) += 1

        Next Cp
    End Sub

End Class
