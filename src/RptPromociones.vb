Option Compare Text

Imports modEntities
Imports modFunciones

''' <summary>
''' Report of invoice lines tied to promotion lines. CargarDatos must run before the first binding,
''' because it sets the range, branches and filter flags and builds the parameters that every
''' binding later reads.
''' </summary>
Public Class RptPromociones
    ''' <summary>
    ''' Date range passed to the invoice query. desde alone decides which promotions count as
    ''' active.
    ''' </summary>
    Private desde, hasta As Date
    Private usuId As Integer = 0
    ''' <summary>
    ''' Three-state flag. Nothing, True and False are passed unchanged to the query and also choose
    ''' the header text in MostrarEncabezado.
    ''' </summary>
    Private conciliados As Boolean?
    ''' <summary>
    ''' Upper-cased entries of the comma-separated list. It is compared against each promotion's
    ''' upper-cased aplicable value.
    ''' </summary>
    Private lstAplicable As New List(Of String)
    ''' <summary>
    ''' Data source for the parPromoLin choices.
    ''' </summary>
    Private lstPL As New List(Of promocion_linea)
    ''' <summary>
    ''' All applicable promotion lines. Only the database query uses it, so the user's choice in
    ''' parPromoLin never widens what gets loaded.
    ''' </summary>
    Private lstPLTodas As New List(Of promocion_linea)
    Private lstSuc As New List(Of sucursal)
    ''' <summary>
    ''' Ids chosen in parPromoLin and parUsuarios. MostrarEncabezado rereads them on every binding.
    ''' </summary>
    Private lstParPLids As New List(Of Integer)
    Private lstParUsuIds As New List(Of Integer)

    ''' <summary>
    ''' Subset of lstF that passes the user, promotion and percentage filters. The data source and
    ''' getTotalSucursal read from it.
    ''' </summary>
    Private lstFfiltradas As New List(Of factura)
    ''' <summary>
    ''' Invoices and lines loaded once and kept for later renders. Parameter changes only refilter
    ''' them.
    ''' </summary>
    Private lstF As New List(Of factura)
    Private lstFL As New List(Of factura_linea)

    ''' <summary>
    ''' True until the first load starts. MostrarResultados sets it back to True after a failure so
    ''' the next binding queries again.
    ''' </summary>
    Private recargarDatos As Boolean = True

    'variables para total por sucursal
    Private idUltSuc As Integer = 0
    ''' <summary>
    ''' Single-entry cache for getTotalSucursal, holding the last branch id and its total.
    ''' </summary>
    Private totalUltSuc As Decimal = 0D

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Stores the report's inputs and builds the parameter lists. lstSuc is assigned before
    ''' CrearParametros runs, because the user list is built from it.
    ''' </summary>
    Public Sub CargarDatos(ByVal desde As DateTime, ByVal hasta As DateTime,
                           ByVal strAplicablePromocion As String,
                           ByVal lstSuc As List(Of sucursal),
                           Optional ByVal usuId As Integer = 0,
                           Optional ByVal conciliados As Boolean? = Nothing)

        Me.picLogoEmpresa.Value = Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        Me.txtFechas.Value = "Desde: " + desde.ToShortDateString + " Hasta: " + hasta.ToShortDateString + vbCrLf
        Me.usuId = usuId
        Me.desde = desde
        Me.hasta = hasta
        Me.conciliados = conciliados
        Me.lstSuc = lstSuc

        ' Split on bare commas and upper-cased so that List.Contains, which ignores Option Compare
        ' Text, still matches case-insensitively. Entries are not trimmed, so "A, B" yields " B",
        ' which matches nothing.
        lstAplicable = strAplicablePromocion.ToUpper.Split(",").ToList

        ' Keeps lines whose promotion is active on desde and whose aplicable value is in the list.
        ' For example, "a,b" becomes {"A","B"}, so a promotion with aplicable "b" is kept.
        lstPLTodas = ClsEnumerados.Instancia.lstPromocionLinea.FindAll(Function(x As promocion_linea) x.Promocion.vPromocionActiva(desde) And lstAplicable.Contains(x.Promocion.aplicable.ToUpper))

        ' Has to follow the assignments above, since the parameter lists depend on lstSuc, usuId
        ' and lstAplicable.
        CrearParametros()

    End Sub

    ''' <summary>
    ''' Runs on every binding, including re-renders after parameter changes. Only the first run
    ''' reads the database, because recargarDatos is cleared then.
    ''' </summary>
    Private Sub RptPromociones_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        MostrarResultados()
    End Sub

    ''' <summary>
    ''' Fills the parUsuarios and parPromoLin parameters with their choices and default selections.
    ''' Both read the fields that CargarDatos has just set.
    ''' </summary>
    Private Sub CrearParametros()

        With CType(Me.ReportParameters("parUsuarios"), Telerik.Reporting.ReportParameter)

            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "ApeyNom"

            ' A user is offered when at least one of their usuario_sucursal links points to a
            ' branch in lstSuc. With an empty lstSuc no user is offered.
            Dim lstUsu = ClsEnumerados.Instancia.lst_Usuario.FindAll(Function(x As usuario) x.lst_UsuarioSucursal.Exists(Function(y As usuario_sucursal) lstSuc.Exists(Function(z As sucursal) z.id = y.sucursal_id))).OrderBy(Function(x As usuario) x.ApeyNom).ToList
            .AvailableValues.DataSource = lstUsu

            ' A fixed user hides the parameter. Otherwise every user assigned to one of the
            ' branches starts selected.
            If usuId > 0 Then
                ' A single Integer is stored here rather than an array. MostrarEncabezado checks
                ' for that shape.
                .Value = usuId
                Me.ReportParameters("parUsuarios").Visible = False
            Else

                .Value = lstUsu.Select(Function(u) u.id).ToArray
            End If

        End With

        With CType(Me.ReportParameters("parPromoLin"), Telerik.Reporting.ReportParameter)

            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "descripcion"

            ' Offers the same set as lstPLTodas, with all of them preselected.
            lstPL = ClsEnumerados.Instancia.lstPromocionLinea.FindAll(Function(x As promocion_linea) x.Promocion.vPromocionActiva(desde) And lstAplicable.Contains(x.Promocion.aplicable.ToUpper))
            .AvailableValues.DataSource = lstPL

            .Value = lstPL.Select(Function(x) x.id).ToArray

        End With

    End Sub

    ''' <summary>
    ''' Rebuilds the header text and reloads the selected parameter ids into lstParUsuIds and
    ''' lstParPLids. ProcesarConsulta depends on both lists.
    ''' </summary>
    Private Sub MostrarEncabezado()

        Dim fh = ClsVariablesSesion.Instancia.FechaHora
        Me.txtImpresion.Value = "Impresión: " + fh.ToShortDateString + " " + fh.ToShortTimeString

        ' Cleared first so each re-render writes the branch, user and promotion lines once instead
        ' of adding them again.
        Me.txtFechas.Value = ""
        If Me.lstSuc IsNot Nothing AndAlso Me.lstSuc.Count > 0 Then
            Me.txtFechas.Value += "Sucursal: " + String.Join(", ", Me.lstSuc.Select(Function(x) x.nombre)) + vbCrLf
        End If

        ' The value is a plain Integer only when CrearParametros fixed a user. Otherwise it is
        ' cast to an Integer array and turned into a list.
        Me.lstParUsuIds = If(TypeOf Me.ReportParameters("parUsuarios").Value Is Integer,
                             New List(Of Integer) From {CInt(Me.ReportParameters("parUsuarios").Value)},
                             CType(Me.ReportParameters("parUsuarios").Value, Integer()).Select(Function(pl) CObj(pl)).Select(Function(pl) CInt(Val(pl))).ToList)
        Me.lstParPLids = CType(Me.ReportParameters("parPromoLin").Value, Integer()).Select(Function(pl) CObj(pl)).Select(Function(pl) CInt(Val(pl))).ToList

        If Me.lstParUsuIds IsNot Nothing AndAlso Me.lstParUsuIds.Count > 0 Then
            ' Names come from the global user list, matched by id, and are shown by AyN.
            Me.txtFechas.Value += "Usuarios: " + String.Join(", ", ClsEnumerados.Instancia.lst_Usuario.FindAll(Function(x As usuario) Me.lstParUsuIds.Contains(x.id)).Select(Function(x) x.AyN)) + vbCrLf
        End If

        If Me.lstParPLids IsNot Nothing AndAlso Me.lstParPLids.Count > 0 Then
            Me.txtFechas.Value += "Promociones: " + String.Join(", ", ClsEnumerados.Instancia.lstPromocionLinea.FindAll(Function(x As promocion_linea) Me.lstParPLids.Contains(x.id)).Select(Function(x) x.descripcion)) + vbCrLf
        End If

        ' Nothing or False enters this block. Not Nothing is Nothing, which goes to Else and
        ' prints "Todas las Operaciones". False prints "Operaciones de Prueba", and True prints
        ' nothing.
        If Not Me.conciliados.GetValueOrDefault Then
            If Not Me.conciliados Then
                Me.txtFechas.Value += vbCrLf + "Operaciones de Prueba"
            Else
                Me.txtFechas.Value += vbCrLf + "Todas las Operaciones"
            End If
        End If

    End Sub
    ''' <summary>
    ''' Runs the header, the one-time load and the in-memory filtering on a background task. It then
    ''' sets the row source of ctbPromociones, blocking until the task ends.
    ''' </summary>
    Private Sub ProcesarConsulta()

        Dim tarea As New Task(Sub()

                                  ' Must run first: it fills lstParUsuIds and lstParPLids, which
                                  ' both the query and the in-memory filter read.
                                  MostrarEncabezado()

                                  If Me.recargarDatos Then

                                      ' Cleared before querying. If the query throws,
                                      ' MostrarResultados restores the flag.
                                      Me.recargarDatos = False

                                      Dim idsSuc As New List(Of Integer)
                                      If Me.lstSuc IsNot Nothing Then
                                          idsSuc = Me.lstSuc.Select(Function(x) x.id).ToList
                                      End If

                                      ' The query uses every applicable promotion line, not just
                                      ' the chosen ones, so narrowing parPromoLin later is handled
                                      ' in memory without a reload.
                                      Me.lstF = factura.FillListByPromocionLineas(ClsVariablesSesion.Instancia.getConn, Me.desde, Me.hasta,
                                                                                   Me.lstPLTodas.Select(Function(x) x.id).ToList,
                                                                                   Me.lstParUsuIds, idsSuc, Me.conciliados)

                                      ' Distinct keeps each invoice id once in the line query.
                                      Dim idsF = Me.lstF.Select(Function(x) x.id).Distinct.ToList
                                      lstFL = factura_linea.FillListByFacturaIDS(idsF, ClsVariablesSesion.Instancia.getConn)

                                      ' Runs before the filter below, which reads each invoice's
                                      ' lst_FacturaLinea.
                                      factura.CargarRelaciones(Me.lstF, lstFL, True)

                                  End If

                                  ' The minimum discount percentage. A line qualifies when
                                  ' |bonificacion / (precio × cantidad)| × 100 reaches it.
                                  Dim pParValor = CDec(Me.ReportParameters("parValor").Value)
                                  ' An invoice is kept when its user is selected and one of its
                                  ' lines belongs to a selected promotion with a large enough
                                  ' percentage. Lines with a zero base are skipped so the division
                                  ' never runs on zero. For example, precio 50, cantidad 2 and
                                  ' bonificacion 10 give 10%, which passes when parValor is 10 or
                                  ' less.
                                  lstFfiltradas = Me.lstF.Select(Function(f As factura) New With
                                                                               {
                                                                                 .f = f,
                                                                                 .parUsu = Me.lstParUsuIds.Contains(f.usuario_id),
                                                                                 .parPromo = f.lst_FacturaLinea.Exists(Function(x) Me.lstParPLids.Contains(x.promocion_linea_id)),
                                                                                 .parValor = f.lst_FacturaLinea.Exists(Function(x) Me.lstParPLids.Contains(x.promocion_linea_id) AndAlso x.precio * x.cantidad <> 0 AndAlso Math.Abs(x.bonificacion / (x.precio * x.cantidad) * 100) >= pParValor)
                                                                             }
                                                              ).Where(Function(a) a.parUsu And a.parPromo AndAlso a.parValor).Select(Function(a) a.f).ToList

                                  ' Resets the getTotalSucursal cache, because lstFfiltradas may
                                  ' have changed since the last binding.
                                  Me.idUltSuc = 0
                                  ' The reset must come before the projection, because ToList
                                  ' calls getTotalSucursal for each row immediately.
                                  Me.totalUltSuc = 0D

                                  ' Every line of a kept invoice is listed, including lines
                                  ' outside the selected promotions. fueraDeFiltro marks those
                                  ' lines.
                                  Me.ctbPromociones.DataSource = (From f As factura In lstFfiltradas
                                                                  Join fl As factura_linea In lstFL On f.id Equals fl.factura_id
                                                                  Select fl.factura_id,
                                                                         fl.id,
                                                                         fl.promocion_linea_id,
                                                                         f.sucursal_id,
                                                                         f.usuario_id,
                                                                         f.vEntidadApeYNom,
                                                                         f.UsuarioNombre,
                                                                         f.v_SucursalNombre,
                                                                         f.Sucursal.nro,
                                                                         f.fecha,
                                                                         f.nro_factura,
                                                                         f.v_PrefijoTipoNro,
                                                                         f.v_TotalFactura,
                                                                         TotalSucursal = getTotalSucursal(f.sucursal_id),
                                                                         fl.cantidad,
                                                                         fl.cod_bar,
                                                                         fl.descripcion,
                                                                         fl.precio,
                                                                         fl.bonificacion,
                                                                         conBonificacion = fl.bonificacion <> 0,
                                                                         fueraDeFiltro = Not Me.lstParPLids.Contains(fl.promocion_linea_id),
                                                                         subtotalFactura = f.lst_FacturaLinea.Sum(Function(x) x.precio * x.cantidad),
                                                                         fl.producto_id,
                                                                         fl.producto_stk_id,
                                                                         fl.servicio_id,
                                                                         fl.orden_id,
                                                                         fl.trabajo_precio_id,
                                                                         fl.iva,
                                                                         fl.suntuario,
                                                                         promocion = fl.Promocion_linea.descripcion,
                                                                         tipoPromo = getTipoPromo(fl),
                                                                         vImpuestos = getVImpuestos(fl)
                                                              ).ToList


                              End Sub)

        ' The wait loop ends only on RanToCompletion or a fault, so the calling thread does not
        ' continue until the rows are set.
        tarea.Start()
        ' Pumps window messages while the task runs, so the progress form stays responsive. A
        ' faulted task is rethrown as an AggregateException.
        While tarea.Status <> TaskStatus.RanToCompletion
            Application.DoEvents()
            If tarea.IsFaulted Then
                Throw tarea.Exception
            End If
        End While
    End Sub
    ''' <summary>
    ''' When the price and the discount have the same sign, the line is "BON"; opposite signs give
    ''' "REC". At price 0, a positive discount is "BON" unless the invoice is a credit note. A zero
    ''' discount returns "".
    ''' </summary>
    Private Function getTipoPromo(fl As factura_linea) As String

        If fl.bonificacion <> 0 Then
            If fl.precio = 0 Then
                ' Under Option Compare Text these string comparisons ignore case. "Nota de
                ' credito" therefore also yields "REC".
                If (fl.bonificacion > 0) And fl.Factura.tipo_factura <> "NOTA DE CREDITO" And fl.Factura.tipo_factura <> "NC COMPRA" Then
                    Return "BON"
                Else
                    Return "REC"
                End If
            ElseIf fl.precio * fl.bonificacion > 0 Then
                Return "BON"
            ElseIf fl.precio * fl.bonificacion < 0 Then
                Return "REC"
            End If
        End If

        Return ""
    End Function

    ''' <summary>
    ''' For example, iva 21 and suntuario 0 give "Iva: 21% ", with a trailing space.
    ''' </summary>
    Private Function getVImpuestos(fl As factura_linea) As String
        Dim ret As String = ""

        If fl.iva <> 0 Then
            ' The & operator formats numbers with the current culture, so a rate of 10.5 may
            ' appear as "10,5".
            ret = "Iva: " & fl.iva & "% "
        End If
        If fl.suntuario <> 0 Then
            ret &= "Sunt: " & fl.suntuario & "% "
        End If

        Return ret
    End Function
    ''' <summary>
    ''' Sum of cantidad × precio over every line of every filtered invoice in the branch, including
    ''' lines outside the chosen promotions. A new branch id forces recalculation, and a repeated id
    ''' reuses the cached total.
    ''' </summary>
    Private Function getTotalSucursal(sucursal_id As Integer) As Decimal

        If Me.idUltSuc <> sucursal_id Then
            Me.idUltSuc = sucursal_id
            ' For example, two kept invoices in one branch whose lines add up to 100 and 250 give
            ' 350.
            Me.totalUltSuc = lstFfiltradas.FindAll(Function(x As factura) x.sucursal_id = sucursal_id).Sum(Function(x As factura) x.lst_FacturaLinea.Sum(Function(y As factura_linea) y.cantidad * y.precio))
        End If

        Return Me.totalUltSuc

    End Function

    ''' <summary>
    ''' Wraps ProcesarConsulta so the progress form is closed on both success and failure. The error
    ''' is rethrown unchanged.
    ''' </summary>
    Private Sub MostrarResultados()

        Dim fM As Form = Nothing
        Try
            ' The progress bar is shown only for the first load, which is the only one that
            ' queries the database.
            If Me.recargarDatos Then
                fM = CargarBarraDeProgreso()
            End If
            ProcesarConsulta()
            If fM IsNot Nothing Then
                CerrarBarraDeProgreso(fM)
            End If
        Catch ex As Exception
            If fM IsNot Nothing Then
                CerrarBarraDeProgreso(fM)
            End If
            ' Without this the next binding would skip the database load and refilter whatever
            ' lstF held when the failure happened.
            Me.recargarDatos = True
            Throw
        End Try

    End Sub
End Class
