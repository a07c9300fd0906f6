' Fills the report's parameter pickers with choice lists and default values drawn from in-memory
' enumerations and session data, so the report opens with a usable filter set. The mayorista and
' minorista flags decide which parameters are visible and what their defaults are. A system
' setting, compared with the user's access level, decides whether the wholesale price sort option
' appears. Option Compare Text makes the = and <> string checks in the filters below
' case-insensitive. If there are no active price lists, the price list parameter is hidden and
' inicio is cleared at the end.
Option Compare Text

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities
Imports modFunciones

Partial Public Class rptPrecioProductos
    Inherits Telerik.Reporting.Report


    Private Sub CargarParametros()
        Dim dataBD As New FiltroDeposito

        'Ordenamiento
        Dim lstparOrden As New List(Of Orden)
        Dim lstparMostrarColumna As New List(Of OcultarColumna)
        Dim lstparCriterioOrden As New List(Of Orden)
        Dim lstparPropiedades As New List(Of Orden)
        Dim lstparNotaPedido As New List(Of OcultarColumna)

        'Validacion de acceso en base a parametros del sistema
        Dim acceso_minimo_para_ver_precio_mayorista As Integer

        ' Fallback threshold, kept whenever the stored setting is not numeric.
        acceso_minimo_para_ver_precio_mayorista = 3
        ' Reads the setting for the session's branch, passing "3" as its default and a description
        ' text along with it.
        Dim valor As String = parametro.GetValor("NIVEL_ACCESO_PARA_VER_PRECIO_MAYORISTA", "3", "Número correspondiente al nivel de acceso de usuario a partir del cual se puede ver el precio mayorista" _
                                , ClsVariablesSesion.Instancia.Sucursal.id)
        If (IsNumeric(valor)) Then
            ' Numeric text such as "2" is converted implicitly to the Integer threshold.
            acceso_minimo_para_ver_precio_mayorista = valor
        End If

        If mayorista = True AndAlso minorista = True Then
            ' A lower acceso number passes the check: with a threshold of 3, a user with acceso 2
            ' gets the wholesale price sort and the column toggle, and a user with acceso 4 gets
            ' neither.
            If ClsVariablesSesion.Instancia.Usuario.acceso <= acceso_minimo_para_ver_precio_mayorista Then
                lstparOrden.Add(New Orden("precioMayorista", "Precio Mayorista"))
                Me.Crosstab1.Report.ReportParameters("OcultarColumna").Visible = True
            End If
        End If
        lstparOrden.Add(New Orden("precioActual", "Precio Actual"))

        lstparOrden.Add(New Orden("codigoBarra", "Código Barra"))
        lstparOrden.Add(New Orden("descripcion", "Producto"))

        lstparOrden.Add(New Orden("marca", "Marca"))

        With Me.Crosstab1.Report.ReportParameters("SortColumn").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            ' The options are ordered by their display text, not by insertion order. The default
            ' sort set below, "descripcion", is one of the ids that are always added.
            .DataSource = lstparOrden.Distinct.OrderBy(Function(a) a.valor).ToList
        End With
        Me.Crosstab1.Report.ReportParameters("SortColumn").Value = "descripcion"

        ' True means show and False means hide, so the boolean assigned to OcultarColumna later
        ' picks one of these entries.
        lstparMostrarColumna.Add(New OcultarColumna(True, "Mostrar"))
        lstparMostrarColumna.Add(New OcultarColumna(False, "Ocultar"))

        With Me.Crosstab1.Report.ReportParameters("OcultarColumna").AvailableValues
            .DisplayMember = "Valor"
            .ValueMember = "id"
            .DataSource = lstparMostrarColumna
        End With


        Dim lstStock As New List(Of FuncUtiles.datoEntero)
        lstStock.Add(New FuncUtiles.datoEntero(0, "Todos"))
        lstStock.Add(New FuncUtiles.datoEntero(1, "Con stock"))

        With Me.Crosstab1.Report.ReportParameters("Productos").AvailableValues
            .DisplayMember = "Valor"
            .ValueMember = "id"
            .DataSource = lstStock
        End With
        Me.Crosstab1.Report.ReportParameters("Productos").Value = 0


        If minorista = True AndAlso mayorista = True Then
            ' When both modes are active, the optional column starts hidden, even though users
            ' with enough access can see its toggle.
            Me.Report.ReportParameters("OcultarColumna").Value = False
            Me.Crosstab1.Report.ReportParameters("Productos").Visible = False

        Else
            ' In wholesale-only mode this is True ("Mostrar"). In retail-only mode it is False.
            Me.Report.ReportParameters("OcultarColumna").Value = mayorista
        End If


        ' This condition is true whenever minorista is set, so in the both-modes case it makes
        ' Productos visible again after the hide just above. Only wholesale-only mode leaves
        ' Productos at its designer visibility.
        If mayorista = False OrElse minorista = True Then
            Me.Crosstab1.Report.ReportParameters("Productos").Visible = True
        End If


        lstparCriterioOrden.Add(New Orden("1", "Ascendente"))
        lstparCriterioOrden.Add(New Orden("2", "Descendente"))

        With Me.Crosstab1.Report.ReportParameters("Criterio").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstparCriterioOrden
        End With
        ' Defaults the sort direction to "1", which is the Ascendente entry.
        Me.Crosstab1.Report.ReportParameters("Criterio").Value = "1"

        'MOSTRAR / OCULTAR COLUMNA NOTA PEDIDO
        lstparNotaPedido.Add(New OcultarColumna(True, "Mostrar"))
        lstparNotaPedido.Add(New OcultarColumna(False, "Ocultar"))

        With Me.Crosstab1.Report.ReportParameters("NotaPedido").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstparNotaPedido
        End With
        Me.Report.ReportParameters("NotaPedido").Value = False
        ' Order notes start hidden in the data and the picker appears only when mayorista is set.
        Me.Report.ReportParameters("NotaPedido").Visible = mayorista


        'DESCUENTO
        lstparPropiedades.Add(New Orden("1", "SI"))
        lstparPropiedades.Add(New Orden("2", "NO"))
        With Me.Crosstab1.Report.ReportParameters("Propiedades").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstparPropiedades
        End With
        ' Defaults to "1", the SI entry of the list labelled as discount.
        Me.Crosstab1.Report.ReportParameters("Propiedades").Value = "1"


        If mayorista = True AndAlso minorista = False Then
            'PRODUCTOS SOLO MAYOR
            Me.Crosstab1.Report.ReportParameters("CantStock").Value = 10
            ' In wholesale-only mode the stock quantity filter starts at 10 and can be edited.
            ' Otherwise it is hidden and forced to 0.
            Me.Crosstab1.Report.ReportParameters("CantStock").Visible = True
        Else
            Me.Crosstab1.Report.ReportParameters("CantStock").Visible = False
            Me.Crosstab1.Report.ReportParameters("CantStock").Value = 0
        End If







        With Me.Crosstab1.Report.ReportParameters("Marca").AvailableValues
            .DisplayMember = "marca"
            .ValueMember = "id"
            ' Each entry is projected to an id and a description so the picker can bind to the
            ' "marca" display member. Entries are sorted by name.
            .DataSource = ClsEnumerados.Instancia.lstMarca.Select(Function(m) New With {Key .id = m.id, Key .marca = m.descripcion}).OrderBy(Function(a) a.marca).ToList
        End With
        ' Every brand id is preselected, so the report is unfiltered by brand by default.
        Me.Report.ReportParameters("Marca").Value = ClsEnumerados.Instancia.lstMarca.Select(Function(m) m.id).Distinct.ToArray


        ' Keeps depots flagged "1" for seleccionar_mayorista that are not in row state "D". This
        ' list becomes the default depot selection and is stored on dataBD before buscarSector is
        ' used.
        dataBD.lstDeposito = ClsEnumerados.Instancia.lst_Deposito.FindAll(Function(x) x.getAdicional("seleccionar_mayorista") = "1" And x.EstadoFila <> "D")
        If mayorista = True AndAlso minorista = False Then
            With Me.Crosstab1.Report.ReportParameters("Sector").AvailableValues
                .DisplayMember = "nombre"
                .ValueMember = "id"
                .DataSource = ClsEnumerados.Instancia.lst_Sector.FindAll(Function(x) x.sucursal_id = ClsVariablesSesion.Instancia.Sucursal.id AndAlso x.EstadoFila <> "D").ToList
            End With

            ' The default sectors are those accepted by dataBD.buscarSector. The choice list, by
            ' contrast, shows every sector of the session branch that is not in row state "D".
            Me.Report.ReportParameters("Sector").Value = ClsEnumerados.Instancia.lst_Sector.FindAll(AddressOf dataBD.buscarSector).Select(Function(s) s.id).ToList
            Me.Crosstab1.Report.ReportParameters("Sector").Visible = True
        Else
            Me.Crosstab1.Report.ReportParameters("Sector").Visible = False
            ' When the parameter is hidden it may stay null, so the report can run without a
            ' sector selection.
            Me.Crosstab1.Report.ReportParameters("Sector").AllowNull = True
        End If

        If mayorista = True AndAlso minorista = False Then
            With Me.Crosstab1.Report.ReportParameters("Deposito").AvailableValues
                .DisplayMember = "nombre"
                .ValueMember = "id"
                ' Each choice also carries sector_id alongside the id and the name.
                .DataSource = ClsEnumerados.Instancia.lst_Deposito.FindAll(Function(x) x.EstadoFila <> "D").Select(Function(d) New With {Key d.id, Key d.nombre, Key d.sector_id}).ToList
            End With
            Me.Crosstab1.Report.ReportParameters("Deposito").Visible = True
            Me.Report.ReportParameters("Deposito").Value = dataBD.lstDeposito.Select(Function(d) d.id)
        Else
            Me.Crosstab1.Report.ReportParameters("Deposito").Visible = False
            Me.Crosstab1.Report.ReportParameters("Deposito").AllowNull = True
        End If

        'RUBROS
        With Me.Crosstab1.Report.ReportParameters("Rubro").AvailableValues
            .DisplayMember = "rubro"
            .ValueMember = "id"
            ' The display value is the rubro's parent-path name. Because the anonymous type uses
            ' Key fields, Distinct removes entries whose id and name are both equal.
            .DataSource = ClsEnumerados.Instancia.lst_Rubro.Select(Function(r) New With {Key .id = r.id, Key .rubro = r.v_NombreRubrosPadres}).Distinct.OrderBy(Function(a) a.rubro).ToList
        End With
        ' Every rubro id is preselected by default.
        Me.Report.ReportParameters("Rubro").Value = ClsEnumerados.Instancia.lst_Rubro.Select(Function(r) r.id).Distinct.ToArray

        '---LISTA PRECIO
        If ClsEnumerados.Instancia.lstListaPrecioActivas.Any Then
            With Me.Crosstab1.Report.ReportParameters("ListaDePrecio").AvailableValues
                .DisplayMember = "listaprecio"
                .ValueMember = "id"
                .DataSource = ClsEnumerados.Instancia.lstListaPrecioActivas.Select(Function(lp) New With {Key .id = lp.id, Key .listaprecio = lp.nombre}).Distinct.OrderBy(Function(a) a.listaprecio).ToList
            End With
            ' All active price lists are preselected. Distinct removes repeated ids.
            Me.Report.ReportParameters("ListaDePrecio").Value = ClsEnumerados.Instancia.lstListaPrecioActivas.Select(Function(lp) lp.id).Distinct.ToArray
        Else
            Me.Crosstab1.Report.ReportParameters("ListaDePrecio").Visible = False
            ' With no lists to choose from, the hidden parameter must accept blank and null values
            ' or it could not be left empty.
            Me.Crosstab1.Report.ReportParameters("ListaDePrecio").AllowBlank = True
            Me.Crosstab1.Report.ReportParameters("ListaDePrecio").AllowNull = True
        End If

        Dim lstagrupacion As New List(Of Object)
        lstagrupacion.Add(New FuncUtiles.datoCadena("MARCA", "Marca"))
        lstagrupacion.Add(New FuncUtiles.datoCadena("RUBRO", "Rubro"))
        With Me.Crosstab1.Report.ReportParameters("Agrupacion").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstagrupacion
        End With
        ' Grouping defaults to rubro rather than brand.
        Me.Report.ReportParameters("Agrupacion").Value = "RUBRO"

        If Not ClsEnumerados.Instancia.lstListaPrecioActivas.Any Then
            ' Cleared only when there is no active price list, matching the branch above that hid
            ' the price list parameter.
            inicio = False
        End If
    End Sub
End Class
