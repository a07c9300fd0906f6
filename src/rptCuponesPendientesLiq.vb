' Fills a card payment report for a date range: build it, optionally with a session that becomes
' the shared instance, then call CargarDatos to set the header, the sort choices and the rows.
Imports modEntities
Imports modFunciones

Partial Public Class rptCuponesPendientesLiq

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(clsVarSes As ClsVariablesSesion)
        InitializeComponent()
        ' Replaces the shared session instance, so CargarDatos reads this session's branch, clock
        ' and connection.
        ClsVariablesSesion.Instancia = clsVarSes
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date)

        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString
        Dim fechaHora As Date = ClsVariablesSesion.Instancia.FechaHora
        txtImpresion.Value = "Impresión: " & fechaHora.ToShortDateString & " " & fechaHora.ToShortTimeString
        ' These member names match Cadena's id and valor properties, so the value "LOTE" is shown
        ' as "Lote/Cupón".
        With Me.ReportParameters("parOrden")
            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "valor"
        End With

        Dim lOrdenar As New List(Of Cadena)
        lOrdenar.Add(New Cadena("FECHA", "Fecha"))
        lOrdenar.Add(New Cadena("LOTE", "Lote/Cupón"))

        Me.ReportParameters("parOrden").AvailableValues.DataSource = lOrdenar
        ' The default must equal an id in the list above.
        Me.ReportParameters("parOrden").Value = "LOTE"
        'Carga de los datos del reporte.
        Dim LT_lote_liquidacion_cta As New List(Of pago_tarjeta)
        ' Rows come from the desde–hasta range over the session connection.
        LT_lote_liquidacion_cta = pago_tarjeta.FillListByParameters(ClsVariablesSesion.Instancia.getConn, desde, hasta, 0, 0, False, True, False, False, True, 0, False)
        Me.DataSource = LT_lote_liquidacion_cta


    End Sub

    Private Class Cadena
        Public Sub New(id As String, valor As String)
            Me.id = id
            Me.valor = valor
        End Sub
        Public Property id() As String

        Public Property valor() As String
    End Class
End Class
