' Builds a report of sales and kilometres per salesperson for a date range, showing each seller's
' invoice count, totals with and without refinancing, assigned vehicle, distance driven and a
' sales-per-kilometre index. CargarDatos is the entry point: it shows a progress window, fills the
' header and the sort parameters, then runs the query on a background task while the UI thread
' keeps pumping messages. The query loads invoices and their lines, gets vehicle distances from
' the SIUT web service, and sets the crosstab data source. The per-seller vehicle, kms and index
' columns come from the helper functions, which share the cached vehicle list. Sorting is applied
' at bind time from the two report parameters.
Option Compare Text

Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities
Imports modFunciones

Public Class rptVentasYKmsPorVendedores
    ''' <summary>
    ''' Progress window created by CargarBarraDeProgreso and closed by CerrarBarraDeProgreso, on
    ''' both success and error.
    ''' </summary>
    Dim frmBP As Form

    ''' <summary>
    ''' Query results shared between the task body in ProcesarConsulta and the per-seller helpers;
    ''' lstVehiculoSiut is filled before the crosstab query runs, which calls getVehiculoSiut,
    ''' getKms and getIndice.
    ''' </summary>
    Dim lstFactura As List(Of modEntities.factura)
    Dim lstFacturaLinea As List(Of modEntities.factura_linea)
    Dim lstVehiculo As List(Of modEntities.vehiculo)
    Dim ClsS As ClsWebServices
    Dim lstVehiculoSiut As List(Of VehiculoSiut)

    Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Maps the nullable fiscal flag to the filter text: Nothing gives "AMBOS", True gives "SI" and
    ''' False gives "NO". The progress window is closed on the error path too before the exception
    ''' is rethrown.
    ''' </summary>
    Public Sub CargarDatos(ByVal desde As DateTime, ByVal hasta As DateTime, ByVal fiscal As Boolean?)
        Try
            CargarBarraDeProgreso()
            CargarCabecera(desde, hasta)
            CargarParametros()
            ProcesarConsulta(desde, hasta, If(fiscal Is Nothing, "AMBOS", If(fiscal, "SI", "NO")))
            CerrarBarraDeProgreso()
        Catch ex As Exception
            CerrarBarraDeProgreso()
            Throw ex
        End Try
    End Sub


    Private Sub ProcesarConsulta(ByVal desde As DateTime, ByVal hasta As DateTime, ByVal fiscal As String)
        ' The work runs on a Task while the loop below keeps calling DoEvents, so the progress
        ' marquee keeps moving and the window stays responsive until the task ends.
        Dim t As Task = New Task(
                Sub()
                    lstFactura = New List(Of modEntities.factura)
                    lstFactura = factura.FillListByParameters(ClsVariablesSesion.Instancia.getConn, "", desde, hasta, 0, True, "CLIENTE", 0, fiscal)

                    lstFacturaLinea = New List(Of factura_linea)
                    ' Lines are fetched only for the distinct ids of the invoices already loaded,
                    ' then CargarRelaciones links each line to its Factura, which the grouping
                    ' below reads through fl.Factura.
                    lstFacturaLinea = factura_linea.FillListByFacturaIDS(
                     (From f As factura In lstFactura Select f.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
                    Application.DoEvents()
                    lstFacturaLinea = factura_linea.CargarRelaciones(lstFacturaLinea, lstFactura)

                    Application.DoEvents


                    'Para datos de kilometrajes utilizamos la API del SIUT
                    ClsS = New ClsWebServices
                    lstVehiculoSiut = New List(Of VehiculoSiut)
                    ' A failed SIUT call leaves an empty list, so the report still renders; the
                    ' helpers then show "* Sin conexión al SIUT" and 0 kms.
                    Try
                        lstVehiculoSiut = ClsS.getVehiculosCliente(desde, hasta)
                    Catch ex As Exception
                        lstVehiculoSiut = New List(Of VehiculoSiut)
                    End Try
                    ' First pass gives one row per invoice. The total is the invoice total, and
                    ' the refinancing total sums the line subtotals whose service type is
                    ' "REFINANCIACION". Invoices that are fully refinanced or have a zero total,
                    ' and sellers with no deposit entries, are dropped.
                    Dim lista = (From fl As factura_linea In lstFacturaLinea
                                 Group By fl.Factura.usuario_id, fl.factura_id
                    Into Group
                                 Select usuario_id,
                                    usuario = Group.First.Factura.Usuario,
                                    ventas = 1,
                                    total = Group.First.Factura.v_TotalFactura,
                                    totalRefinanciacion = Group.Sum(Function(x) CDec(IIf(x.Servicio.tipo.Equals("REFINANCIACION"), x.v_Subtotal, 0)))
                                 Where (total - totalRefinanciacion) <> 0 And usuario.lstDepositoEntidad.Count > 0).ToList

                    ' Second pass gives one row per seller. For example, invoices of 1000 (200
                    ' refinanced) and 500 (none) produce ventas 2, total 1500, totalRef 200 and
                    ' totalSinRef 1300. With 650 kms, indice is 1300 / 650 = 2.
                    Crosstab1.DataSource = (From e In lista
                                            Group By e.usuario_id Into Group
                                            Select usuario_id,
                                                vendedor = Group.First.usuario.usuario,
                                                ventas = Group.Count,
                                                total = Group.Sum(Function(x) x.total),
                                                totalRef = Group.Sum(Function(x) x.totalRefinanciacion),
                                                totalSinRef = Group.Sum(Function(x) x.total) - Group.Sum(Function(x) x.totalRefinanciacion),
                                                vehiculo = getVehiculoSiut(Group.First.usuario),
                                                kms = getKms(Group.First.usuario),
                                                indice = getIndice(Group.First.usuario, Group.Sum(Function(x) x.total) - Group.Sum(Function(x) x.totalRefinanciacion))
                                            ).ToList
                End Sub)

        t.Start()

        While Not t.IsCompleted
            Application.DoEvents()
        End While

        ' GetBaseException unwraps the AggregateException, so the caller gets the original error.
        If t.IsFaulted Then
            Throw t.Exception.GetBaseException()
        End If

    End Sub

    ''' <summary>
    ''' Finds the vehicle whose SIUT code, trimmed and upper-cased, equals the number of the
    ''' seller's first deposit. Returns 0 when the list is missing or empty, the seller has no
    ''' deposit, nothing matches, or the distance is not numeric.
    ''' </summary>
    Private Function getKms(ByVal Usuario As usuario) As Decimal
        Dim kms As Decimal = 0

        If Not IsNothing(lstVehiculoSiut) Then
            If (lstVehiculoSiut.Count > 0) Then
                If Usuario.lstDepositoEntidad.Count > 0 Then
                    Dim utilizado = New deposito()
                    'Ahora el deposito es sin fiscal
                    utilizado = Usuario.lstDepositoEntidad.First.Deposito

                    If Not IsNothing(lstVehiculoSiut.Find(Function(x) x.code.Trim.ToUpper.Equals(utilizado.nro_deposito.ToString.Trim.ToUpper))) Then
                        Dim VehiculoSelect As New VehiculoSiut
                        VehiculoSelect = lstVehiculoSiut.Find(Function(x) x.code.Trim.ToUpper.Equals(utilizado.nro_deposito.ToString.Trim.ToUpper))
                        If IsNumeric(VehiculoSelect.distance_driven) Then
                            ' Dots are replaced by commas before CDec, which parses with the
                            ' current culture, so the value depends on that culture's decimal
                            ' separator.
                            kms = CDec(VehiculoSelect.distance_driven.Replace(".", ","))
                        End If
                    End If
                End If
            End If
        End If

        Return kms
    End Function

    ''' <summary>
    ''' Returns "plate (code)" for the matched vehicle. A missing or empty SIUT list is reported as
    ''' no connection, and a seller without a deposit or a matching vehicle is reported as having no
    ''' vehicle.
    ''' </summary>
    Private Function getVehiculoSiut(ByVal Usuario As usuario) As String

        'Para datos de kilometrajes utilizamos la API del SIUT
        If Not IsNothing(lstVehiculoSiut) Then
            If (lstVehiculoSiut.Count > 0) Then
                Dim placa As String = ""
                If Usuario.lstDepositoEntidad.Count > 0 Then
                    Dim utilizado = New deposito()
                    'Ahora el deposito es sin fiscal
                    utilizado = Usuario.lstDepositoEntidad.First.Deposito

                    If Not IsNothing(lstVehiculoSiut.Find(Function(x) x.code.Trim.ToUpper.Equals(utilizado.nro_deposito.ToString.Trim.ToUpper))) Then
                        placa = lstVehiculoSiut.Find(Function(x) x.code.Trim.ToUpper.Equals(utilizado.nro_deposito.ToString.Trim.ToUpper)).plate & " (" & lstVehiculoSiut.Find(Function(x) x.code.Trim.ToUpper.Equals(utilizado.nro_deposito.ToString.Trim.ToUpper)).code & ")"
                    End If
                End If

                If placa.Length > 0 Then
                    Return placa
                Else
                    Return "* Sin vehículo asignado"
                End If

            Else
                Return "* Sin conexión al SIUT"
            End If

        End If

        Return "* Sin conexión al SIUT"
    End Function

    ''' <summary>
    ''' Same lookup as getVehiculoSiut, but formats the distance divided by 1000 and rounded to two
    ''' decimals. For example, a distance of "15000" gives "&lt;plate&gt;: 15 km". Every unmatched
    ''' case returns "* *".
    ''' </summary>
    Private Function getKmsPorDia(ByVal Usuario As usuario) As String
        If Not IsNothing(lstVehiculoSiut) Then
            If (lstVehiculoSiut.Count > 0) Then
                Dim placa As String = ""
                If Usuario.lstDepositoEntidad.Count > 0 Then
                    Dim utilizado = New deposito()
                    'Ahora el deposito es sin fiscal
                    utilizado = Usuario.lstDepositoEntidad.First.Deposito

                    If Not IsNothing(lstVehiculoSiut.Find(Function(x) x.code.Trim.ToUpper.Equals(utilizado.nro_deposito.ToString.Trim.ToUpper))) Then
                        placa = lstVehiculoSiut.Find(Function(x) x.code.Trim.ToUpper.Equals(utilizado.nro_deposito.ToString.Trim.ToUpper)).plate & ": " & Math.Round(CDbl(lstVehiculoSiut.Find(Function(x) x.code.Trim.ToUpper.Equals(utilizado.nro_deposito.ToString.Trim.ToUpper)).distance_driven) / 1000, 2) & " km"

                    End If
                End If

                If placa.Length > 0 Then
                    Return placa
                Else
                    Return "* *"
                End If

            Else
                Return "* *"
            End If

        End If

        Return "* *"
    End Function

    ''' <summary>
    ''' Repeats the distance lookup from getKms and returns sales without refinancing per kilometre.
    ''' When no distance is found, kms stays 0 and the index is 0.
    ''' </summary>
    Private Function getIndice(ByVal Usuario As usuario, ByVal totalSinRef As Decimal) As Decimal
        Dim kms As Decimal = 0

        If Not IsNothing(lstVehiculoSiut) Then
            If (lstVehiculoSiut.Count > 0) Then
                If Usuario.lstDepositoEntidad.Count > 0 Then
                    Dim utilizado = New deposito()
                    'Ahora el deposito es sin fiscal
                    utilizado = Usuario.lstDepositoEntidad.First.Deposito

                    If Not IsNothing(lstVehiculoSiut.Find(Function(x) x.code.Trim.ToUpper.Equals(utilizado.nro_deposito.ToString.Trim.ToUpper))) Then
                        Dim VehiculoSelect As New VehiculoSiut
                        VehiculoSelect = lstVehiculoSiut.Find(Function(x) x.code.Trim.ToUpper.Equals(utilizado.nro_deposito.ToString.Trim.ToUpper))
                        If IsNumeric(VehiculoSelect.distance_driven) Then
                            kms = CDec(VehiculoSelect.distance_driven.Replace(".", ","))
                        End If
                    End If
                End If
            End If
        End If

        'Calculo indice y evito la división por 0
        If kms > 0 Then
            kms = totalSinRef / kms
        End If

        Return kms
    End Function

    Private Sub CargarCabecera(ByVal desde As Date, ByVal hasta As Date)
        ' The header logo comes from the image bytes stored on the session's branch.
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        ' The two line breaks separate the date range from the company name appended on the next
        ' line.
        tbxFechas.Value = "Ventas desde: " & desde.ToShortDateString & " hasta: " & hasta.ToShortDateString & vbCrLf & vbCrLf
        tbxFechas.Value += ClsVariablesSesion.Instancia.Sucursal.v_EmpresaNombre
        tbxImpresion.Value = ClsVariablesSesion.Instancia.FechaHora
    End Sub


    ''' <summary>
    ''' Marquee style is used because the query's progress is not measured. TopMost and the final
    ''' DoEvents make the window visible and painted before the blocking work starts.
    ''' </summary>
    Private Sub CargarBarraDeProgreso()
        Dim bp As ProgressBar = New ProgressBar()
        Dim lbl As Label = New Label() With {.Text = "Aguarde un instante por favor...."}
        frmBP = FuncUtiles.FormularioProgreso(bp, lbl)
        bp.MarqueeAnimationSpeed = 30
        bp.Style = ProgressBarStyle.Marquee
        frmBP.TopMost = True
        frmBP.Show()
        Application.DoEvents()
    End Sub

    Private Sub CerrarBarraDeProgreso()
        If frmBP IsNot Nothing Then
            frmBP.Close()
        End If
    End Sub

    ''' <summary>
    ''' The ids in the sort list must match the field names of the crosstab data rows, because
    ''' ItemDataBinding turns the selected id into a "=field" sort expression. The default sort is
    ''' by seller name.
    ''' </summary>
    Private Sub CargarParametros()

        'ORDENAR POR
        lstOrdenarPor = New List(Of Orden)
        lstOrdenarPor.Add(New Orden("vendedor", "Vendedor"))
        lstOrdenarPor.Add(New Orden("ventas", "#Vtas"))
        lstOrdenarPor.Add(New Orden("totalSinRef", "Total S/Ref"))
        lstOrdenarPor.Add(New Orden("totalRef", "Refinanciado"))
        lstOrdenarPor.Add(New Orden("vehiculo", "Vehículo"))
        lstOrdenarPor.Add(New Orden("kms", "Kms"))
        lstOrdenarPor.Add(New Orden("indice", "Indice"))

        With ReportParameters("OrdenarPor").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstOrdenarPor
        End With
        ReportParameters("OrdenarPor").Value = lstOrdenarPor(0).id

        ' Criterio "1" means ascending and "2" means descending. Crosstab1_ItemDataBinding checks
        ' only for "2", so any other value sorts ascending.
        Dim lstOrdenDireccion As New List(Of Orden)
        lstOrdenDireccion.Add(New Orden("1", "Ascendente"))
        lstOrdenDireccion.Add(New Orden("2", "Descendente"))

        With ReportParameters("Criterio").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstOrdenDireccion
        End With
        ReportParameters("Criterio").Value = "1"

    End Sub

    ''' <summary>
    ''' Filled by CargarParametros; Crosstab1_ItemDataBinding reads its first entry, so the
    ''' parameters must be loaded before the crosstab binds.
    ''' </summary>
    Dim lstOrdenarPor As List(Of Orden)
    ''' <summary>
    ''' Sortings are cleared on each bind so that repeated renders do not pile up old sorts. The
    ''' chosen field is the primary sort, and seller name ascending is added after it as the
    ''' tie-breaker.
    ''' </summary>
    Private Sub Crosstab1_ItemDataBinding(sender As Object, e As EventArgs) Handles Crosstab1.ItemDataBinding
        Crosstab1.Sortings.Clear()
        If Crosstab1.Report.ReportParameters("Criterio").Value = "2" Then
            Crosstab1.Sortings.AddRange(
                New Telerik.Reporting.Sorting() {
                    New Telerik.Reporting.Sorting("=" & Crosstab1.Report.ReportParameters("OrdenarPor").Value, SortDirection.Desc)})
        Else
            Crosstab1.Sortings.AddRange(
            New Telerik.Reporting.Sorting() {
                New Telerik.Reporting.Sorting("=" & Crosstab1.Report.ReportParameters("OrdenarPor").Value, SortDirection.Asc)})
        End If
        Crosstab1.Sortings.AddRange(
            New Telerik.Reporting.Sorting() {
                New Telerik.Reporting.Sorting("=" & lstOrdenarPor(0).id, SortDirection.Asc)})

    End Sub
    ''' <summary>
    ''' Id/text pair bound to the report parameters: id is the ValueMember and valor is the
    ''' DisplayMember.
    ''' </summary>
    Private Class Orden
        Public Property id As String
        Public Property valor As String
        Public Sub New(_id, _valor)
            id = _id
            valor = _valor
        End Sub
    End Class
End Class
