' Builds a Telerik report book for a date range from tasks fetched with the state filter
' "FINALIZADA". The constructor stores the given session in the shared
' ClsVariablesSesion.Instancia, and the report method reads its connection and branch from there,
' so an instance must be created before the method is called. The book holds, in order, a crosstab
' of tasks and prefacturas, a call report built from the phone exchange's records, and then one
' bar-chart report for each group of five users.
Imports System.Windows.Forms
Imports modEntities
Imports Telerik.Reporting.Charting
Public Class ClsRptTareasBelvitix
    Sub New(VarSesion As ClsVariablesSesion)
        ' The session is kept in a shared instance, so building a second object replaces it for
        ' every other reader of Instancia.
        ClsVariablesSesion.Instancia = VarSesion
    End Sub
    Function rptTareasBelvitix(desde As Date, hasta As Date) As Telerik.Reporting.ReportBook
        Dim listTareas As New List(Of tarea)
        listTareas = tarea.FillListByFilter(ClsVariablesSesion.Instancia.getConn, 0, desde, hasta, "FINALIZADA", False, False, 0, 0)
        Dim listPrefacturas As New List(Of prefactura)
        ' Prefacturas are fetched only for the distinct comunicacion_linea_id values found in the
        ' tasks.
        listPrefacturas = prefactura.FillListByComunicacionLineaIds(listTareas.Select(Function(x) x.comunicacion_linea_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)

        Dim objRpt As New Telerik.Reporting.ReportBook
        Dim rptTareasCrostabb As New subRptTareasCrostabbBelvitix
        rptTareasCrostabb.CargarDatos(desde, hasta, listTareas, listPrefacturas)
        objRpt.Reports.Add(rptTareasCrostabb)
        ' Page numbering restarts at the crosstab report.
        objRpt.Reports(0).PageNumberingStyle = Telerik.Reporting.PageNumberingStyle.ResetNumbering
        With objRpt.Reports(0).ReportParameters("Usuarios").AvailableValues
            .DisplayMember = "usuario"
            .ValueMember = "id"
            .DataSource = (From a In (From t In listTareas Select t.Usuario_registro.id, t.Usuario_registro.usuario).Distinct).OrderBy(Function(a) a.usuario).ToList()
        End With
        objRpt.Reports(0).ReportParameters("Usuarios").Value = listTareas.Select(Function(t) t.Usuario_registro.id).Distinct.ToArray
        ' The extensions passed in are the distinct "extension" values of the users who registered
        ' the tasks.
        objRpt.Reports.Add(subRptLlamadasAsterisk(desde, hasta, listTareas.Select(Function(t) t.Usuario_registro.getAdicional("extension")).Distinct.ToList))

        ' Groups tasks by their registering user. Each row has that user's registered count and
        ' the number of tasks where the same user is responsible.
        Dim agrupadoVerificador = From t1 In listTareas
                                  Group By t1.usuario_id_registro Into Group
                                  Select New With {.nombre = Group.First.Usuario_registro.usuario, .cantVerficador = Group.Count, .cantReVerificador = listTareas.FindAll(Function(x) x.usuario_id_responsable = Group.First.usuario_id_registro).Count}

        ' Keeps only responsible users who registered no task, so the first grouping has not
        ' already counted them. Their verifier count is 0.
        Dim agrupadoReVerificador = From t1 In listTareas
                                    Group By t1.usuario_id_responsable Into Group
                                    Where listTareas.Find(Function(x) x.usuario_id_registro = Group.First.usuario_id_responsable) Is Nothing
                                    Select New With {.nombre = Group.First.Usuario_responsable.usuario, .cantVerficador = 0, .cantReVerificador = Group.Count}

        ' Rows are ordered by verifier count, highest first, with ties broken by name.
        Dim listaVerficadores = (From tt In agrupadoVerificador.Union(agrupadoReVerificador).ToList
                                 Select New With {tt.nombre, tt.cantVerficador, tt.cantReVerificador}).OrderByDescending(Function(a) a.cantVerficador).ThenBy(Function(a) a.nombre).ToList


        Dim resto As Integer = 0
        Dim nroReports As Integer = 0
        Dim cant As Integer = 5

        ' Splits the rows into pages of five. For example, 12 users give rango 2 and resto 2, so
        ' nroReports is 3. Ten users give exactly 2 pages, and no users give no chart pages.
        Dim rango As Integer = (listaVerficadores.Count \ cant)
        resto = listaVerficadores.Count Mod cant
        nroReports = rango + IIf(resto > 0, 1, 0)
        For i As Integer = 0 To nroReports - 1
            ' Takes five rows from i*5, or only resto rows on the last page when the count is not
            ' a multiple of five.
            Dim lstUC = (listaVerficadores.GetRange(i * cant, IIf((resto > 0 AndAlso i = (nroReports - 1)), resto, cant)))
            Dim rptBarra As New subRptTareasGraficoBelvitix
            Dim objListSeries As List(Of ChartSeries) = New List(Of ChartSeries)
            ' Each user gets X positions nro and nro+1, then nro moves on by 2 more. The first
            ' user sits at 1 and 2, the second at 4 and 5, leaving a gap between users.
            Dim nro As Integer = 1
            For Each item In lstUC
                'Verificador
                Dim objSerieVerificador As ChartSeries = New ChartSeries()
                objSerieVerificador.Appearance.LegendDisplayMode = ChartSeriesLegendDisplayMode.SeriesName
                objSerieVerificador.DataLabelsColumn = item.nombre
                objSerieVerificador.Name = item.nombre
                ' The verifier count and the reverifier count are two points of one series named
                ' after the user, so the legend shows one entry per user.
                Dim objSerieItemGrupoV1 As ChartSeriesItem = New ChartSeriesItem With {.XValue = nro, .YValue = item.cantVerficador}
                objSerieItemGrupoV1.Label.TextBlock.Text = item.cantVerficador
                objSerieItemGrupoV1.Appearance.Exploded = True 'Sobre Salir
                objSerieVerificador.Items.Add(objSerieItemGrupoV1)
                'ReVerificador
                nro += 1
                Dim objSerieItemGrupoV2 As ChartSeriesItem = New ChartSeriesItem With {.XValue = nro, .YValue = item.cantReVerificador}
                objSerieItemGrupoV2.Label.TextBlock.Text = item.cantReVerificador
                objSerieItemGrupoV2.Appearance.Exploded = True 'Sobre Salir
                objSerieVerificador.Items.Add(objSerieItemGrupoV2)
                'serie Grupo
                nro += 2
                objListSeries.Add(objSerieVerificador)
            Next
            ' Each chart report gets at most five series, one for each user on that page.
            rptBarra.CargarDatos(desde, hasta, objListSeries)
            objRpt.Reports.Add(rptBarra)
        Next
        Return objRpt
    End Function
    ''' <summary>
    ''' Returns the rptLlamadas object without loading data if setting up the exchange connection
    ''' throws, after showing the message.
    ''' </summary>
    Private Function subRptLlamadasAsterisk(desde As Date, hasta As Date, lstExtensiones As List(Of String))
        Dim rpt As New rptLlamadas
        Try
            ' The shared ClsAsterisk connection values come from the branch's additional settings.
            ' They are assigned before Instancia.getConn is requested.
            ClsAsterisk.asterisk_ip = ClsVariablesSesion.Instancia.Sucursal.getAdicional("asterisk_ip")
            ClsAsterisk.cdr_db = ClsVariablesSesion.Instancia.Sucursal.getAdicional("cdr_db")
            ClsAsterisk.cdr_user = ClsVariablesSesion.Instancia.Sucursal.getAdicional("cdr_user")
            ClsAsterisk.cdr_pass = ClsVariablesSesion.Instancia.Sucursal.getAdicional("cdr_pass")
            If ClsAsterisk.Instancia.getConn.State <> ConnectionState.Open AndAlso ClsAsterisk.Instancia.getConn.State <> ConnectionState.Open Then
                Throw New Exception("Error al Conectar a la Central Telefónica")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Central Telefónica", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return rpt
        End Try
        ' These disposition values, together with the extensions, are what CargarDatos receives to
        ' build the call report.
        Dim ListDisposition As New List(Of String)
        ListDisposition.Add("ANSWERED")
        ListDisposition.Add("FAILED")
        ListDisposition.Add("BUSY")
        ListDisposition.Add("NO ANSWERED")
        rpt.CargarDatos(desde, hasta, lstExtensiones, ListDisposition)
        Return rpt
    End Function
End Class
