' Loads the data behind a sales VAT ledger report for a date range, a branch and a set of points
' of sale, and sets up the report's province and point-of-sale filters. cargarFiltros fetches
' ledger rows, then uses their process ids to load invoices, whose ids and entity ids lead to
' entities, fiscal lot lines and fiscal lots, each step needing the ids from the one before.
' Results go into class fields that getSource then combines into consulta. Option Compare Text
' makes string comparisons case-insensitive.
Option Compare Text
Option Explicit On
Imports modEntidad.ClsEntidadEN
Imports modEntities

Partial Public Class RptLibroIVAVentaCross


    Inherits Telerik.Reporting.Report

    Private Sub cargarFiltros(dtDesde As Date, dtHasta As Date, ent As sucursal, lstPtoVta As List(Of pto_vta))

        Try
            ' The two calls differ only in the final flag; the True result is kept in lstAnuladas
            ' and appended to lst, so later steps see both sets of rows.
            lst = oLibroDiario.FillLibroVentaCross(dtDesde, dtHasta, ent, lstPtoVta, False)
            lstAnuladas = oLibroDiario.FillLibroVentaCross(dtDesde, dtHasta, ent, lstPtoVta, True)
            If lstAnuladas.Any = True Then
                lst.AddRange(lstAnuladas)
            End If


            '//buscamos todos los procesos
            lstProcIds = lst.Select(Function(x) x.proceso_id).Distinct.ToList

            '//u/filtramos las facturas
            lstFc = factura.FillListByProcesoIds(lstProcIds, ClsVariablesSesion.Instancia.getConn)
            ' The second invoice lookup only runs when the True fetch returned rows.
            If lstAnuladas.Any = True Then
                lstFc.AddRange(factura.FillListByProcesoAnuladoIds(lstProcIds, ClsVariablesSesion.Instancia.getConn))
            End If

            Me.CargarRelaciones(lstFc, lstProcIds)

            '//obtenemos las entidades
            Dim lstEntidIds = (From f In lstFc Select f.entidad_id).Distinct.ToList
            lstEnti = entidad.FillListByEntidadIds(lstEntidIds, ClsVariablesSesion.Instancia.getConn)

            Dim lstFcIds = (From f In lstFc Select f.id).Distinct.ToList
            Me.lstLoteLinea = fiscal_lote_linea.FillListByFacturaIDs(lstFcIds, ClsVariablesSesion.Instancia.getConn)

            Dim lstFlIds = lstLoteLinea.Select(Function(x) x.fiscal_lote_id).Distinct.ToList
            lstFl = fiscal_lote.FillListByIds(lstFlIds, ClsVariablesSesion.Instancia.getConn)

            ' Keeps the account ids of taxes whose tipo is DEBITO, matched case-insensitively.
            lstImp = (From i In ClsEnumerados.Instancia.lst_impuesto
                      Where i.tipo = "DEBITO"
                      Select i.cuenta_id).ToList

            With ReportParameters("parProvincia")
                .AvailableValues.ValueMember = "id"
                .AvailableValues.DisplayMember = "nombre"
                Dim lstProvincias As New List(Of provincia)
                lstProvincias = lstEnti.Select(Function(x) x.Localidad.Provincia).Distinct.ToList
                .AvailableValues.DataSource = lstProvincias
                ' Setting the value to every id starts the report with all provinces selected.
                .Value = lstProvincias.Select(Function(p) p.id).Distinct.ToArray
                ' The selected ids are read back from the parameter and appended to the field.
                lstIdsProvSelecionadas.AddRange(Me.Report.ReportParameters("parProvincia").Value)
            End With

            With ReportParameters("parPtoVta")
                .AvailableValues.ValueMember = "id"
                .AvailableValues.DisplayMember = "vDescripcionNro"
                Dim lstPtosVta As New List(Of pto_vta)
                lstPtosVta = lstFc.Select(Function(x) x.Pto_vta).Distinct.ToList
                .AvailableValues.DataSource = lstPtosVta
                .Value = lstPtosVta.Select(Function(p) p.id).Distinct.ToArray
                lstIdsPtoVtaSelecionados.AddRange(Me.Report.ReportParameters("parPtoVta").Value)
            End With

            ' Runs after every list it is given has been filled above.
            consulta = getSource(lst, lstFc, lstEnti, lstLoteLinea, lstFl)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
End Class
