' Builds a Telerik report that lists, per salesperson, the number of presales, their totals with
' and without refinancing, and a vehicle, kilometres and an amount-per-distance index taken from a
' vehicle web service. CargarDatos shows a progress form, fills the header and the report
' parameters, then calls ProcesarConsulta. ProcesarConsulta loads presales and their lines on a
' worker task, filters them by client category, groups them and binds the result to the crosstab.
' The loaded lists and query arguments stay in fields, so later report bindings re-filter the
' cached data by the chosen categories without querying the database again. The crosstab's sort is
' rebuilt from the OrdenarPor and Criterio parameters each time it binds.
Option Compare Text

Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports modFunciones.FuncUtiles
Imports modEntities
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing


Partial Public Class rptPreVentasYKmsPorVendedores
    Inherits Telerik.Reporting.Report
    Private frmBP As Form
    ''' <summary>
    ''' Cached presales, filled only when ProcesarConsulta refreshes from the database and reused
    ''' when the category parameter changes.
    ''' </summary>
    Private lstPrefactura As List(Of prefactura)
    ''' <summary>
    ''' Cached lines of the cached presales, kept so a category change can filter them without
    ''' reloading.
    ''' </summary>
    Private lstPrefacturaLinea As List(Of prefactura_linea)
    Private lstVehiculo As List(Of vehiculo)
    Private ClsS As ClsWebServices
    ''' <summary>
    ''' Vehicles from the web service, shared by getVehiculoSiut, getKms and getIndice; an empty
    ''' list makes all three fall back to their default values.
    ''' </summary>
    Private lstVehiculoSiut As List(Of VehiculoSiut)
    ''' <summary>
    ''' Sort options whose ids are field names of the per-salesperson rows; the crosstab sorting
    ''' builds its expressions from these ids.
    ''' </summary>
    Private lstOrdenarPor As List(Of Orden)
    Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Entry point the caller uses before showing the report; it must run first, because the cached
    ''' lists and the stored range are set only here.
    ''' </summary>
    Public Sub CargarDatos(desde As Date, hasta As Date, fiscal As Boolean?, sucursal_id As Integer, Optional cargarImportes As Boolean = True)
        Try 'Cargo los datos
            ' The progress form is closed on both the success and the error path, so it never
            ' stays open after a failure.
            CargarBarraDeProgreso()

            ' These values are stored so the report's ItemDataBinding handler can rerun the query
            ' with the same range, fiscal flag and branch.
            Me.desde = desde
            Me.hasta = hasta
            Me.fiscal = fiscal
            Me.sucursal_id = sucursal_id

            CargarCabecera(desde, hasta)
            CargarParametros(cargarImportes)

            'Cargar datos de la grilla
            Dim catIds As List(Of Integer) = ClsVariablesSesion.Instancia.Usuario.vLstClienteCategoria.Select(Function(cc) cc.id).Distinct().ToList()
            ' Starts with every category of the session user, the same set that CargarParametros
            ' selects by default for the category parameter, so the first render and the parameter
            ' agree.
            ProcesarConsulta(desde, hasta, fiscal, sucursal_id, True, catIds)

            CerrarBarraDeProgreso()
        Catch ex As Exception
            CerrarBarraDeProgreso()
            Throw ex
        End Try

    End Sub

    Private Sub ProcesarConsulta(desde As Date, hasta As Date, fiscal As Boolean?, sucursal_id As Integer, refrescarBD As Boolean, lstCategoriaClientIds As List(Of Integer))
        ' Database reads, the web service call and the grouping all run inside this task; the
        ' caller blocks on it in the loop below.
        Dim aTask As Task = New Task(Sub()
                                         Dim lstNewPrefactura As New List(Of prefactura)

                                         Dim lstNewPrefacturaLinea As New List(Of prefactura_linea)
                                         If refrescarBD Then
                                             Me.lstPrefactura = New List(Of prefactura)
                                             'Cargo todas las lineas de servicio para prefacturas con categorias de clientes seleccionadas y prefacturas no anuladas
                                             Me.lstPrefactura = prefactura.FillListByParameters(desde, hasta, "", False, 0, sucursal_id, 0, fiscal, Nothing, 0, 0, 0, ClsVariablesSesion.Instancia.getConn)
                                             ' Keeps a presale when its client has at least one
                                             ' category in the list; an empty list skips the
                                             ' filter, so every presale is kept.
                                             If lstCategoriaClientIds.Any Then Me.lstPrefactura = Me.lstPrefactura.Where(Function(p) p.Cliente.lst_ClienteClienteCat.Exists(Function(x) lstCategoriaClientIds.Exists(Function(y) y = x.cliente_categoria_id))).ToList()
                                             Me.lstPrefacturaLinea = New List(Of prefactura_linea)
                                             ' Lines are fetched only for the distinct ids of the
                                             ' presales that survived the category filter.
                                             Me.lstPrefacturaLinea = prefactura_linea.FillListByPreFacturaIDS(Me.lstPrefactura.Select(Function(pf) pf.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
                                             ' The grouping below reads each line's Prefactura and
                                             ' Servicio, so it runs after this step.
                                             Me.lstPrefacturaLinea = prefactura_linea.CargarRelaciones(Me.lstPrefacturaLinea, Me.lstPrefactura, True)

                                             ClsS = New ClsWebServices
                                             lstVehiculoSiut = New List(Of VehiculoSiut)
                                             Try
                                                 ' Any failure of the service call leaves an empty
                                                 ' vehicle list, so the report still renders, with "*
                                                 ' Sin conexión al SIUT" as the vehicle and 0 for kms
                                                 ' and indice.
                                                 lstVehiculoSiut = ClsS.getVehiculosCliente(desde, hasta)
                                             Catch ex As Exception
                                                 lstVehiculoSiut = New List(Of VehiculoSiut)

                                             End Try

                                             ' On a refresh the working lists point at the cached
                                             ' lists themselves.
                                             lstNewPrefactura = Me.lstPrefactura
                                             lstNewPrefacturaLinea = Me.lstPrefacturaLinea
                                         Else
                                             ' In the cached branch an empty category list leaves
                                             ' both working lists empty, so the crosstab gets no
                                             ' rows.
                                             If lstCategoriaClientIds.Any Then
                                                 lstNewPrefactura = Me.lstPrefactura.Where(Function(p) p.Cliente.lst_ClienteClienteCat.Exists(Function(x) lstCategoriaClientIds.Exists(Function(y) y = x.cliente_categoria_id))).ToList()
                                                 ' Only lines whose presale passed the category
                                                 ' filter are kept, so the grouping sees matching
                                                 ' presales and lines.
                                                 lstNewPrefacturaLinea = Me.lstPrefacturaLinea.Where(Function(pl) lstNewPrefactura.Exists(Function(pf) pf.id = pl.prefactura_id)).ToList
                                             End If
                                         End If

                                         ' Groups per salesperson and presale, so each presale
                                         ' counts once. The total comes from the presale header
                                         ' (v_Total) and is not summed over lines. Only
                                         ' REFINANCIACION lines add to the refinancing sum, each
                                         ' subtotal kept with its decimals.
                                         Dim listDetalles = (From fl In lstNewPrefacturaLinea
                                                             Group By usuario_id = fl.Prefactura.usuario_id, prefactura_id = fl.prefactura_id Into Group
                                                             Select usuario_id,
                                                                    Usuario = Group.First.Prefactura.Usuario,
                                                                    cant_prefacturas = 1,
                                                                    total = Group.First.Prefactura.v_Total,
                                                                    totalRefinanciacion = Group.Sum(Function(x) CDec(IIf(x.Servicio.tipo.Equals("REFINANCIACION"), x.v_Subtotal, 0)))) _
                                                                                              .Where(Function(x) x.total - x.totalRefinanciacion <> 0 AndAlso x.Usuario.lstDepositoEntidad.Count > 0).ToList

                                         'Muestra por vendedor. Considera Cta Cte consolidada
                                         Dim lstDetallesPorUsuario = From l In listDetalles
                                                                     Group By usuario_id = l.usuario_id Into Group _
                                                                                                                    Select usuario_id,
                                                                                                                           vendedor = Group.First.Usuario.usuario,
                                                                                                                           preventas = Group.Count,
                                                                                                                           total = Group.Sum(Function(x) x.total),
                                                                                                                           refinanciacion = Group.Sum(Function(x) x.totalRefinanciacion),
                                                                                                                           totalSinRef = Group.Sum(Function(x) x.total) - Group.Sum(Function(x) x.totalRefinanciacion),
                                                                                                                           vehiculo = getVehiculoSiut(Group.First.Usuario),
                                                                                                                           kms = getKms(Group.First.Usuario),
                                                                                                                           indice = getIndice(Group.First.Usuario, Group.Sum(Function(x) x.total) - Group.Sum(Function(x) x.totalRefinanciacion))

                                         ' The grouping query is deferred; ToList runs it here,
                                         ' calling the vehicle helpers once per salesperson.
                                         ' Example: two presales of one salesperson with totals
                                         ' 1000 and 500, one with a 400 refinancing line, give
                                         ' preventas 2, total 1500, refinanciacion 400 and
                                         ' totalSinRef 1100.
                                         ctbPreventas.DataSource = lstDetallesPorUsuario.ToList
                                     End Sub)
        aTask.Start()

        ' The worker task does the loading while this loop pumps window messages, so the progress
        ' form keeps repainting. The method returns once the task completes, and rethrows its
        ' error if it failed.
        While Not aTask.IsCompleted
            Application.DoEvents()
        End While
        If aTask.IsFaulted Then Throw aTask.Exception.InnerException
    End Sub

    ''' <summary>
    ''' Starts False so the binding that follows CargarDatos reuses the data already loaded; each
    ''' later binding re-filters by the category parameter.
    ''' </summary>
    Private flag_actualizar As Object = False
    Private desde As Date
    Private hasta As Date
    Private fiscal As Boolean?
    Private sucursal_id As Integer

    Private Sub rptPreVentasYKmsPorVendedores_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        Dim lstCatIds As New List(Of Integer)
        If flag_actualizar Then
            Dim processingReport = CType(sender, Telerik.Reporting.Processing.Report)
            Try
                ' Errors while reading the parameter are swallowed and leave lstCatIds empty,
                ' which in the cached branch yields an empty crosstab.
                Dim cats As Object = processingReport.Parameters("CatClientes").Value
                If cats IsNot Nothing Then
                    For Each cat As Object In cats
                        lstCatIds.Add(CInt(cat))
                    Next
                End If
            Catch ex As Exception
            End Try
            ' refrescarBD is False, so only the cached lists are filtered; the vehicle list from
            ' the first load is reused unchanged.
            ProcesarConsulta(desde, hasta, fiscal, sucursal_id, False, lstCatIds)
        End If
        flag_actualizar = True
    End Sub

    Private Function getKms(Usuario As usuario) As Decimal
        getKms = 0
        ' Returns 0 when the service gave no vehicles, the user has no deposit, no vehicle
        ' matches, or distance_driven is not numeric.
        If lstVehiculoSiut IsNot Nothing AndAlso lstVehiculoSiut.Count > 0 AndAlso Usuario.lstDepositoEntidad.Count > 0 Then
            Dim oDeposito As New deposito
            ' Only the user's first deposit is used to match a vehicle.
            oDeposito = Usuario.lstDepositoEntidad.First.Deposito
            ' The vehicle code and the deposit number are compared trimmed and upper-cased, so "
            ' 12 " matches 12.
            If lstVehiculoSiut.Find(Function(x) x.code.Trim.ToUpper.Equals(oDeposito.nro_deposito.ToString.Trim.ToUpper)) IsNot Nothing Then
                Dim V As New VehiculoSiut
                V = lstVehiculoSiut.Find(Function(x) x.code.Trim.ToUpper.Equals(oDeposito.nro_deposito.ToString.Trim.ToUpper))
                ' The dot becomes a comma before the implicit conversion to Decimal, which parses
                ' with the current culture; where the comma is the decimal separator, "12.5" reads
                ' as 12.5.
                If IsNumeric(V.distance_driven) Then getKms = V.distance_driven.Replace(".", ",")

            End If

        End If


    End Function

    ''' <summary>
    ''' Returns the matched vehicle as "plate (code)", or a marker text when no vehicle matches or
    ''' the service returned nothing.
    ''' </summary>
    Private Function getVehiculoSiut(Usuario As usuario) As String
        If lstVehiculoSiut IsNot Nothing AndAlso lstVehiculoSiut.Count > 0 Then

            Dim val = ""
            If Usuario.lstDepositoEntidad.Count > 0 Then
                Dim oDeposito As New deposito
                oDeposito = Usuario.lstDepositoEntidad.First.Deposito
                If lstVehiculoSiut.Find(Function(x) x.code.Trim.ToUpper.Equals(oDeposito.nro_deposito.ToString.Trim.ToUpper)) IsNot Nothing Then
                    val = lstVehiculoSiut.Find(Function(x) x.code.Trim.ToUpper.Equals(oDeposito.nro_deposito.ToString.Trim.ToUpper)).plate & " (" & lstVehiculoSiut.Find(Function(x) x.code.Trim.ToUpper.Equals(oDeposito.nro_deposito.ToString.Trim.ToUpper)).code & ")"
                End If

            End If
            ' An empty value means the user has no deposit or no vehicle matches that deposit
            ' number.
            If val.Length > 0 Then Return val Else Return "* Sin vehículo asignado"

        Else
            Return "* Sin conexión al SIUT"

        End If
    End Function

    ''' <summary>
    ''' Same match as getVehiculoSiut, but it formats the plate with distance_driven divided by 1000
    ''' and rounded to two decimals, e.g. 12345 gives "plate: 12.35 km" (the separator follows the
    ''' current culture).
    ''' </summary>
    Private Function getKmsPorDia(Usuario As usuario) As String
        If lstVehiculoSiut IsNot Nothing AndAlso lstVehiculoSiut.Count > 0 Then

            Dim val = ""
            If Usuario.lstDepositoEntidad.Count > 0 Then
                Dim oDeposito As New deposito
                oDeposito = Usuario.lstDepositoEntidad.First.Deposito
                If lstVehiculoSiut.Find(Function(x) x.code.Trim.ToUpper.Equals(oDeposito.nro_deposito.ToString.Trim.ToUpper)) IsNot Nothing Then
                    val = lstVehiculoSiut.Find(Function(x) x.code.Trim.ToUpper.Equals(oDeposito.nro_deposito.ToString.Trim.ToUpper)).plate & ": " & Math.Round(lstVehiculoSiut.Find(Function(x) x.code.Trim.ToUpper.Equals(oDeposito.nro_deposito.ToString.Trim.ToUpper)).distance_driven / 1000, 2) & " km"
                End If

            End If
            If val.Length > 0 Then Return val Else Return "* *"

        Else
            Return "* *"

        End If
    End Function

    ''' <summary>
    ''' Distance is read the same way as in getKms, then turned into the amount without refinancing
    ''' per unit of distance.
    ''' </summary>
    Private Function getIndice(Usuario As usuario, totalSinRef As Decimal) As Decimal
        getIndice = 0
        If lstVehiculoSiut IsNot Nothing AndAlso lstVehiculoSiut.Count > 0 AndAlso Usuario.lstDepositoEntidad.Count > 0 Then
            Dim oDeposito As New deposito
            oDeposito = Usuario.lstDepositoEntidad.First.Deposito
            If lstVehiculoSiut.Find(Function(x) x.code.Trim.ToUpper.Equals(oDeposito.nro_deposito.ToString.Trim.ToUpper)) IsNot Nothing Then
                Dim V As New VehiculoSiut
                V = lstVehiculoSiut.Find(Function(x) x.code.Trim.ToUpper.Equals(oDeposito.nro_deposito.ToString.Trim.ToUpper))
                If IsNumeric(V.distance_driven) Then getIndice = V.distance_driven.Replace(".", ",")

            End If

        End If
        ' Division only happens when a positive distance was found, so a zero or missing distance
        ' gives an index of 0. Example: totalSinRef 5000 and distance "250" give 20.
        If getIndice > 0 Then getIndice = totalSinRef / getIndice
    End Function

    Private Sub CargarCabecera(desde As Date, hasta As Date)
        picLogoEmpresa.Value = Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        ' Two line breaks separate the date range from the company name appended on the next line.
        tbxFechas.Value = "Pre Ventas desde: " & desde.ToShortDateString & " hasta: " & hasta.ToShortDateString & vbNewLine & vbNewLine
        tbxFechas.Value += ClsVariablesSesion.Instancia.Sucursal.v_EmpresaNombre
        tbxImpresion.Value = ClsVariablesSesion.Instancia.FechaHora

    End Sub

#Region "Cargar y Cerrar Barra de Progreso"

    Private Sub CargarBarraDeProgreso()
        Dim oPB As New ProgressBar
        Dim lblText As New Label
        lblText.Text = "Aguarde un instante por favor...."
        ' FormularioProgreso returns a form hosting the marquee bar and the waiting text.
        frmBP = FormularioProgreso(oPB, lblText)
        oPB.MarqueeAnimationSpeed = 30
        oPB.Style = ProgressBarStyle.Marquee

        frmBP.TopMost = True
        frmBP.Show()
        ' Pumps messages once so the progress form paints before the blocking work starts.
        Application.DoEvents()

    End Sub

    Private Sub CerrarBarraDeProgreso()
        If frmBP IsNot Nothing Then frmBP.Close()

    End Sub

#End Region

    ''' <summary>
    ''' Fills the available values and defaults of the four report parameters; the defaults are
    ''' vendedor, ascending, the caller's cargarImportes flag and every category of the session
    ''' user.
    ''' </summary>
    Private Sub CargarParametros(cargarImportes As Boolean)
        lstOrdenarPor = New List(Of Orden)
        lstOrdenarPor.Add(New Orden("vendedor", "Vendedor"))
        lstOrdenarPor.Add(New Orden("preventas", "#Pre Vtas"))
        lstOrdenarPor.Add(New Orden("totalSinRef", "Total S/Ref"))
        lstOrdenarPor.Add(New Orden("vehiculo", "Vehículo"))
        lstOrdenarPor.Add(New Orden("kms", "Kms"))
        lstOrdenarPor.Add(New Orden("indice", "Indice"))

        With ReportParameters("OrdenarPor").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstOrdenarPor

        End With
        ' Default sort is the first option, vendedor.
        ReportParameters("OrdenarPor").Value = lstOrdenarPor(0).id

        Dim lstCriterio As New List(Of Orden)
        lstCriterio.Add(New Orden("1", "Ascendente"))
        lstCriterio.Add(New Orden("2", "Descendente"))

        With ReportParameters("Criterio").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstCriterio

        End With
        ' "1" is ascending; the crosstab sorts descending only for "2".
        ReportParameters("Criterio").Value = "1"


        Dim lstOpciones As New List(Of Opcion)
        lstOpciones.Add(New Opcion(True, "Si"))
        lstOpciones.Add(New Opcion(False, "No"))
        With ReportParameters("CargarImportes").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstOpciones

        End With
        ReportParameters("CargarImportes").Value = cargarImportes

        'Cargo las categorias de los clientes
        With ReportParameters("catClientes").AvailableValues
            .DisplayMember = "categoria"
            .ValueMember = "catId"
            ' Categories are listed by name, with their id as the value that the binding handler
            ' reads back.
            .DataSource = ClsVariablesSesion.Instancia.Usuario.vLstClienteCategoria.Select(Function(cc) New With {.catId = cc.id, .categoria = cc.categoria}).OrderBy(Function(a) a.categoria).ToList

        End With
        ' All of the user's categories start selected, matching the set CargarDatos used for the
        ' first load.
        ReportParameters("catClientes").Value = ClsVariablesSesion.Instancia.Usuario.vLstClienteCategoria.Select(Function(cc) cc.id).Distinct().ToArray()

    End Sub

    ''' <summary>
    ''' Id/text pair used as a parameter's available value; the constructor takes Object and
    ''' converts it implicitly to String.
    ''' </summary>
    Private Class Orden
        Public Property id As String
        Public Property valor As String

        Public Sub New(_id As Object, _valor As Object)
            id = _id
            valor = _valor

        End Sub
    End Class

    ''' <summary>
    ''' Same pair shape as Orden, but with a Boolean id for the yes/no parameter.
    ''' </summary>
    Private Class Opcion
        Public Property id As Boolean
        Public Property valor As String

        Public Sub New(_id As Object, _valor As Object)
            id = _id
            valor = _valor

        End Sub
    End Class


    ''' <summary>
    ''' Sortings are cleared first, since without it each binding would add more sort rules to those
    ''' from earlier renders.
    ''' </summary>
    Private Sub Crosstab1_ItemDataBinding(sender As Object, e As EventArgs) Handles ctbPreventas.ItemDataBinding
        ctbPreventas.Sortings.Clear()

        If ctbPreventas.Report.ReportParameters("Criterio").Value = "2" Then
            ' The parameter value is a field name, so "kms" becomes the expression "=kms".
            ctbPreventas.Sortings.AddRange(New Sorting() {New Sorting("=" & ctbPreventas.Report.ReportParameters("OrdenarPor").Value, SortDirection.Desc)})
        Else
            ctbPreventas.Sortings.AddRange(New Sorting() {New Sorting("=" & ctbPreventas.Report.ReportParameters("OrdenarPor").Value, SortDirection.Asc)})

        End If
        ' A second rule sorts by vendedor ascending to break ties. Example: Criterio "2" and
        ' OrdenarPor "kms" give "=kms" descending, then "=vendedor" ascending.
        ctbPreventas.Sortings.AddRange(New Sorting() {New Sorting("=" & lstOrdenarPor(0).id, SortDirection.Asc)})



    End Sub
End Class
