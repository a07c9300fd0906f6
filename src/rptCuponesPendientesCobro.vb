' Builds a report of coupons pending collection. The session constructor stores the session in a
' shared instance, which CargarDatos then reads to fill the header (logo, print time, date range,
' optional settled filter) and to bind the crosstab to entries fetched for that range.
Imports modEntities
Imports modFunciones
Imports Telerik.Reporting

Public Class rptCuponesPendientesCobro
    Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

    End Sub
    Sub New(clsVarSes As ClsVariablesSesion)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' CargarDatos reads the logo and current time from this shared instance, so it must be set
        ' before that call.
        ClsVariablesSesion.Instancia = clsVarSes
    End Sub

    Public Sub CargarDatos(desde As DateTime, hasta As DateTime, Optional liquidados As Boolean? = Nothing)
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        Dim FechaActual As DateTime = ClsVariablesSesion.Instancia.FechaHora
        txtImpresion.Value = "Impresión: " & FechaActual.ToShortDateString & " " & FechaActual.ToShortTimeString

        txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString & vbCrLf


        ' Nothing leaves the status line off; True appends "Liquidados", False "Sin Liquidar".
        If liquidados IsNot Nothing Then
            txtFechas.Value &= "Cupones " & IIf(liquidados.Value, "Liquidados", "Sin Liquidar")
        End If


        ' The same nullable filter is passed on to the query.
        Dim lst As List(Of libro_diario) = modEntities.libro_diario.FillCuponesNoCobrados(desde, hasta, liquidados, False, False, False, Nothing)

        'Asigno la fuente de datos al reporte Pendientes de Cobro
        Me.Crosstab2.DataSource = lst

    End Sub


End Class
