' Binds a single ayuda_economica record to this Telerik report as its data source. CargarDatos
' replaces the held list and calls MostrarDatos, which flattens the record into one anonymous row
' holding rounded amounts, amounts in words, a formatted date, and branch and client location
' fields. The receipt panel is shown only when the record has entries in lstAyudaCancelaTer.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities

Partial Public Class rptPagareAsociado
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Starts empty, so until CargarDatos runs the list holds no records.
    ''' </summary>
    Dim lstAyuda As New List(Of ayuda_economica)

    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub New(ClsVarSes As ClsVariablesSesion)
        InitializeComponent()
        ' Overwrites the shared session instance for every caller that reads
        ' ClsVariablesSesion.Instancia afterwards.
        ClsVariablesSesion.Instancia = ClsVarSes
    End Sub


    Public Sub CargarDatos(AyudaEconomica As ayuda_economica)
        ' A new list each call means the report binds exactly the last record passed, never an
        ' accumulation.
        lstAyuda = New List(Of ayuda_economica)
        lstAyuda.Add(AyudaEconomica)

        MostrarDatos()
    End Sub


    Private Sub MostrarDatos()
        Dim cs = ClsVariablesSesion.Instancia

        If lstAyuda.Count > 0 Then
            pnlRecibo.Visible = lstAyuda.First.lstAyudaCancelaTer.Count > 0
            ' Amounts round to 2 decimals (1234.567 becomes 1234.57), but the word forms come from
            ' the unrounded value's string. The \d escapes print a literal "de" between day, month
            ' name and year.
            Dim dataSource = lstAyuda.Select(Function(a) New With {
                                         a.id,
                                         a.nro_ayuda_economica,
                                         .Monto = Math.Round(a.v_TotalConInteres, 2),
                                         a.tasa_interes,
                                         .Fecha = a.fecha.ToString("dd \de MMMM \de yyyy"),
                                         .LocalidadSuc = a.Sucursal.Localidad.nombre,
                                         .ProvinciaSuc = a.Sucursal.Localidad.Provincia.nombre,
                                         .PaisSuc = a.Sucursal.Localidad.Provincia.Pais.nombre,
                                         .RazonSocial = a.Sucursal.Empresa.razonsocial,
                                         .DireccionSuc = a.Sucursal.direccion,
                                         .Total2Letras = modFunciones.FuncUtiles.Numero2Letras(a.v_TotalConInteres.ToString),
                                         .vTotalCancelaciones = Math.Round(a.vTotalCancelaciones, 2),
                                         .vTotalCancelaciones2Letras = modFunciones.FuncUtiles.Numero2Letras(a.vTotalCancelaciones.ToString),
                                         a.Cliente.AyN,
                                         a.Cliente.nro_documento,
                                         a.Cliente.domicilio,
                                         .LocalidadCli = a.Cliente.Localidad.nombre,
                                         .ProvinciaCli = a.Cliente.Localidad.Provincia.nombre
                                         })


            ' ToList evaluates the projection once, so the report binds a materialized list.
            Me.DataSource = dataSource.ToList
        Else
            Me.DataSource = Nothing
        End If

    End Sub
End Class
