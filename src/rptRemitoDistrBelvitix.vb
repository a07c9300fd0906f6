' Builds a printable delivery note (remito) from a depot's stock, a given stock list, a saved
' delivery note, an invoice or a pre-invoice. Each public CargarDatos overload stores its input
' and flags, then calls the private CargarDatos. That method runs ProcesarConsulta to fill the
' shared lstPS and append kit parts, binds the header to Remito and binds the lines table to
' getLst. getLst groups rows by getGrupoId and getDetalleId and sorts them by getCampoOrden.
' getCantTotal replays that list against the heights that detail_ItemDataBinding takes from the
' page layout.
Option Compare Text

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.Threading.Tasks
Imports modEntities
Imports modFunciones

Public Class rptRemitoDistrBelvitix

    Dim consulta = Nothing
    Dim deposito_id As Integer
    ''' <summary>
    ''' Starts as an empty remito. ProcesarConsulta replaces it with a freshly built one unless its
    ''' id is above 0, and the private CargarDatos binds it as the report DataSource.
    ''' </summary>
    Dim Remito As New remito
    ''' <summary>
    ''' An id above 0 makes the invoice's lines the row source when there is no depot and no saved
    ''' remito. Otherwise ProcesarConsulta swaps it for a dated placeholder.
    ''' </summary>
    Dim Factura As New factura
    ''' <summary>
    ''' Used as the row source only when neither a depot, a saved remito nor a saved invoice
    ''' applies. Its v_Total supplies the declared value when no explicit one is given.
    ''' </summary>
    Dim PreFactura As New prefactura
    Dim observaciones As String
    ''' <summary>
    ''' When not blank, the invoice and pre-invoice paths print one line with this text and
    ''' cantLineaRemito instead of the document's own lines.
    ''' </summary>
    Dim descLineaRemito As String
    Dim cantLineaRemito As Integer
    ''' <summary>
    ''' Shared by every instance of the report, so the last load decides what getLst and
    ''' getCantTotal read. The list overload may leave a list from an earlier load in place.
    ''' </summary>
    Private Shared lstPS As List(Of producto_stk) = New List(Of producto_stk)
    ''' <summary>
    ''' Kept after each load so the next ProcesarConsulta can find the part rows it appended to
    ''' lstPS and remove them by reference.
    ''' </summary>
    Private Shared lstPSCDetalleCombo As List(Of producto_stk_conversion) = New List(Of producto_stk_conversion)

    ''' <summary>
    ''' Shared like lstPS: the Shared grouping functions have no instance, so they read these flags
    ''' as set by the most recent CargarDatos call.
    ''' </summary>
    Private Shared agruparRubro As Boolean = False
    Private Shared detallado As Boolean = False
    Private Shared preImpreso As Boolean = True
    ''' <summary>
    ''' Default body height before any binding. detail_ItemDataBinding overwrites it, together with
    ''' altoLinea, from the real page layout.
    ''' </summary>
    Private Shared altoCuerpo As Integer = 18 * 16
    Private Shared altoLinea As Single = 45
    Dim valorDeclarado As Decimal
    Dim transp As String
    Public Sub New()
        InitializeComponent()
        Name = "ComprobanteRemito"
    End Sub

    ''' <summary>
    ''' Lists a depot's stock. Because deposito_id is above 0, ProcesarConsulta reloads lstPS from
    ''' that depot, and the private loader puts the depot name in the subtitle.
    ''' </summary>
    Public Sub CargarDatos(deposito_id As Integer, agruparPorRubro As Boolean, Optional observaciones As String = "", Optional detalladoPorID As Boolean = False, Optional sobrePreImpreso As Boolean = True)

        Me.deposito_id = deposito_id
        agruparRubro = agruparPorRubro
        Me.observaciones = observaciones
        detallado = detalladoPorID
        preImpreso = sobrePreImpreso
        CargarDatos()

    End Sub

    ''' <summary>
    ''' A Nothing list keeps whatever lstPS already holds. With deposito_id 0 and no saved document,
    ''' ProcesarConsulta only expands kits on the given list.
    ''' </summary>
    Public Sub CargarDatos(lstProdStk As List(Of producto_stk), agruparPorRubro As Boolean, Optional observaciones As String = "", Optional detalladoPorID As Boolean = False, Optional sobrePreImpreso As Boolean = True)

        If lstProdStk IsNot Nothing Then
            lstPS = lstProdStk
        End If
        agruparRubro = agruparPorRubro
        detallado = detalladoPorID
        Me.observaciones = observaciones
        preImpreso = sobrePreImpreso
        CargarDatos()

    End Sub

    ''' <summary>
    ''' A remito with id above 0 reloads its stock rows by the producto_stk_id of each of its lines.
    ''' One with id 0 is replaced by a new unsaved remito.
    ''' </summary>
    Public Sub CargarDatos(Remito As remito, agruparPorRubro As Boolean, Optional detalladoPorID As Boolean = False, Optional sobrePreImpreso As Boolean = True)

        Me.Remito = Remito
        agruparRubro = agruparPorRubro
        detallado = detalladoPorID
        preImpreso = sobrePreImpreso
        CargarDatos()

    End Sub

    ''' <summary>
    ''' Invoice path. It forces plain, undetailed, preprinted output, and ProcesarConsulta takes
    ''' lines from the invoice when its id is above 0.
    ''' </summary>
    Public Sub CargarDatos(factura As factura, observ As String, descripcionLinea As String, cantidadLinea As Integer, vlrDeclarado As Decimal, transporte As String)

        Me.Factura = factura
        Me.observaciones = observ
        Me.descLineaRemito = descripcionLinea
        Me.cantLineaRemito = cantidadLinea
        Me.valorDeclarado = vlrDeclarado
        Me.transp = transporte
        agruparRubro = False
        detallado = False
        preImpreso = True
        CargarDatos()
        ' Set after loading, but detail_ItemDataBinding subtracts the footer height at binding
        ' time, so this taller footer shortens the body that getCantTotal pages against.
        Me.pageFooterSection1.Height = Unit.Cm(5.3)

    End Sub

    ''' <summary>
    ''' Pre-invoice path. The Factura field is still the empty one from construction, so
    ''' ProcesarConsulta skips the invoice branch and reads PreFactura's lines and total.
    ''' </summary>
    Public Sub CargarDatos(preFac As prefactura, observ As String, descripcionLinea As String, cantidadLinea As Integer, vlrDeclarado As Decimal, transporte As String)

        Me.PreFactura = preFac
        Me.observaciones = observ
        Me.descLineaRemito = descripcionLinea
        Me.cantLineaRemito = cantidadLinea
        Me.valorDeclarado = vlrDeclarado
        Me.transp = String.Format("(Prefactura) {0}", transporte)
        agruparRubro = False
        detallado = False
        preImpreso = True
        txtTitulo.Value = "REMITO PREFACTURA"
        CargarDatos()

    End Sub

    ''' <summary>
    ''' Shared loading step for every overload. It shows a progress form while the data loads,
    ''' closes it on success or failure and rethrows any error, then lays out the header columns.
    ''' </summary>
    Private Sub CargarDatos()

        Dim frmEspera As New Form
        Try
            frmEspera = FuncUtiles.CargarBarraDeProgreso()
            ProcesarConsulta()
            FuncUtiles.CerrarBarraDeProgreso(frmEspera)
        Catch ex As Exception
            FuncUtiles.CerrarBarraDeProgreso(frmEspera)
            Throw ex
        End Try

        DataSource = Remito

        txtTitulo.Visible = Not preImpreso
        txtSubtitulo.Visible = Not preImpreso
        ' Barcode and ID title cells hide when grouping by category, because getLst then sets
        ' mostrar_codigo to False. The ID title shows only for detailed output.
        txtTitCodBar.Visible = Not preImpreso AndAlso Not agruparRubro
        txtTitID.Visible = Not preImpreso AndAlso Not agruparRubro AndAlso detallado
        txtTitDescripcion.Visible = Not preImpreso

        If Not preImpreso Then

            ' Widths are added to, not set, so a second load on the same instance widens the
            ' description again. The description always absorbs the transport columns.
            txtTitDescripcion.Width += txtTitTransporte.Width + txtTransporte.Width

            ' Grouped by category, the description starts at the barcode column. Otherwise, when
            ' not detailed, it takes over the ID column's width and position.
            If agruparRubro Then
                txtTitDescripcion.Style.BorderStyle.Left = BorderType.Solid
                txtTitDescripcion.Left = txtTitCodBar.Left
            Else
                If Not detallado Then
                    txtTitDescripcion.Width += txtTitID.Width
                    txtTitDescripcion.Left = txtTitID.Left
                End If
            End If

            ' The subtitle starts with the depot name, and the saved remito number is appended
            ' after it. An unmatched depot leaves the subtitle's existing value to be appended to.
            If deposito_id > 0 Then
                Dim dep As deposito = ClsEnumerados.Instancia.lst_Deposito.Find(Function(x) x.id = deposito_id)
                If dep IsNot Nothing Then
                    txtSubtitulo.Value = dep.nombre & vbNewLine
                End If
            End If

            If Remito.id > 0 Then
                txtSubtitulo.Value &= Remito.num_remito & vbNewLine
            End If

            txtCodBar.Style.BorderStyle.Default = BorderType.Solid
            txtID.Style.BorderStyle.Default = BorderType.Solid
            txtDescripcionDetalle.Style.BorderStyle.Default = BorderType.Solid
            txtCantidad.Style.BorderStyle.Default = BorderType.Solid

        End If

        ctbLineas.DataSource = getLst()

    End Sub

    ''' <summary>
    ''' Returns the key of a row's kit, or 0 for a row without a kit parent or when grouping by
    ''' category. The key is the kit's stock id when detailed, otherwise its producto_id.
    ''' </summary>
    Public Shared Function getIdComboPadre(ps As producto_stk) As Integer

        If agruparRubro Then
            Return 0
        Else
            Dim comboPadre As producto_stk = ps.vNpComboPadre
            If comboPadre IsNot Nothing AndAlso comboPadre.id > 0 Then
                Return IIf(detallado, comboPadre.id, comboPadre.producto_id)
            Else
                Return 0
            End If
        End If

    End Function

    ''' <summary>
    ''' Sort key for a line. A kit part gets its kit's barcode and id followed by its own, so "779
    ''' 15 880 40" follows the kit's own key "779 15 0 0".
    ''' </summary>
    Public Shared Function getCampoOrden(ps As producto_stk) As String

        If agruparRubro Then
            Return ps.Rubro.descripcion
        Else
            Dim comboPadre As producto_stk = ps.vNpComboPadre
            If comboPadre IsNot Nothing AndAlso comboPadre.id > 0 Then
                Return String.Format("{0} {1} {2} {3}", comboPadre.cod_bar, comboPadre.id, ps.cod_bar, ps.id)
            Else
                Return String.Format("{0} {1} 0 0", ps.cod_bar, ps.id)
            End If
        End If

    End Function

    ''' <summary>
    ''' First grouping key. Kit parts take their kit's key so they stay with it; other rows use
    ''' their own stock id when detailed or producto_id when not; category mode uses rubro_id.
    ''' </summary>
    Public Shared Function getGrupoId(ps As producto_stk) As Integer

        If agruparRubro Then
            Return ps.rubro_id
        Else
            Dim comboPadre As producto_stk = ps.vNpComboPadre
            If comboPadre IsNot Nothing AndAlso comboPadre.id > 0 Then
                If detallado Then
                    Return comboPadre.id
                Else
                    Return comboPadre.producto_id
                End If
            Else
                If detallado Then
                    Return ps.id
                Else
                    Return ps.producto_id
                End If
            End If
        End If

    End Function

    ''' <summary>
    ''' Second grouping key. It is 0 for top-level lines and the part's own id or producto_id for
    ''' kit parts, which lets getCantTotal count only top-level lines.
    ''' </summary>
    Public Shared Function getDetalleId(ps As producto_stk, idComboPadre As Integer) As Integer

        If agruparRubro Then
            Return 0
        Else
            If idComboPadre > 0 Then
                If detallado Then
                    Return ps.id
                Else
                    Return ps.producto_id
                End If
            Else
                Return 0
            End If
        End If

    End Function

    ''' <summary>
    ''' For a kit part, cant_padre is the kit quantity. Parts summing to 1 with a kit quantity of 3
    ''' print "3" before the description, formatted by CerosAIzq to width 4 with spaces.
    ''' </summary>
    Public Shared Function getDescripcion(lst As List(Of producto_stk), cant_padre As Integer) As String

        If agruparRubro Then
            Return lst.First.Rubro.descripcion
        Else
            If cant_padre > 0 Then
                Return FuncUtiles.CerosAIzq(lst.Sum(Function(x) x.cantidad) * cant_padre, 4, " ", True) & " " & lst.First.descripcion
            Else
                Return lst.First.descripcion
            End If
        End If

    End Function

    ''' <summary>
    ''' Rows are grouped on both keys and the kit flag, and quantities are summed. Two undetailed
    ''' rows of producto 7 without a kit become one line of their total, and a kit's barcode gets a
    ''' "+ " prefix.
    ''' </summary>
    Public Shared Function getLst() As IList
        Return (From ps In lstPS
                Select ps, esCombo = ps.v_EsCombo, idComboPadre = getIdComboPadre(ps)
                Group By grupo_id = getGrupoId(ps), detalle_id = getDetalleId(ps, idComboPadre), esCombo, idComboPadre
                Into Group
                Select grupo_id, detalle_id, idComboPadre, cantidad = Group.Sum(Function(x) x.ps.cantidad), cod_bar = If(esCombo, "+ ", "") & Group.First.ps.cod_bar, producto_stk_id = Group.First.ps.id,
                       descripcion = getDescripcion(Group.ToList.Select(Function(x) x.ps).ToList(), Group.First.ps.vNpComboPadre.cantidad), mostrar_codigo = Not agruparRubro, mostrar_id = detallado,
                       campo_orden = getCampoOrden(Group.First.ps)
                Order By campo_orden).ToList

    End Function

    ''' <summary>
    ''' Returns the running quantity through page nroPagina. With a body of 288 and lines of 45, six
    ''' lines fit per page, so page 1 sums the first six lines and page 2 the first twelve; kit
    ''' parts are left out.
    ''' </summary>
    Public Shared Function getCantTotal(nroPagina) As Integer
        Dim cant As Integer = 0
        If nroPagina > 0 Then
            Dim lst As IList = getLst()
            If lst IsNot Nothing Then
                Dim altoAcumulado As Single = 0
                Dim pagina As Integer = 1
                For Each dato In lst
                    ' A line that would overflow the body starts a new page before it is counted.
                    ' This mirrors the page breaks of a body that fits whole lines only.
                    If altoAcumulado + altoLinea > altoCuerpo Then
                        altoAcumulado = 0
                        pagina += 1
                    End If
                    altoAcumulado += altoLinea
                    If pagina > nroPagina Then Exit For
                    If dato.detalle_id = 0 Then cant += dato.cantidad
                Next
            End If
        End If
        Return cant
    End Function

    ''' <summary>
    ''' Work runs on a task while the calling thread pumps window messages, so the progress form
    ''' stays responsive. Source priority is depot, then saved remito, then saved invoice, then
    ''' saved pre-invoice.
    ''' </summary>
    Private Sub ProcesarConsulta()

        Dim tarea As New Task(Sub()

                                  ' An unsaved delivery note is built from the session branch and
                                  ' user and the current time. Its declared value is the explicit
                                  ' one if above 0; otherwise the pre-invoice total when Factura
                                  ' is Nothing or unsaved, else the invoice total. This runs before Factura
                                  ' and PreFactura are replaced below.
                                  If Remito Is Nothing OrElse Remito.id = 0 Then
                                      Remito = New remito
                                      Remito.fechahora = ClsMain.FechaHora
                                      Remito.entregado = ClsMain.FechaHora
                                      Remito.sucursal_origen_id = ClsVariablesSesion.Instancia.Sucursal.id
                                      Remito.usuario_id = ClsVariablesSesion.Instancia.Usuario.id
                                      Remito.observaciones = observaciones
                                      Remito.vTransporteAdic = transp
                                      If valorDeclarado > 0 Then
                                          Remito.vValorDeclaradoAdic = valorDeclarado
                                      ElseIf Factura Is Nothing OrElse Factura.id = 0 Then
                                          Remito.vValorDeclaradoAdic = PreFactura.v_Total
                                      Else
                                          Remito.vValorDeclaradoAdic = Factura.v_TotalFactura
                                      End If
                                  End If
                                  ' Placeholders with id 0 keep the later id checks from selecting
                                  ' an unsaved invoice or pre-invoice as the line source.
                                  If Factura Is Nothing OrElse Factura.id = 0 Then
                                      Factura = New factura
                                      Factura.fecha = ClsMain.FechaHoy
                                      Factura.sucursal_id = ClsVariablesSesion.Instancia.Sucursal.id
                                      Factura.observacion = observaciones
                                  End If
                                  If PreFactura Is Nothing OrElse PreFactura.id = 0 Then
                                      PreFactura = New prefactura
                                      PreFactura.fecha = ClsMain.FechaHoy
                                      PreFactura.sucursal_id = ClsVariablesSesion.Instancia.Sucursal.id
                                  End If

                                  ' A depot id overrides every document, so even a saved remito's
                                  ' own lines are ignored here.
                                  If deposito_id > 0 Then
                                      lstPS = producto_stk.FillListByParameters(Not detallado, "", "", "", "", "", 0, 0, deposito_id, True, 0, "", False, False, Nothing, "", 0, 0, Nothing, False, Nothing, False, Nothing, Date.MinValue, Date.MinValue, False, 0, False, 0D, Nothing, Nothing)
                                  Else
                                      If Remito IsNot Nothing AndAlso Remito.id > 0 Then
                                          With ClsVariablesSesion.Instancia
                                              lstPS = producto_stk.FillListByIds((From x In Remito.lst_RemitoLinea Select x.producto_stk_id).ToList, .getConn)
                                          End With

                                      Else

                                          If Factura IsNot Nothing AndAlso Factura.id > 0 Then
                                              Dim mlstPS As New List(Of producto_stk)

                                              If String.IsNullOrWhiteSpace(descLineaRemito) Then
                                                  Dim lstIds As List(Of Integer)

                                                  lstIds = (From x In Factura.lst_FacturaLinea
                                                            Where x.producto_stk_id > 0
                                                            Select x.producto_stk_id).ToList
                                                  ' Each stock row loaded by id stands for one unit,
                                                  ' so its quantity is set to 1 and getLst's sum
                                                  ' counts units per product.
                                                  If lstIds.Count > 0 Then
                                                      With ClsVariablesSesion.Instancia
                                                          lstPS = producto_stk.FillListByIds(lstIds, .getConn)
                                                      End With
                                                      For Each ps In lstPS
                                                          ps.cantidad = 1
                                                      Next
                                                  Else
                                                      lstPS = New List(Of producto_stk)
                                                  End If

                                                  ' Invoice lines with a product but no stock row
                                                  ' become unsaved rows. Their own description and
                                                  ' barcode are used when not blank, else the
                                                  ' product's. Convert.ToInt32 rounds halves to even,
                                                  ' so 2.5 becomes 2.
                                                  For Each fl As factura_linea In From x In Factura.lst_FacturaLinea
                                                                                  Where x.producto_stk_id = 0 AndAlso x.producto_id > 0
                                                      Dim ps As New producto_stk
                                                      ps.producto_id = fl.producto_id
                                                      ps.descripcion = If(String.IsNullOrWhiteSpace(fl.descripcion), fl.Producto.descripcion, fl.descripcion)
                                                      ps.cod_bar = If(String.IsNullOrWhiteSpace(fl.cod_bar), fl.Producto.cod_bar, fl.cod_bar)
                                                      ps.cantidad = Convert.ToInt32(fl.cantidad)
                                                      lstPS.Add(ps)
                                                  Next
                                              Else
                                                  ' A free-text line replaces every invoice line, and
                                                  ' its quantity is cantLineaRemito.
                                                  Dim pstk As New producto_stk
                                                  mlstPS.Clear()
                                                  pstk.descripcion = descLineaRemito
                                                  pstk.cantidad = cantLineaRemito
                                                  mlstPS.Add(pstk)
                                                  lstPS = mlstPS
                                              End If

                                          Else

                                              ' Same construction as the invoice branch, applied
                                              ' to pre-invoice lines. With no saved document at
                                              ' all, lstPS keeps its current contents.
                                              If PreFactura IsNot Nothing AndAlso PreFactura.id > 0 Then

                                                  Dim mlstPS As New List(Of producto_stk)

                                                  If String.IsNullOrWhiteSpace(descLineaRemito) Then
                                                      Dim lstIds As List(Of Integer)

                                                      lstIds = (From x In PreFactura.lst_PrefacturaLinea
                                                                Where x.producto_stk_id > 0
                                                                Select x.producto_stk_id).ToList
                                                      If lstIds.Count > 0 Then
                                                          With ClsVariablesSesion.Instancia
                                                              lstPS = producto_stk.FillListByIds(lstIds, .getConn)
                                                          End With
                                                          For Each ps In lstPS
                                                              ps.cantidad = 1
                                                          Next
                                                      Else
                                                          lstPS = New List(Of producto_stk)
                                                      End If

                                                      For Each fl As prefactura_linea In From x In PreFactura.lst_PrefacturaLinea
                                                                                         Where x.producto_stk_id = 0 AndAlso x.producto_id > 0
                                                          Dim ps As New producto_stk
                                                          ps.producto_id = fl.producto_id
                                                          ps.descripcion = If(String.IsNullOrWhiteSpace(fl.descripcion), fl.Producto.descripcion, fl.descripcion)
                                                          ps.cod_bar = If(String.IsNullOrWhiteSpace(fl.cod_bar), fl.Producto.cod_bar, fl.cod_bar)
                                                          ps.cantidad = Convert.ToInt32(fl.cantidad)
                                                          lstPS.Add(ps)
                                                      Next
                                                  Else
                                                      Dim pstk As New producto_stk
                                                      mlstPS.Clear()
                                                      pstk.descripcion = descLineaRemito
                                                      pstk.cantidad = cantLineaRemito
                                                      mlstPS.Add(pstk)
                                                      lstPS = mlstPS
                                                  End If

                                              End If
                                          End If

                                      End If
                                  End If

                                  ' Kit expansion. Each kit's conversion rows name the kit (alta)
                                  ' and its parts (baja). Each part is loaded, set to quantity 1,
                                  ' linked to its kit through vNpComboPadre and appended as its
                                  ' own line. This is skipped when grouping by category, where
                                  ' detalle_id is always 0 and parts would add to the totals.
                                  ' The parts that an earlier load appended to the shared lstPS are taken out first.
                                  lstPS.RemoveAll(Function(x) lstPSCDetalleCombo.Exists(Function(psc) psc.Producto_stk_baja Is x))
                                  ' Reset after the removal above, so it only ever holds the
                                  ' conversions from this load.
                                  lstPSCDetalleCombo = New List(Of producto_stk_conversion)
                                  If Not agruparRubro Then
                                      ' Only saved kit rows can have conversion rows. Ids are made
                                      ' distinct so each kit's conversions are fetched once.
                                      Dim lstIds = (From ps In lstPS
                                                    Where ps.v_EsCombo
                                                    Select ps.id).Distinct.ToList
                                      lstPSCDetalleCombo.AddRange((From psc In producto_stk_conversion.FillListByProducto_stk_alta_ids(lstIds, ClsVariablesSesion.Instancia.getConn).ToList Select psc))

                                      Dim lstIdsBaja = (From x In lstPSCDetalleCombo
                                                        Select x.producto_stk_baja_id).Distinct.ToList
                                      ' All parts come from one query by distinct id and are then
                                      ' matched to each conversion row by producto_stk_baja_id.
                                      Dim lstPS_Baja = producto_stk.FillListByIds(lstIdsBaja, ClsVariablesSesion.Instancia.getConn)
                                      For Each psc In lstPSCDetalleCombo
                                          psc.Producto_stk_baja = lstPS_Baja.Find(Function(x) x.id = psc.producto_stk_baja_id)
                                          psc.Producto_stk_baja.cantidad = 1
                                          ' The kit is looked up among the rows already in lstPS,
                                          ' so each part points at the same object getLst groups.
                                          ' Its quantity then feeds getDescripcion.
                                          psc.Producto_stk_alta = lstPS.Find(Function(x) x.id = psc.producto_stk_alta_id)
                                          psc.Producto_stk_baja.vNpComboPadre = psc.Producto_stk_alta
                                          lstPS.Add(psc.Producto_stk_baja)
                                      Next
                                  End If

                              End Sub)

        tarea.Start()

        ' The loop ends only on RanToCompletion. A fault is rethrown as the task's
        ' AggregateException, which the private CargarDatos catches to close the progress form.
        While tarea.Status <> TaskStatus.RanToCompletion
            Application.DoEvents()
            If tarea.IsFaulted Then Throw tarea.Exception
        End While

    End Sub

    ''' <summary>
    ''' Recomputed for each detail item from the page size, header, footer and margins. The last
    ''' four are multiplied by 10 and the result is rounded to Integer.
    ''' </summary>
    Private Sub detail_ItemDataBinding(sender As Object, e As EventArgs) Handles detail.ItemDataBinding

        '17cm de altura
        altoCuerpo = CType(PageSettings.PaperSize.Height.Value - pageHeaderSection1.Height.Value * 10 - pageFooterSection1.Height.Value * 10 - PageSettings.Margins.Top.Value * 10 - _
                           PageSettings.Margins.Bottom.Value * 10, Integer)

        ' Line height is taken on the same ×10 scale as the body, so getCantTotal's lines-per-page
        ' count matches the page layout.
        altoLinea = txtDescripcionDetalle.Height.Value * 10

    End Sub
End Class
