' Sets up the parameters and pivot columns of a Telerik report that lists debts, using the debts
' in lstDeudores. CargarParametros fills each parameter's dropdown with values from those debts,
' or from fixed Orden id/label pairs, and preselects defaults, so lstDeudores must already hold
' the debts when it runs. ArmarPivot1y2 reads the two grouping parameters and decides which of
' vendedor, localidad and convenio are shown as the two pivot columns. Deuda is one debt row whose
' related proceso and entidad load from the database on first access. Option Compare Text makes
' the string comparisons in this file ignore case.
Option Compare Text

Partial Public Class rptClienteAFIP
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Pairs a value with the text the user sees, so lists of Orden can feed a report parameter's
    ''' AvailableValues through ValueMember "id" and DisplayMember "valor".
    ''' </summary>
    Private Class Orden
        Private _id As String
        Public Property id() As String
            Get
                Return _id
            End Get
            Set(ByVal value As String)
                _id = value
            End Set
        End Property
        Private _valor As String
        Public Property valor() As String
            Get
                Return _valor
            End Get
            Set(ByVal value As String)
                _valor = value
            End Set
        End Property
        ''' <summary>
        ''' The parameters have the same names as the backing fields and hide them here, so the two
        ''' assignments set the properties from the arguments. Object arguments are converted to
        ''' String when assigned.
        ''' </summary>
        Public Sub New(ByVal _id As Object, ByVal _valor As Object)
            id = _id
            valor = _valor
        End Sub
    End Class

    ''' <summary>
    ''' Fills the two pivot columns with the grouping fields the user did not pick. For example,
    ''' Agrupacion1 "idVendedor" with Agrupacion2 "idLocalidad" leaves only convenio for pivot 1 and
    ''' clears pivot 2. Picking the same field twice, or "idNinguna" as the second, shows the other
    ''' two fields.
    ''' </summary>
    Private Sub ArmarPivot1y2(ByVal agrupacion1 As String, ByVal arupacion2 As String)
        If (ReportParameters("Agrupacion1").Value = "idVendedor") Then
            If (ReportParameters("Agrupacion2").Value = "idVendedor") Then
                txtTituloPivot1.Value = "Localidad"
                ' A value that starts with "=" is a Telerik expression, so the textbox shows the
                ' row's localidad field, not the literal text.
                txtPivot1.Value = "=localidad"
                txtTituloPivot2.Value = "Convenio"
                txtPivot2.Value = "=convenio"
            ElseIf (ReportParameters("Agrupacion2").Value = "idLocalidad") Then
                txtTituloPivot1.Value = "Convenio"
                txtPivot1.Value = "=convenio"
                ' Setting both the value and the title to an empty string leaves the second pivot
                ' column blank when only one field is left.
                txtPivot2.Value = ""
                txtTituloPivot2.Value = ""
            ElseIf (ReportParameters("Agrupacion2").Value = "idConvenio") Then
                txtTituloPivot1.Value = "Localidad"
                txtPivot1.Value = "=localidad"
                txtPivot2.Value = ""
                txtTituloPivot2.Value = ""
            ElseIf (ReportParameters("Agrupacion2").Value = "idNinguna") Then
                txtTituloPivot1.Value = "Convenio"
                txtPivot1.Value = "=convenio"
                txtTituloPivot2.Value = "Localidad"
                txtPivot2.Value = "=localidad"
            End If
        ElseIf (ReportParameters("Agrupacion1").Value = "idLocalidad") Then
            If (ReportParameters("Agrupacion2").Value = "idVendedor") Then
                txtTituloPivot1.Value = "Convenio"
                txtPivot1.Value = "=convenio"
                txtTituloPivot2.Value = ""
                txtPivot2.Value = ""
            ElseIf (ReportParameters("Agrupacion2").Value = "idConvenio") Then
                txtTituloPivot1.Value = "Vendedor"
                txtPivot1.Value = "=vendedor"
                txtTituloPivot2.Value = ""
                txtPivot2.Value = ""
            ElseIf (ReportParameters("Agrupacion2").Value = "idLocalidad") Then
                ' When both groupings are localidad, both of the other fields are shown.
                txtTituloPivot1.Value = "Vendedor"
                txtPivot1.Value = "=vendedor"
                txtTituloPivot2.Value = "Convenio"
                txtPivot2.Value = "=convenio"
            ElseIf (ReportParameters("Agrupacion2").Value = "idNinguna") Then
                txtTituloPivot1.Value = "Convenio"
                txtPivot1.Value = "=convenio"
                txtTituloPivot2.Value = "Vendedor"
                txtPivot2.Value = "=vendedor"
            End If
        ElseIf (ReportParameters("Agrupacion1").Value = "idConvenio") Then
            If (ReportParameters("Agrupacion2").Value = "idVendedor") Then
                txtTituloPivot1.Value = "Localidad"
                txtPivot1.Value = "=localidad"
                txtTituloPivot2.Value = ""
                txtPivot2.Value = ""
            ElseIf (ReportParameters("Agrupacion2").Value = "idLocalidad") Then
                txtTituloPivot1.Value = "Vendedor"
                txtPivot1.Value = "=vendedor"
                txtTituloPivot2.Value = ""
                txtPivot2.Value = ""
            ElseIf (ReportParameters("Agrupacion2").Value = "idConvenio") Then
                txtTituloPivot1.Value = "Localidad"
                txtPivot1.Value = "=localidad"
                txtTituloPivot2.Value = "Vendedor"
                txtPivot2.Value = "=vendedor"
            ElseIf (ReportParameters("Agrupacion2").Value = "idNinguna") Then
                txtTituloPivot1.Value = "Vendedor"
                txtPivot1.Value = "=vendedor"
                txtTituloPivot2.Value = "Localidad"
                txtPivot2.Value = "=localidad"
            End If
        ElseIf (ReportParameters("Agrupacion1").Value = "idNinguna") Then
            If (ReportParameters("Agrupacion2").Value = "idVendedor") Then
                txtTituloPivot1.Value = "Localidad"
                txtPivot1.Value = "=localidad"
                txtTituloPivot2.Value = "Convenio"
                txtPivot2.Value = "=convenio"
            ElseIf (ReportParameters("Agrupacion2").Value = "idLocalidad") Then
                txtTituloPivot1.Value = "Vendedor"
                txtPivot1.Value = "=vendedor"
                txtTituloPivot2.Value = "Convenio"
                txtPivot2.Value = "=convenio"
            ElseIf (ReportParameters("Agrupacion2").Value = "idConvenio") Then
                txtTituloPivot1.Value = "Localidad"
                txtPivot1.Value = "=localidad"
                txtTituloPivot2.Value = "Vendedor"
                txtPivot2.Value = "=vendedor"
            ElseIf (ReportParameters("Agrupacion2").Value = "idNinguna") Then
                ' With no grouping at all only vendedor and localidad are shown, and convenio is
                ' not given a pivot column.
                txtTituloPivot1.Value = "Vendedor"
                txtPivot1.Value = "=vendedor"
                txtTituloPivot2.Value = "Localidad"
                txtPivot2.Value = "=localidad"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Each parameter is set up the same way: choose the display and value members, assign a data
    ''' source, then set a default value. The filter lists (points of sale, vendedores, convenios,
    ''' localidades) are built from lstDeudores, so reading them loads each debt's proceso and
    ''' entidad.
    ''' </summary>
    Private Sub CargarParametros()
        Dim vendorders As List(Of Orden)
        Dim pto_vtas As List(Of modEntities.pto_vta)
        Dim vendedores As IEnumerable(Of modEntities.usuario)
        Dim vendedoresIDS As Integer()

        ' Cargo lista de Agrupacion 1
        lstAgrupacion1.Add(New Orden("idNinguna", "Ninguna"))
        lstAgrupacion1.Add(New Orden("idConvenio", "Convenio"))
        lstAgrupacion1.Add(New Orden("idLocalidad", "Localidad"))
        ' The ids added here are the exact strings that ArmarPivot1y2 compares against.
        lstAgrupacion1.Add(New Orden("idVendedor", "Vendedor"))
        With Crosstab1.Report.ReportParameters("Agrupacion1").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstAgrupacion1
        End With
        ' Selecciono el ordenamiento actual por el que debe agrupar
        Crosstab1.Report.ReportParameters("Agrupacion1").Value = "idVendedor"

        'cargo los puntos de venta
        pto_vtas = (From x In lstDeudores Group x By x.ProcesoDeLaFactura.Factura.pto_vta_id Into Group Select Group.First.ProcesoDeLaFactura.Factura.Pto_vta).ToList
        ' Ahora agrego parametros a pto_vta
        ReportParameters("parPtoVta").AvailableValues.DisplayMember = "vDescripcionNro"
        ReportParameters("parPtoVta").AvailableValues.ValueMember = "id"
        ReportParameters("parPtoVta").AvailableValues.DataSource = pto_vtas
        ' Passing every id as the value starts the report with all points of sale selected.
        ReportParameters("parPtoVta").Value = (From x In pto_vtas Select x.id).ToList

        ' para agrupacion 2
        lstAgrupacion2.Add(New Orden("idNinguna", "Ninguna"))
        lstAgrupacion2.Add(New Orden("idConvenio", "Convenio"))
        lstAgrupacion2.Add(New Orden("idLocalidad", "Localidad"))
        lstAgrupacion2.Add(New Orden("idVendedor", "Vendedor"))
        With Crosstab1.Report.ReportParameters("Agrupacion2").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstAgrupacion2
        End With
        'Selecciono el ordenamiento actual por el que debe agrupar
        Crosstab1.Report.ReportParameters("Agrupacion2").Value = "idLocalidad"

        'CARGO EL PARAMETRO DEL ORDENAMIENTO
        vendorders = New List(Of Orden)
        ' Each id is a sort key name and each valor is the label shown for it.
        vendorders.Add(New Orden("fechaVenta", "Venta"))
        vendorders.Add(New Orden("fechaVencimiento", "Ultima Cuota"))
        vendorders.Add(New Orden("fechaLiquidacion", "Liquidación"))
        vendorders.Add(New Orden("importeTotal", "Importe Total"))
        vendorders.Add(New Orden("importeCuota", "Importe Cuota"))
        vendorders.Add(New Orden("folio", "Folio"))
        vendorders.Add(New Orden("cliente", "Cliente"))

        With Crosstab1.Report.ReportParameters("SortColumn").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = vendorders
        End With

        'Seleccion el ordenamiento actual por el que debe ordenar
        Crosstab1.Report.ReportParameters("SortColumn").Value = "fechaVencimiento"

        'PARAMETRO DEL SENTIDO
        vendorders = New List(Of Orden)
        ' "1" means ascending and "2" means descending. The default below is ascending.
        vendorders.Add(New Orden("1", "Ascendente"))
        vendorders.Add(New Orden("2", "Descendente"))

        With Crosstab1.Report.ReportParameters("Criterio").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = vendorders
        End With

        'selecciono por el que debe ordenar
        Crosstab1.Report.ReportParameters("Criterio").Value = "1"

        'Cargo los parametros de filtro
        'a) Vendedores
        With Crosstab1.Report.ReportParameters("Vendedor").AvailableValues
            .DisplayMember = "ApeyNom"
            .ValueMember = "id"
            ' Distinct here compares usuario objects with that type's own equality. The selected
            ' values below are made unique by their integer id instead.
            vendedores = (From d In lstDeudores Select d.ProcesoDeLaFactura.Factura.Usuario).Distinct
            .DataSource = (From Usuario In vendedores Order By Usuario.ApeyNom Select Usuario).ToList
        End With
        'Todos los vendedores seleccionados
        vendedoresIDS = (From d In lstDeudores Select d.ProcesoDeLaFactura.Factura.Usuario.id).Distinct.ToArray
        ' Passing every vendedor id selects all of them by default, so the first run does not
        ' filter out any vendedor.
        Crosstab1.Report.ReportParameters("Vendedor").Value = vendedoresIDS
        'b) convenio
        With Crosstab1.Report.ReportParameters("Convenio").AvailableValues
            .DisplayMember = "convenio"
            .ValueMember = "id"
            ' Anonymous types with Key fields compare by those fields in Distinct, so this gives
            ' one entry per convenio text. id and display are the same string, so the parameter
            ' values are convenio names.
            .DataSource = (From d In lstDeudores Select New With {Key .convenio = d.convenio, Key .id = d.convenio}).Distinct.OrderBy(Function(a) a.convenio).ToList()
        End With
        'Todos los convenios seleccionados
        Crosstab1.Report.ReportParameters("Convenio").Value = (From d In lstDeudores Select d.convenio).Distinct.ToArray
        'c) Localidad
        With Crosstab1.Report.ReportParameters("Localidad").AvailableValues
            .DisplayMember = "localidad"
            .ValueMember = "id"
            ' Entries are unique by the pair of localidad name and localidad_id, and are sorted by
            ' name. The value member is the numeric localidad_id.
            .DataSource = (From d In lstDeudores Select New With {Key .localidad = d.Entidad.Localidad.nombre, Key .id = d.Entidad.localidad_id}).Distinct().OrderBy(Function(a) a.localidad).ToList()
        End With
        'Todas las localidades seleccionadas
        Crosstab1.Report.ReportParameters("Localidad").Value = (From d In lstDeudores Select d.Entidad.localidad_id).Distinct.ToArray
    End Sub
    Partial Private Class Deuda
        ''' <summary>
        ''' Holds the id that the ProcesoDeLaFactura getter uses to load the proceso.
        ''' </summary>
        Public Property procesoId_deLaFactura() As Integer
            Get
                Return _procesoId_deLaFactura
            End Get
            Set(ByVal value As Integer)
                _procesoId_deLaFactura = value
            End Set
        End Property
        ''' <summary>
        ''' Holds the id that the Entidad getter uses to load the entidad.
        ''' </summary>
        Public Property entidad_id() As Integer
            Get
                Return _entidad_id
            End Get
            Set(ByVal value As Integer)
                _entidad_id = value
            End Set
        End Property
        Public Property cobrado() As Integer
            Get
                Return _cobrado
            End Get
            Set(ByVal value As Integer)
                _cobrado = value
            End Set
        End Property
        Public Property cuotas() As Integer
            Get
                Return _cuotas
            End Get
            Set(ByVal value As Integer)
                _cuotas = value
            End Set
        End Property
        Public Property convenio() As String
            Get
                Return _convenio
            End Get
            Set(ByVal value As String)
                _convenio = value
            End Set
        End Property
        Public Property debe() As Decimal
            Get
                Return _debe
            End Get
            Set(ByVal value As Decimal)
                _debe = value
            End Set
        End Property
        Public Property haber() As Decimal
            Get
                Return _haber
            End Get
            Set(ByVal value As Decimal)
                _haber = value
            End Set
        End Property
        Public Property importe() As Decimal
            Get
                Return _importe
            End Get
            Set(ByVal value As Decimal)
                _importe = value
            End Set
        End Property
        Public Property vencimiento() As Date
            Get
                Return _vencimiento
            End Get
            Set(ByVal value As Date)
                _vencimiento = value
            End Set
        End Property
        Public Property fechahora() As Date
            Get
                Return _fechahora
            End Get
            Set(ByVal value As Date)
                _fechahora = value
            End Set
        End Property
        Public Property venc_cuota() As Date
            Get
                Return _venc_cuota
            End Get
            Set(ByVal value As Date)
                _venc_cuota = value
            End Set
        End Property
        Public Property imp_cuota() As Decimal
            Get
                Return _imp_cuota
            End Get
            Set(ByVal value As Decimal)
                _imp_cuota = value
            End Set
        End Property
        Public Property iva() As Decimal
            Get
                Return _iva
            End Get
            Set(ByVal value As Decimal)
                _iva = value
            End Set
        End Property
        Public Property porcentaje() As Decimal
            Get
                Return _porcentaje
            End Get
            Set(ByVal value As Decimal)
                _porcentaje = value
            End Set
        End Property
        ''' <summary>
        ''' Loads the proceso on first access and keeps it for later calls. When
        ''' procesoId_deLaFactura is 0 or negative, an empty proceso is created and kept without a
        ''' query. Because the cached object is no longer Nothing, changing procesoId_deLaFactura
        ''' later does not reload it. Each Deuda runs its own query, using the session connection.
        ''' </summary>
        Public Property ProcesoDeLaFactura() As modEntities.proceso
            Get
                If (_ProcesoDeLaFactura Is Nothing) Then
                    _ProcesoDeLaFactura = New modEntities.proceso
                    If (procesoId_deLaFactura > 0) Then
                        _ProcesoDeLaFactura.FillByproceso(procesoId_deLaFactura, modEntities.ClsVariablesSesion.Instancia.getConn)
                    End If
                End If
                Return _ProcesoDeLaFactura
            End Get
            Set(ByVal value As modEntities.proceso)
                ' Assigning a proceso directly skips the lazy load and the id check.
                _ProcesoDeLaFactura = value
            End Set
        End Property
        ''' <summary>
        ''' Works like ProcesoDeLaFactura. It fills from the database only when entidad_id is
        ''' greater than 0, and otherwise keeps an empty entidad that is never reloaded.
        ''' CargarParametros reads Entidad.Localidad and localidad_id from it.
        ''' </summary>
        Public Property Entidad() As modEntities.entidad
            Get
                If (_Entidad Is Nothing) Then
                    _Entidad = New modEntities.entidad
                    If (entidad_id > 0) Then
                        _Entidad.FillByEntidad(entidad_id, modEntities.ClsVariablesSesion.Instancia.getConn)
                    End If
                End If
                Return _Entidad
            End Get
            Set(ByVal value As modEntities.entidad)
                _Entidad = value
            End Set
        End Property
    End Class

End Class
