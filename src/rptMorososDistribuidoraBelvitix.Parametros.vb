' Builds the choices and defaults for the report's parameters from the loaded rows, and defines
' the row type and the block list that the parameter panel shows. CargarParametros fills the
' grouping, sort and direction lists from fixed Orden pairs. It fills the point of sale, vendor,
' agreement and locality lists from the distinct values in lstFilas, with all of those values
' selected by default. It then wraps lstFilas in a ProveedorBloques and binds it through an
' ObjectDataSource to parBloque, so the block choices are recomputed from the current filter
' selections. Each block is labelled with the range of filtered rows it covers.
Imports modEntities
Partial Public Class rptMorososDistribuidoraBelvitix
    Inherits Telerik.Reporting.Report

    Public Class ProveedorBloques
        ''' <summary>
        ''' Holds the same list object it was given, not a copy; Bloques filters it again on every
        ''' call, so the result always reflects the selections passed in at that moment.
        ''' </summary>
        Private ReadOnly filas As List(Of FilaReporte)

        Public Sub New(filas As List(Of FilaReporte))
            Me.filas = filas
        End Sub

        ''' <summary>
        ''' Called by the report engine through odsBloques with the current Vendedor, Convenio,
        ''' Localidad and parPtoVta values, so these argument names must stay matched to the
        ''' ObjectDataSourceParameter names. Only the filtered row count is used, and block numbers
        ''' run from 1 up to CantidadBloques of that count.
        ''' </summary>
        Public Function Bloques(vendedores As Object, convenios As Object, localidades As Object, ptosVta As Object) As List(Of Bloque)
            Dim cantidadFilas As Integer = FiltrarFilas(filas, vendedores, convenios, localidades, ptosVta).Count
            Dim lista As New List(Of Bloque)

            ' Puede suceder que no haya nada en la base de datos
            Dim numeroBloques = CantidadBloques(cantidadFilas)
            For numeroBloque = 1 To numeroBloques
                ' This text is kept only when the filtered count is zero, so any block produced
                ' for an empty result shows it instead of a row range.
                Dim texto = "Sin facturas"
                If cantidadFilas > 0 Then
                    ' The first row of block n is (n-1)*FILAS_POR_BLOQUE+1, and the last row is
                    ' capped at the total, so the final block may be shorter. With a block size of
                    ' 500 and 1,200 rows, block 3 reads 1,001 a 1,200 de 1,200, with group
                    ' separators taken from the current culture.
                    texto = $"{(numeroBloque - 1) * FILAS_POR_BLOQUE + 1:N0} a {Math.Min(numeroBloque * FILAS_POR_BLOQUE, cantidadFilas):N0} de {cantidadFilas:N0}"
                End If
                lista.Add(New Bloque With {
                            .numero = numeroBloque,
                            .texto = texto
                })
            Next
            Return lista
        End Function
    End Class
    ''' <summary>
    ''' parBloque binds numero as its ValueMember and texto as its DisplayMember by name, so
    ''' renaming these properties breaks that binding.
    ''' </summary>
    Public Class Bloque
        Public Property numero As Integer
        Public Property texto As String
    End Class

    ''' <summary>
    ''' Id and label pair used as the item type for the fixed choice lists; the parameters bind
    ''' ValueMember to id and DisplayMember to valor by name.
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
        ''' Takes Object arguments and converts them with CStr, so any value convertible to String
        ''' can be passed.
        ''' </summary>
        Public Sub New(_id As Object, _valor As Object)
            id = CStr(_id)
            valor = CStr(_valor)
        End Sub
    End Class

    ''' <summary>
    ''' Must run after lstFilas is loaded, because every data-driven choice list and default below
    ''' is computed from it at the moment of the call; only the block list reads lstFilas again
    ''' later.
    ''' </summary>
    Private Sub CargarParametros()


        ' Both grouping parameters offer the same four choices. The ids are the values the report
        ' receives, and this first grouping defaults to vendor.
        lstAgrupacion1.Add(New Orden("idNinguna", "Ninguna"))
        lstAgrupacion1.Add(New Orden("idConvenio", "Convenio"))
        lstAgrupacion1.Add(New Orden("idLocalidad", "Localidad"))
        lstAgrupacion1.Add(New Orden("idVendedor", "Vendedor"))
        With Me.ReportParameters("Agrupacion1").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstAgrupacion1
            Me.ReportParameters("Agrupacion1").Value = "idVendedor"
        End With

        ' Anonymous types with Key properties compare by those key values, so Distinct keeps one
        ' entry per id and description pair; a point of sale appearing with two different
        ' descriptions would be listed twice.
        Dim parPtoVtasDisponibles = (From r In lstFilas
                                     Select New With {Key .id = r.pto_vta_id, Key .vDescripcionNro = r.ptoVtaDescripcion}).Distinct.ToList
        With Me.ReportParameters("parPtoVta").AvailableValues
            .DisplayMember = "vDescripcionNro"
            .ValueMember = "id"
            .DataSource = parPtoVtasDisponibles
            ' The default is the list of every available point of sale id, so the report starts
            ' with all points of sale selected.
            Me.ReportParameters("parPtoVta").Value = (From x In parPtoVtasDisponibles
                                                      Select x.id).ToList
        End With

        lstAgrupacion2.Add(New Orden("idNinguna", "Ninguna"))
        lstAgrupacion2.Add(New Orden("idConvenio", "Convenio"))
        lstAgrupacion2.Add(New Orden("idLocalidad", "Localidad"))
        lstAgrupacion2.Add(New Orden("idVendedor", "Vendedor"))
        With Me.ReportParameters("Agrupacion2").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstAgrupacion2

            ' The second grouping defaults to locality, nested under the vendor default of
            ' Agrupacion1.
            Me.ReportParameters("Agrupacion2").Value = "idLocalidad"

        End With


        ' These ids are the values SortColumn carries; the default is fechaVencimiento, shown to
        ' the user as Ultima Cuota.
        Dim lstOrdenamiento As New List(Of Orden)
        lstOrdenamiento.Add(New Orden("fechaVenta", "Venta"))
        lstOrdenamiento.Add(New Orden("fechaVencimiento", "Ultima Cuota"))
        lstOrdenamiento.Add(New Orden("fechaLiquidacion", "Liquidación"))
        lstOrdenamiento.Add(New Orden("importeTotal", "Importe Total"))
        lstOrdenamiento.Add(New Orden("importeCuota", "Importe Cuota"))
        lstOrdenamiento.Add(New Orden("folio", "Folio"))
        lstOrdenamiento.Add(New Orden("cliente", "Cliente"))
        With Me.ReportParameters("SortColumn").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstOrdenamiento

            Me.ReportParameters("SortColumn").Value = "fechaVencimiento"
        End With

        Dim lstCriterio As New List(Of Orden)
        ' Criterio values are the strings 1 and 2, not numbers; the default, 1, is ascending.
        lstCriterio.Add(New Orden("1", "Ascendente"))
        lstCriterio.Add(New Orden("2", "Descendente"))
        With Me.ReportParameters("Criterio").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstCriterio

            Me.ReportParameters("Criterio").Value = "1"
        End With

        With Me.ReportParameters("Vendedor").AvailableValues
            .DisplayMember = "ApeyNom"
            .ValueMember = "id"
            ' Vendor labels come from usuarioApeyNom rather than the vendedor property, and the
            ' list is sorted by that name after duplicates are removed.
            .DataSource = (From a In (From r In lstFilas
                                      Select New With {Key .ApeyNom = r.usuarioApeyNom, Key .id = r.idVendedor}).Distinct
                           Order By a.ApeyNom).ToList
            ' The default is an array of every distinct vendor id, so all vendors start selected.
            Me.ReportParameters("Vendedor").Value = (From r In lstFilas
                                                     Select r.idVendedor).Distinct.ToArray
        End With

        With Me.ReportParameters("Convenio").AvailableValues
            .DisplayMember = "convenio"
            .ValueMember = "id"
            ' The agreement text serves as both label and value. idConvenio is not used here, so
            ' this filter works on the convenio text.
            .DataSource = (From a In (From r In lstFilas
                                      Select New With {Key .convenio = r.convenio, Key .id = r.convenio}).Distinct
                           Order By a.convenio).ToList
            Me.ReportParameters("Convenio").Value = (From r In lstFilas
                                                    Select r.convenio).Distinct.ToArray

        End With

        '' setamos los defaults
        With Me.ReportParameters
            With Me.ReportParameters("Localidad").AvailableValues
                .DisplayMember = "localidad"
                .ValueMember = "id"
                ' Localities are shown by localidadNombre and selected by idLocalidad, sorted by
                ' name; the default again selects every distinct id.
                .DataSource = (From a In (From r In lstFilas
                                          Select New With {Key .localidad = r.localidadNombre, Key .id = r.idLocalidad}).Distinct
                               Order By a.localidad).ToList
                Me.ReportParameters("Localidad").Value = (From r In lstFilas
                                                        Select r.idLocalidad).Distinct.ToArray
            End With

            ' The cut-off date is the current time minus the month count read from parametro under
            ' MESES_CONSIDERA_MOROSO, passing 3 and a description along with the key. AddMonths
            ' clamps the day to the last valid day of the target month.
            .Item("fechaTope").Value = Date.Now.AddMonths(-parametro.GetValor("MESES_CONSIDERA_MOROSO", 3, "Cantidad de meses que se considera un cliente como moroso en el estado de la factura"))
        End With

        Dim proveedor As New ProveedorBloques(lstFilas)
        Dim odsBloques = New Telerik.Reporting.ObjectDataSource()
        ' The data source invokes the Bloques method by name on this instance. Each parameter
        ' expression reads the live value of one filter parameter, which is what makes the block
        ' list follow the user's selections.
        odsBloques.DataSource = proveedor
        odsBloques.DataMember = "Bloques"
        odsBloques.Parameters.Add(New Telerik.Reporting.ObjectDataSourceParameter("vendedores", GetType(Object), "=Parameters.Vendedor.Value"))
        odsBloques.Parameters.Add(New Telerik.Reporting.ObjectDataSourceParameter("convenios", GetType(Object), "=Parameters.Convenio.Value"))
        odsBloques.Parameters.Add(New Telerik.Reporting.ObjectDataSourceParameter("localidades", GetType(Object), "=Parameters.Localidad.Value"))
        odsBloques.Parameters.Add(New Telerik.Reporting.ObjectDataSourceParameter("ptosVta", GetType(Object), "=Parameters.parPtoVta.Value"))

        With Me.ReportParameters("parBloque").AvailableValues
            .DisplayMember = "texto"
            .ValueMember = "numero"
            .DataSource = odsBloques
            ' Defaults to the first block; because blocks are numbered from 1, this matches a real
            ' block whenever the block list is not empty.
            Me.ReportParameters("parBloque").Value = 1
        End With
    End Sub

    Partial Public Class FilaReporte
        ''' <summary>
        ''' Point of sale id; the parPtoVta choices pair this value with ptoVtaDescripcion.
        ''' </summary>
        Private _pto_vta_id As Integer
        Public Property pto_vta_id() As Integer
            Get
                Return _pto_vta_id
            End Get
            Set(ByVal value As Integer)
                _pto_vta_id = value
            End Set
        End Property
        Private _ptoVtaDescripcion As String
        Public Property ptoVtaDescripcion() As String
            Get
                Return _ptoVtaDescripcion
            End Get
            Set(ByVal value As String)
                _ptoVtaDescripcion = value
            End Set
        End Property
        Private _idVendedor As Integer
        Public Property idVendedor() As Integer
            Get
                Return _idVendedor
            End Get
            Set(ByVal value As Integer)
                _idVendedor = value
            End Set
        End Property
        Private _vendedor As String
        Public Property vendedor() As String
            Get
                Return _vendedor
            End Get
            Set(ByVal value As String)
                _vendedor = value
            End Set
        End Property

        Private _usuarioApeyNom As String
        Public Property usuarioApeyNom() As String
            Get
                Return _usuarioApeyNom
            End Get
            Set(ByVal value As String)
                _usuarioApeyNom = value
            End Set
        End Property
        Private _convenio As String
        Public Property convenio() As String
            Get
                Return _convenio
            End Get
            Set(ByVal value As String)
                _convenio = value
            End Set
        End Property
        Private _idConvenio As String
        Public Property idConvenio() As String
            Get
                Return _idConvenio
            End Get
            Set(ByVal value As String)
                _idConvenio = value
            End Set
        End Property
        Private _idProceso As Integer
        Public Property idProceso() As Integer
            Get
                Return _idProceso
            End Get
            Set(ByVal value As Integer)
                _idProceso = value
            End Set
        End Property
        ''' <summary>
        ''' The SortColumn ids fechaVenta, fechaVencimiento, importeTotal, importeCuota, folio and
        ''' cliente share their names with properties of this class, while fechaLiquidacion has no
        ''' matching property here.
        ''' </summary>
        Private _fechaVenta As Date
        Public Property fechaVenta() As Date
            Get
                Return _fechaVenta
            End Get
            Set(ByVal value As Date)
                _fechaVenta = value
            End Set
        End Property
        Private _importeTotal As Decimal
        Public Property importeTotal() As Decimal
            Get
                Return _importeTotal
            End Get
            Set(ByVal value As Decimal)
                _importeTotal = value
            End Set
        End Property
        Private _cuotas As Integer
        Public Property cuotas() As Integer
            Get
                Return _cuotas
            End Get
            Set(ByVal value As Integer)
                _cuotas = value
            End Set
        End Property
        Private _cobradas As Integer
        Public Property cobradas() As Integer
            Get
                Return _cobradas
            End Get
            Set(ByVal value As Integer)
                _cobradas = value
            End Set
        End Property
        Private _importeCuota As Decimal
        Public Property importeCuota() As Decimal
            Get
                Return _importeCuota
            End Get
            Set(ByVal value As Decimal)
                _importeCuota = value
            End Set
        End Property
        Private _folio As String
        Public Property folio() As String
            Get
                Return _folio
            End Get
            Set(ByVal value As String)
                _folio = value
            End Set
        End Property
        Private _importeDeuda As Decimal
        Public Property importeDeuda() As Decimal
            Get
                Return _importeDeuda
            End Get
            Set(ByVal value As Decimal)
                _importeDeuda = value
            End Set
        End Property
        ''' <summary>
        ''' Stored as an unsigned integer, so negative document numbers cannot be held.
        ''' </summary>
        Private _dni As UInteger
        Public Property dni() As UInteger
            Get
                Return _dni
            End Get
            Set(ByVal value As UInteger)
                _dni = value
            End Set
        End Property
        Private _cliente As String
        Public Property cliente() As String
            Get
                Return _cliente
            End Get
            Set(ByVal value As String)
                _cliente = value
            End Set
        End Property
        Private _domicilio As String
        Public Property domicilio() As String
            Get
                Return _domicilio
            End Get
            Set(ByVal value As String)
                _domicilio = value
            End Set
        End Property
        Private _telefono As String
        Public Property telefono() As String
            Get
                Return _telefono
            End Get
            Set(ByVal value As String)
                _telefono = value
            End Set
        End Property
        Private _localidad As String
        Public Property localidad() As String
            Get
                Return _localidad
            End Get
            Set(ByVal value As String)
                _localidad = value
            End Set
        End Property
        Private _localidadNombre As String
        Public Property localidadNombre() As String
            Get
                Return _localidadNombre
            End Get
            Set(ByVal value As String)
                _localidadNombre = value
            End Set
        End Property
        Private _idLocalidad As Integer
        Public Property idLocalidad() As Integer
            Get
                Return _idLocalidad
            End Get
            Set(ByVal value As Integer)
                _idLocalidad = value
            End Set
        End Property
        Private _provincia As String
        Public Property provincia() As String
            Get
                Return _provincia
            End Get
            Set(ByVal value As String)
                _provincia = value
            End Set
        End Property
        Private _observacion As String
        Public Property observacion() As String
            Get
                Return _observacion
            End Get
            Set(ByVal value As String)
                _observacion = value
            End Set
        End Property
        Private _fechaVencimiento As Date
        Public Property fechaVencimiento() As Date
            Get
                Return _fechaVencimiento
            End Get
            Set(ByVal value As Date)
                _fechaVencimiento = value
            End Set
        End Property
    End Class

End Class
