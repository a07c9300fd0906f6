' Builds the parameter pick-lists for a report of overdue debtors and loads the debt rows behind
' them. FillList runs a MySQL query, and CargarLista turns each result row into a Deuda through
' CargarFila. CargarParametros then derives the point-of-sale, seller, agreement and locality
' choices from the debtor list and preselects every value it finds. Deuda loads its invoice
' process and entity from the session connection the first time they are read, so building these
' lists can issue one query per debtor. The choices reflect whatever the debtor list holds when
' CargarParametros is called.
Imports modEntities
Imports modFunciones
Imports Telerik.Reporting
Imports MySql.Data.MySqlClient

Partial Public Class rptMorososDistribuidoraBelvitix
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' For each report parameter, sets the source list, the property shown, the property stored as
    ''' value, and a default. Grouping defaults to seller then locality, and sorting defaults to the
    ''' last-instalment date, ascending.
    ''' </summary>
    Private Sub CargarParametros()

        'Agrupacion1
        lstAgrupacion1.Add(New Orden("idNinguna", "Ninguna"))
        lstAgrupacion1.Add(New Orden("idConvenio", "Convenio"))
        lstAgrupacion1.Add(New Orden("idLocalidad", "Localidad"))
        lstAgrupacion1.Add(New Orden("idVendedor", "Vendedor"))

        With ReportParameters("Agrupacion1").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstAgrupacion1
        End With
        ReportParameters("Agrupacion1").Value = "idVendedor"

        'pto_vta
        Dim lst = (From d In lstDeudores Group By d.ProcesoDeLaFactura.Factura.pto_vta_id Into Group Select Group.First.ProcesoDeLaFactura.Factura.Pto_vta).ToList
        With ReportParameters("parPtoVta").AvailableValues
            .DisplayMember = "vDescripcionNro"
            .ValueMember = "id"
            .DataSource = lst
        End With
        ' Selecting every id by default means no point of sale is filtered out until the user
        ' changes the selection.
        ReportParameters("parPtoVta").Value = lst.Select(Function(x) x.id).ToList

        'Agrupacion2
        lstAgrupacion2.Add(New Orden("idNinguna", "Ninguna"))
        lstAgrupacion2.Add(New Orden("idConvenio", "Convenio"))
        lstAgrupacion2.Add(New Orden("idLocalidad", "Localidad"))
        lstAgrupacion2.Add(New Orden("idVendedor", "Vendedor"))

        With ReportParameters("Agrupacion2").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstAgrupacion2
        End With
        ReportParameters("Agrupacion2").Value = "idLocalidad"

        'Criterios
        Dim lstCriterios As New List(Of Orden)
        lstCriterios.Add(New Orden("fechaVenta", "Venta"))
        lstCriterios.Add(New Orden("fechaVencimiento", "Ultima Cuota"))
        lstCriterios.Add(New Orden("fechaLiquidacion", "Liquidación"))
        lstCriterios.Add(New Orden("importeTotal", "Importe Total"))
        lstCriterios.Add(New Orden("importeCuota", "Importe Cuota"))
        lstCriterios.Add(New Orden("folio", "Folio"))
        lstCriterios.Add(New Orden("cliente", "Cliente"))
        With ReportParameters("SortColumn").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstCriterios
        End With
        ReportParameters("SortColumn").Value = "fechaVencimiento"

        'TipoOrden
        Dim lstTipoOrden As New List(Of Orden)
        lstTipoOrden.Add(New Orden("1", "Ascendente"))
        lstTipoOrden.Add(New Orden("2", "Descendente"))
        With ReportParameters("Criterio").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstTipoOrden
        End With
        ReportParameters("Criterio").Value = "1"

        'Vendedor
        With ReportParameters("Vendedor").AvailableValues
            .DisplayMember = "ApeyNom"
            .ValueMember = "id"
            ' Distinct here depends on how Usuario compares its instances, while the default value
            ' below removes duplicates by id.
            .DataSource = lstDeudores.Select(Function(d) d.ProcesoDeLaFactura.Factura.Usuario).Distinct.OrderBy(Function(Usuario) Usuario.ApeyNom).ToList
        End With
        ReportParameters("Vendedor").Value = lstDeudores.Select(Function(d) d.ProcesoDeLaFactura.Factura.Usuario.id).Distinct.ToArray

        'Convenio
        With ReportParameters("Convenio").AvailableValues
            .DisplayMember = "convenio"
            .ValueMember = "id"
            ' Key properties make the anonymous type compare by value, so Distinct keeps one entry
            ' per agreement text, with id and label holding the same string. A null agreement
            ' column was loaded as an empty string, so an empty entry can appear.
            .DataSource = (From d In lstDeudores Select New With {Key .convenio = d.convenio, Key .id = d.convenio}).Distinct.OrderBy(Function(a) a.convenio).ToList
        End With
        ReportParameters("Convenio").Value = lstDeudores.Select(Function(d) d.convenio).Distinct.ToArray

        'Localidad
        With ReportParameters("Localidad").AvailableValues
            .DisplayMember = "localidad"
            .ValueMember = "id"
            ' Distinct works on the name and id pair. Repeated debtors from one locality collapse
            ' into one entry, while two localities with the same name stay separate.
            .DataSource = (From d In lstDeudores Select New With {Key .localidad = d.Entidad.Localidad.nombre, Key .id = d.Entidad.localidad_id}).Distinct.OrderBy(Function(a) a.localidad).ToList
        End With
        ReportParameters("Localidad").Value = lstDeudores.Select(Function(d) d.Entidad.localidad_id).Distinct.ToArray

        ' The key, 3 and a description are passed together to GetValor, and the result is negated
        ' below to step back that many months.
        Dim MesesConsideraMoroso = modEntities.parametro.GetValor("MESES_CONSIDERA_MOROSO", 3, "Cantidad de meses que se considera un cliente como moroso en el estado de la factura")
        ' AddMonths keeps the day of the month unless the target month is shorter. With 3 months,
        ' running on the 31st lands on the last day of the month three back, for example the 30th
        ' when that month has 30 days.
        ReportParameters("fechaTope").Value = Date.Now.AddMonths(-MesesConsideraMoroso)

    End Sub


    ''' <summary>
    ''' Id and label pair bound to AvailableValues through ValueMember "id" and DisplayMember
    ''' "valor".
    ''' </summary>
    Private Class Orden

        Property id As String
        Property valor As String
        ''' <summary>
        ''' The parameters are untyped, so each argument is converted to String when it is assigned.
        ''' </summary>
        Public Sub New(_id, _valor)
            Me.id = _id
            Me.valor = _valor
        End Sub
    End Class
    Partial Private Class Deuda
        Property procesoId_deLaFactura As Integer = 0
        Property entidad_id As Integer = 0
        Property cobrado As Integer = 0
        Property cuotas As Integer = 0
        ''' <summary>
        ''' The initializer 0 becomes the string "0", while a null column later becomes an empty
        ''' string, so the two cases produce different values.
        ''' </summary>
        Property convenio As String = 0
        Property debe As Decimal = 0
        Property haber As Decimal = 0
        Property importe As Decimal = 0
        Property vencimiento As Date = "1900-01-01"
        Property fechahora As Date = "1900-01-01"
        Property venc_cuota As Date = "1900-01-01"
        Property imp_cuota As Decimal = 0

        Private _ProcesoDeLaFactura As proceso
        ''' <summary>
        ''' Loaded on first read and then cached. When procesoId_deLaFactura is 0, it returns an
        ''' empty proceso without querying, and assigning Nothing makes the next read rebuild it.
        ''' </summary>
        Property ProcesoDeLaFactura As proceso
            Get
                If _ProcesoDeLaFactura Is Nothing Then
                    _ProcesoDeLaFactura = New proceso
                    If Me.procesoId_deLaFactura > 0 Then _ProcesoDeLaFactura.FillByproceso(Me.procesoId_deLaFactura, ClsVariablesSesion.Instancia.getConn)
                End If
                Return _ProcesoDeLaFactura
            End Get
            Set(value As proceso)
                _ProcesoDeLaFactura = value
            End Set
        End Property

        Private _Entidad As entidad
        ''' <summary>
        ''' Same lazy pattern as ProcesoDeLaFactura: it fills from the database only when entidad_id
        ''' is positive, otherwise it returns an empty entidad.
        ''' </summary>
        Property Entidad As entidad
            Get
                If _Entidad Is Nothing Then
                    _Entidad = New entidad
                    If Me.entidad_id > 0 Then _Entidad.FillByEntidad(Me.entidad_id, ClsVariablesSesion.Instancia.getConn)
                End If
                Return _Entidad
            End Get
            Set(value As entidad)
                _Entidad = value
            End Set
        End Property
        ''' <summary>
        ''' Called as Obj.CargarFila(R, Obj), so O is the instance itself. Each named column must
        ''' exist in the row. A DBNull number becomes 0 through Nothing, convenio becomes an empty
        ''' string, and dates fall back to the 1900 value.
        ''' </summary>
        Private Sub CargarFila(ByRef Fila As DataRow, ByRef O As Deuda)

            If Fila.Item("procesoId_DeLaFactura") IsNot DBNull.Value Then
                O.procesoId_deLaFactura = Fila.Item("procesoId_DeLaFactura")
            Else
                ' Nothing assigned to an Integer is 0, which makes the ProcesoDeLaFactura getter
                ' skip the database fill.
                O.procesoId_deLaFactura = Nothing
            End If

            If Fila.Item("entidad_id") IsNot DBNull.Value Then
                O.entidad_id = Fila.Item("entidad_id")
            Else
                O.entidad_id = Nothing
            End If

            If Fila.Item("cobrado") IsNot DBNull.Value Then
                O.cobrado = Fila.Item("cobrado")
            Else
                O.cobrado = Nothing
            End If

            If Fila.Item("cuotas") IsNot DBNull.Value Then
                O.cuotas = Fila.Item("cuotas")
            Else
                O.cuotas = Nothing
            End If

            If Fila.Item("convenio") IsNot DBNull.Value Then
                O.convenio = Fila.Item("convenio")
            Else
                O.convenio = ""
            End If

            If Fila.Item("debe") IsNot DBNull.Value Then
                O.debe = Fila.Item("debe")
            Else
                O.debe = Nothing
            End If

            If Fila.Item("haber") IsNot DBNull.Value Then
                O.haber = Fila.Item("haber")
            Else
                O.haber = Nothing
            End If

            If Fila.Item("importe") IsNot DBNull.Value Then
                O.importe = Fila.Item("importe")
            Else
                O.importe = Nothing
            End If

            If Fila.Item("vencimiento") IsNot DBNull.Value Then
                ' Dates round-trip through their text form with Date.Parse, which follows the
                ' current culture.
                O.vencimiento = Date.Parse(Fila.Item("vencimiento").ToString)
            Else
                O.vencimiento = "1900-01-01 00:00:00"
            End If

            If Fila.Item("fechahora") IsNot DBNull.Value Then
                O.fechahora = Date.Parse(Fila.Item("fechahora").ToString)
            Else
                O.fechahora = "1900-01-01 00:00:00"
            End If

            If Fila.Item("venc_cuota") IsNot DBNull.Value Then
                O.venc_cuota = Date.Parse(Fila.Item("venc_cuota").ToString)
            Else
                O.venc_cuota = "1900-01-01 00:00:00"
            End If

            If Fila.Item("imp_cuota") IsNot DBNull.Value Then
                O.imp_cuota = Fila.Item("imp_cuota")
            Else
                O.imp_cuota = Nothing
            End If
        End Sub
        Private Shared Sub CargarLista(ByRef Dt As DataTable, ByRef Lista As List(Of Deuda))
            If Dt.Rows.Count > 0 Then
                Dim Obj As Deuda
                ' Rows are appended in query order, each as a new Deuda, so Lista must already
                ' exist.
                For Each R As DataRow In Dt.Rows
                    Obj = New Deuda
                    Obj.CargarFila(R, Obj)
                    Lista.Add(Obj)
                Next
            End If
        End Sub
        ''' <summary>
        ''' The SQL text comes from getConsulta using the mayorista flag. Using disposes the
        ''' command, including on the Return inside it. MySqlDataAdapter.Fill opens a closed
        ''' connection and closes it again afterwards.
        ''' </summary>
        Public Shared Function FillList(ByRef _Conexion As MySqlConnection, mayorista As Boolean) As List(Of Deuda)
            Using Comm As New MySqlCommand()
                Dim Lista As New List(Of Deuda)
                Comm.CommandText = getConsulta(mayorista)
                Comm.Connection = _Conexion
                Dim Adap = New MySqlDataAdapter(Comm)
                Dim Dt = New DataTable()
                Adap.Fill(Dt)
                CargarLista(Dt, Lista)
                Return Lista
            End Using
        End Function
    End Class
End Class
