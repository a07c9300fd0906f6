' Builds the choices and default values for this report's parameters from a list of debt rows, and
' sets which fields fill its two pivot columns. Deuda is one debt row; on first access it loads
' its invoice process and its entity, so the queries in CargarParametros that reach the invoice,
' seller or locality may hit the database once per row. CargarParametros fills each parameter's
' available values with Orden pairs or query results and preselects defaults. ArmarPivot1y2 then
' reads the two grouping parameters and shows, in the pivot text boxes, the dimensions those
' groupings leave out. Option Compare Text makes the string matches in this file, such as the
' Select Case branches, ignore case.
Option Compare Text

Imports Telerik.Reporting
Imports modEntities

Partial Public Class rptClienteAFIP
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' ArmarPivot1y2 sets each pivot pair, a title text and a value expression, together; an empty
    ''' pair shows nothing in that column.
    ''' </summary>
    Friend WithEvents txtTituloPivot1 As Telerik.Reporting.TextBox
    Friend WithEvents txtPivot1 As Telerik.Reporting.TextBox
    Friend WithEvents txtTituloPivot2 As Telerik.Reporting.TextBox
    Friend WithEvents txtPivot2 As Telerik.Reporting.TextBox

    Partial Private Class Deuda
        ''' <summary>
        ''' Plain row of debt data; the two properties below it load related objects from the
        ''' session connection on demand.
        ''' </summary>
        Public Property procesoId_deLaFactura As Integer
        Public Property entidad_id As Integer
        Public Property cobrado As Integer
        Public Property cuotas As Integer
        Public Property convenio As String
        Public Property debe As Decimal
        Public Property haber As Decimal
        Public Property importe As Decimal
        Public Property vencimiento As Date
        Public Property fechahora As Date
        Public Property venc_cuota As Date
        Public Property imp_cuota As Decimal
        Public Property iva As Decimal
        Public Property porcentaje As Decimal

        Private _ProcesoDeLaFactura As proceso
        ''' <summary>
        ''' Lazy getter: on the first read it creates a proceso and fills it only when
        ''' procesoId_deLaFactura is positive. With an id of 0 or less, an empty proceso is cached
        ''' and returned. Changing the id afterwards does not reload it, because the cached object
        ''' stays until the setter replaces it; setting Nothing makes the next read build and fill a
        ''' new one.
        ''' </summary>
        Public Property ProcesoDeLaFactura As proceso
            Get
                If _ProcesoDeLaFactura Is Nothing Then
                    _ProcesoDeLaFactura = New proceso
                    If Me.procesoId_deLaFactura > 0 Then
                        _ProcesoDeLaFactura.FillByproceso(Me.procesoId_deLaFactura, ClsVariablesSesion.Instancia.getConn)
                    End If
                End If
                Return _ProcesoDeLaFactura
            End Get
            Set(value As proceso)
                _ProcesoDeLaFactura = value
            End Set
        End Property

        Private _Entidad As entidad
        ''' <summary>
        ''' Same lazy pattern as ProcesoDeLaFactura: it fills from entidad_id only when the id is
        ''' positive and caches the result, even an empty entity.
        ''' </summary>
        Public Property Entidad As entidad
            Get
                If _Entidad Is Nothing Then
                    _Entidad = New entidad
                    If Me.entidad_id > 0 Then
                        _Entidad.FillByEntidad(Me.entidad_id, ClsVariablesSesion.Instancia.getConn)
                    End If
                End If
                Return _Entidad
            End Get
            Set(value As entidad)
                _Entidad = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Value/text pair bound to parameter lists: id is the ValueMember and valor the DisplayMember.
    ''' </summary>
    Private Class Orden
        Public Property id As String
        Public Property valor As String
        ''' <summary>
        ''' Takes Object arguments and assigns them to String properties, so each argument is
        ''' converted to text on assignment.
        ''' </summary>
        Public Sub New(_id As Object, _valor As Object)
            id = _id
            valor = _valor
        End Sub
    End Class

    ''' <summary>
    ''' Reads both groupings from ReportParameters, not from its arguments, and puts in the pivot
    ''' columns the dimensions (convenio, localidad, vendedor) that neither grouping covers.
    ''' Example: Agrupacion1 = idVendedor and Agrupacion2 = idLocalidad leave only convenio, so
    ''' pivot 1 shows "Convenio" and pivot 2 is cleared. A pair that matches no branch leaves the
    ''' text boxes as they were.
    ''' </summary>
    Private Sub ArmarPivot1y2(agrupacion1 As String, arupacion2 As String)

        Select Case Me.ReportParameters("Agrupacion1").Value
            Case "idVendedor"

                Select Case Me.ReportParameters("Agrupacion2").Value
                    Case "idVendedor"
                        ' Values starting with "=" are report expressions that bind the text box
                        ' to the named data field; plain values are literal titles.
                        Me.txtTituloPivot1.Value = "Localidad"
                        Me.txtPivot1.Value = "=localidad"
                        Me.txtTituloPivot2.Value = "Convenio"
                        Me.txtPivot2.Value = "=convenio"
                    Case "idLocalidad"
                        Me.txtTituloPivot1.Value = "Convenio"
                        Me.txtPivot1.Value = "=convenio"
                        Me.txtPivot2.Value = ""
                        Me.txtTituloPivot2.Value = ""

                    Case "idConvenio"
                        Me.txtTituloPivot1.Value = "Localidad"
                        Me.txtPivot1.Value = "=localidad"
                        Me.txtPivot2.Value = ""
                        Me.txtTituloPivot2.Value = ""

                    Case "idNinguna"
                        Me.txtTituloPivot1.Value = "Convenio"
                        Me.txtPivot1.Value = "=convenio"
                        Me.txtTituloPivot2.Value = "Localidad"
                        Me.txtPivot2.Value = "=localidad"

                End Select

            Case "idLocalidad"

                Select Case Me.ReportParameters("Agrupacion2").Value
                    Case "idVendedor"
                        Me.txtTituloPivot1.Value = "Convenio"
                        Me.txtPivot1.Value = "=convenio"
                        Me.txtTituloPivot2.Value = ""
                        Me.txtPivot2.Value = ""

                    Case "idConvenio"
                        Me.txtTituloPivot1.Value = "Vendedor"
                        Me.txtPivot1.Value = "=vendedor"
                        Me.txtTituloPivot2.Value = ""
                        Me.txtPivot2.Value = ""

                    Case "idLocalidad"
                        Me.txtTituloPivot1.Value = "Vendedor"
                        Me.txtPivot1.Value = "=vendedor"
                        Me.txtTituloPivot2.Value = "Convenio"
                        Me.txtPivot2.Value = "=convenio"

                    Case "idNinguna"
                        Me.txtTituloPivot1.Value = "Convenio"
                        Me.txtPivot1.Value = "=convenio"
                        Me.txtTituloPivot2.Value = "Vendedor"
                        Me.txtPivot2.Value = "=vendedor"

                End Select

            Case "idConvenio"

                Select Case Me.ReportParameters("Agrupacion2").Value
                    Case "idVendedor"
                        Me.txtTituloPivot1.Value = "Localidad"
                        Me.txtPivot1.Value = "=localidad"
                        Me.txtTituloPivot2.Value = ""
                        Me.txtPivot2.Value = ""

                    Case "idLocalidad"
                        Me.txtTituloPivot1.Value = "Vendedor"
                        Me.txtPivot1.Value = "=vendedor"
                        Me.txtTituloPivot2.Value = ""
                        Me.txtPivot2.Value = ""

                    ' Both groupings equal, so two dimensions remain and both pivot columns are
                    ' used.
                    Case "idConvenio" '"no deberia darse"
                        Me.txtTituloPivot1.Value = "Localidad"
                        Me.txtPivot1.Value = "=localidad"
                        Me.txtTituloPivot2.Value = "Vendedor"
                        Me.txtPivot2.Value = "=vendedor"

                    Case "idNinguna"
                        Me.txtTituloPivot1.Value = "Vendedor"
                        Me.txtPivot1.Value = "=vendedor"
                        Me.txtTituloPivot2.Value = "Localidad"
                        Me.txtPivot2.Value = "=localidad"

                End Select

            Case "idNinguna"

                Select Case Me.ReportParameters("Agrupacion2").Value
                    Case "idVendedor"
                        Me.txtTituloPivot1.Value = "Localidad"
                        Me.txtPivot1.Value = "=localidad"
                        Me.txtTituloPivot2.Value = "Convenio"
                        Me.txtPivot2.Value = "=convenio"

                    Case "idLocalidad"
                        Me.txtTituloPivot1.Value = "Vendedor"
                        Me.txtPivot1.Value = "=vendedor"
                        Me.txtTituloPivot2.Value = "Convenio"
                        Me.txtPivot2.Value = "=convenio"

                    Case "idConvenio"
                        Me.txtTituloPivot1.Value = "Localidad"
                        Me.txtPivot1.Value = "=localidad"
                        Me.txtTituloPivot2.Value = "Vendedor"
                        Me.txtPivot2.Value = "=vendedor"

                    Case "idNinguna" 'no deberia darse
                        Me.txtTituloPivot1.Value = "Vendedor"
                        Me.txtPivot1.Value = "=vendedor"
                        Me.txtTituloPivot2.Value = "Localidad"
                        Me.txtPivot2.Value = "=localidad"

                End Select

        End Select

    End Sub

    ''' <summary>
    ''' Fills every parameter's choices and defaults. lstAgrupacion1 and lstAgrupacion2 are appended
    ''' to, not cleared, so a second call would list each grouping option twice. Every query over
    ''' lstDeudores touches the lazy properties of Deuda and may load data for rows not yet read.
    ''' </summary>
    Private Sub CargarParametros()

        'Agrupación 1
        lstAgrupacion1.Add(New Orden("idNinguna", "Ninguna"))
        ' The id strings here are the values ArmarPivot1y2 compares against.
        lstAgrupacion1.Add(New Orden("idConvenio", "Convenio"))
        lstAgrupacion1.Add(New Orden("idLocalidad", "Localidad"))
        lstAgrupacion1.Add(New Orden("idVendedor", "Vendedor"))
        With Me.Crosstab1.Report.ReportParameters("Agrupacion1").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstAgrupacion1
        End With
        ' Default first grouping is by seller; together with the default below, ArmarPivot1y2
        ' shows only convenio.
        Me.Crosstab1.Report.ReportParameters("Agrupacion1").Value = "idVendedor"

        'pto vta
        Dim lstPtos_Vta = (From d In lstDeudores
                           Group By pto_vta_id = d.ProcesoDeLaFactura.Factura.pto_vta_id Into Group
                           Select Group.First.ProcesoDeLaFactura.Factura.Pto_vta).ToList()
        ' The query groups the debts by their invoice's point of sale and keeps the first row's
        ' pto_vta object, so each point of sale is offered once.
        With Me.ReportParameters("parPtoVta").AvailableValues
            .DisplayMember = "vDescripcionNro"
            .ValueMember = "id"
            .DataSource = lstPtos_Vta
        End With
        ' Preselects every listed point of sale, so the report starts unfiltered by this
        ' parameter.
        Me.ReportParameters("parPtoVta").Value = (From e As pto_vta In lstPtos_Vta Select e.id).ToList()


        'Agrupación 2
        lstAgrupacion2.Add(New Orden("idNinguna", "Ninguna"))
        ' Same options as the first grouping, so both parameters can take the same value, a case
        ' ArmarPivot1y2 handles.
        lstAgrupacion2.Add(New Orden("idConvenio", "Convenio"))
        lstAgrupacion2.Add(New Orden("idLocalidad", "Localidad"))
        lstAgrupacion2.Add(New Orden("idVendedor", "Vendedor"))
        With Me.Crosstab1.Report.ReportParameters("Agrupacion2").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstAgrupacion2
        End With
        ' Default second grouping is by locality.
        Me.Crosstab1.Report.ReportParameters("Agrupacion2").Value = "idLocalidad"


        'Ordenado
        Dim lstCriterio1 As New List(Of Orden)
        ' Each id names a sort key and valor its caption; the default below sorts by last
        ' installment due date.
        lstCriterio1.Add(New Orden("fechaVenta", "Venta"))
        lstCriterio1.Add(New Orden("fechaVencimiento", "Ultima Cuota"))
        lstCriterio1.Add(New Orden("fechaLiquidacion", "Liquidación"))
        lstCriterio1.Add(New Orden("importeTotal", "Importe Total"))
        lstCriterio1.Add(New Orden("importeCuota", "Importe Cuota"))
        lstCriterio1.Add(New Orden("folio", "Folio"))
        lstCriterio1.Add(New Orden("cliente", "Cliente"))

        With Me.Crosstab1.Report.ReportParameters("SortColumn").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstCriterio1
        End With
        Me.Crosstab1.Report.ReportParameters("SortColumn").Value = "fechaVencimiento"


        Dim lstCriterio2 As New List(Of Orden)
        ' Sort direction: "1" is ascending, "2" descending, stored as text like the other Orden
        ' ids.
        lstCriterio2.Add(New Orden("1", "Ascendente"))
        lstCriterio2.Add(New Orden("2", "Descendente"))

        With Me.Crosstab1.Report.ReportParameters("Criterio").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstCriterio2
        End With
        ' Defaults to ascending.
        Me.Crosstab1.Report.ReportParameters("Criterio").Value = "1"

        ' Sellers come from each debt's invoice user, sorted by ApeyNom; Distinct here uses the
        ' equality of the Usuario type itself.
        With Me.Crosstab1.Report.ReportParameters("Vendedor").AvailableValues
            .DisplayMember = "ApeyNom"
            .ValueMember = "id"
            .DataSource = (From d As Deuda In lstDeudores
                           Select d.ProcesoDeLaFactura.Factura.Usuario).Distinct.OrderBy(Function(Usuario) Usuario.ApeyNom).ToList
        End With
        ' Selects every seller id that appears, so by default no seller is filtered out.
        Me.Crosstab1.Report.ReportParameters("Vendedor").Value = (From d As Deuda In lstDeudores
                                                                                                                Select d.ProcesoDeLaFactura.Factura.Usuario.id).Distinct.ToArray

        ' Anonymous type with Key fields, so Distinct compares by those fields and each convenio
        ' text appears once; the convenio text also serves as its own id.
        With Me.Crosstab1.Report.ReportParameters("Convenio").AvailableValues
            .DisplayMember = "convenio"
            .ValueMember = "id"
            .DataSource = (From d As Deuda In lstDeudores
                           Select New With {Key .convenio = d.convenio, Key .id = d.convenio}
                               ).Distinct.OrderBy(Function(a) a.convenio).ToList
        End With
        ' Default selection is every distinct convenio present in the debts.
        Me.Crosstab1.Report.ReportParameters("Convenio").Value = (From d As Deuda In lstDeudores
                                                                                                                Select d.convenio).Distinct.ToArray

        ' Each locality is keyed by both name and localidad_id, so rows sharing an id and name
        ' collapse into one entry, sorted by name.
        With Me.Crosstab1.Report.ReportParameters("Localidad").AvailableValues
            .DisplayMember = "localidad"
            .ValueMember = "id"
            .DataSource = (From d As Deuda In lstDeudores
                           Select New With {Key .localidad = d.Entidad.Localidad.nombre, Key .id = d.Entidad.localidad_id}
                               ).Distinct.OrderBy(Function(a) a.localidad).ToList

        End With
        ' Preselects every distinct localidad_id found, matching the ids offered above.
        Me.Crosstab1.Report.ReportParameters("Localidad").Value = (From d As Deuda In lstDeudores
                                                                                                                Select d.Entidad.localidad_id).Distinct.ToArray

    End Sub

End Class
