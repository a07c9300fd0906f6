Imports System.Reflection
Imports System.Windows.Forms
Imports modEntities
Imports modReportes
Imports Telerik.Reporting.Processing

''' <summary>The screens and public classes that other modules of the ERP call, on rows inserted in MariaDB.</summary>
Public Class PublicasTests

    Private Const Cliente As Integer = 992601

    Private Shared Function Sql(Texto As String, ParamArray Valores() As Object) As Integer
        Return CInt(Mapeo.Ejecutar(ClsVariablesSesion.Instancia.getConn, Texto, Valores))
    End Function

    ''' <summary>The client 992601 and the branch's entity 992600, then the session on the start's rows.</summary>
    Private Shared Sub Preparar()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Sql("DELETE FROM entidad WHERE id = 992600")
        Sql("INSERT INTO entidad (id, apellido, domicilio) VALUES (992600, 'SUCURSAL', 'SAN MARTIN 100')")
        Sql("UPDATE sucursal SET entidad_id = 992600 WHERE id = 1")
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Sql("DELETE FROM entidad WHERE id = @p0", Cliente)
        Sql("DELETE FROM cliente WHERE entidad_id = @p0", Cliente)
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (@p0, 'PEREZ', 'JUAN')", Cliente)
        Sql("INSERT INTO cliente (entidad_id) VALUES (@p0)", Cliente)
    End Sub

    ''' <summary>A currency, one note of Denominacion in it, and its movement of Tipo in the operation Proceso.</summary>
    Private Shared Sub Billete(Proceso As Integer, Moneda As Integer, Denominacion As Decimal, Serie As String, Tipo As String)
        Dim id = Sql("INSERT INTO billete (moneda_id, denominacion, nro_serie) VALUES (@p0, @p1, @p2)", Moneda, Denominacion, Serie)
        Sql("INSERT INTO billete_movimiento (billete_id, proceso_id, tipo) VALUES (@p0, @p1, @p2)", id, Proceso, Tipo)
    End Sub

    ' The notes received for an invoice: the client, the amount in words per currency and one cell per note.
    <Fact>
    Public Sub ConsultaReportsBilletesDeUnaFactura()
        Preparar()
        Dim Moneda = Sql("INSERT INTO moneda (nombre, simbolo) VALUES ('PESOS', '$')")
        Dim Proceso = Sql("INSERT INTO proceso (usuario_id, sucursal_id) VALUES (1, 1)")
        Sql("INSERT INTO factura (proceso_id, entidad_id, usuario_id, sucursal_id, fecha, tipo) VALUES (@p0, @p1, 1, 1, '2019-05-10', 'VENTA')", Proceso, Cliente)
        Billete(Proceso, Moneda, 100, "A001", "INGRESO")
        Billete(Proceso, Moneda, 20, "A002", "INGRESO")
        Billete(Proceso, Moneda, 10, "A003", "EGRESO")
        Dim frm As New FrmConsultaReports
        frm.ReporteBilletes(BilletesDe(Proceso))
        Dim Listado = frm.ReportViewer1.Listado
        Assert.Contains("txtDetalle: Recibí de PEREZ, JUAN la suma de: PESOS ciento veinte.", Listado)
        Assert.Contains("| A002 | 20.00 |", Listado)
        Assert.DoesNotContain("A003", Listado)
        frm.Close()
    End Sub

    Private Shared Function BilletesDe(Proceso As Integer) As List(Of billete_movimiento)
        Return Mapeo.Consultar(Of billete_movimiento)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM billete_movimiento WHERE proceso_id = @p0", Proceso)
    End Function

    <Fact>
    Public Sub ConsultaReportsSinBilletesAvisa()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Dim frm As New FrmConsultaReports
        Assert.Equal({"No se encontraron billetes."}, Mensajes(Sub() frm.ReporteBilletes(New List(Of billete_movimiento))))
        Assert.Null(frm.ReportViewer1.Report)
        frm.Close()
    End Sub

    ' A transfer shows its values grouped by kind and the notes it carried, and the form opens.
    <Fact>
    Public Sub ConsultaReportsTransferencia()
        Preparar()
        Dim Moneda = Sql("INSERT INTO moneda (nombre, simbolo) VALUES ('DOLAR', 'U$S')")
        Dim Cuenta = Sql("INSERT INTO cuenta (descripcion, moneda_id) VALUES ('CAJA DOLARES', @p0)", Moneda)
        Dim Proceso = Sql("INSERT INTO proceso (usuario_id, sucursal_id) VALUES (1, 1)")
        Dim Tr = Sql("INSERT INTO transferencia (nro_transferencia, proceso_id, sucursal_origen_id, sucursal_destino_id, observacion) VALUES (7, @p0, 1, 1, 'URGENTE')", Proceso)
        Sql("INSERT INTO transferencia_linea (transferencia_id, cuenta_id, importe) VALUES (@p0, @p1, 30), (@p0, @p1, 20)", Tr, Cuenta)
        Sql("INSERT INTO transferencia_linea (transferencia_id, cuenta_id, cheque_id, importe, comprobante) VALUES (@p0, @p1, 5, 70, 'CH 123')", Tr, Cuenta)
        Billete(Proceso, Moneda, 50, "D001", "EGRESO")
        Dim frm As New FrmConsultaReports
        frm.ReporteTransferencia(Mapeo.PorId(Of transferencia)(ClsVariablesSesion.Instancia.getConn, "transferencia", Tr))
        Dim Listado = frm.ReportViewer1.Listado
        Assert.True(frm.Visible)
        Assert.Contains("txtObservacion: Observaciones: URGENTE", Listado)
        Assert.Contains("CAJA | 0 | 50.0000 |", Listado)
        Assert.Contains("CHEQUES | " & Cuenta & " | 70.0000 | CH 123 |", Listado)
        Assert.Contains("D001 | 50.00 |", Listado)
        frm.Close()
    End Sub

    ' The report engine runs an aggregate per group and merges partial results: CountDistinct counts a
    ' value once, SumarDistintos adds an amount once per id.
    <Fact>
    Public Sub AgregadosCuentanYSumanDistintos()
        Dim A As New CountDistinctAggregate, B As New CountDistinctAggregate
        A.Init() : B.Init()
        For Each v In {"x", "y", "x"} : A.Accumulate({v}) : Next
        For Each v In {"y", "z"} : B.Accumulate({v}) : Next
        A.Merge(B)
        Assert.Equal(3, A.GetValue())
        Dim S As New SumarDistintos, T As New SumarDistintos
        S.Init() : T.Init()
        S.Accumulate({100.0, 1}) : S.Accumulate({100.0, 1}) : S.Accumulate({50.0, 2})
        T.Accumulate({25.0, 3})
        S.Merge(T)
        Assert.Equal(175.0, CDbl(S.GetValue()))
        Dim C As New ConcatDistinctString
        C.Init()
        For Each v In {"A", "B", "A"} : C.Accumulate({v}) : Next
        Assert.Equal("A | B", C.GetValue())
    End Sub

    ' The vehicles of the fleet come from the service at URL_API (a small one on this machine), with the
    ' period's dates in the query.
    <Fact>
    Public Sub WebServicesLeeLosVehiculosDelServicio()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Dim Puerto = New Random().Next(20000, 40000)
        Dim Pedido As String = Nothing
        Using Servicio As New System.Net.HttpListener
            Servicio.Prefixes.Add("http://127.0.0.1:" & Puerto & "/")
            Servicio.Start()
            Dim Atender = Threading.Tasks.Task.Run(Sub()
                                                       Dim Ctx = Servicio.GetContext()
                                                       Pedido = Ctx.Request.Url.PathAndQuery
                                                       Dim Cuerpo = Text.Encoding.UTF8.GetBytes("[{""id"":7,""brand"":""FORD"",""plate"":""AB123CD"",""cliente_id"":5}]")
                                                       Ctx.Response.OutputStream.Write(Cuerpo, 0, Cuerpo.Length)
                                                       Ctx.Response.Close()
                                                   End Sub)
            For Each p In {"URL_API", "USUARIO_API", "CLAVE_API", "USUARIO_ID_SIUT"}
                Sql("DELETE FROM parametro WHERE nombre = @p0", p)
            Next
            Sql("INSERT INTO parametro (nombre, valor) VALUES ('URL_API', @p0), ('USUARIO_API', 'u'), ('CLAVE_API', 'c'), ('USUARIO_ID_SIUT', '29')", "http://127.0.0.1:" & Puerto & "/ws")
            Dim Vehiculos = New ClsWebServices().getVehiculosCliente(#2019-03-05#, #2019-03-31#)
            Atender.Wait(5000)
            Assert.Equal("/ws/reports/fleets/summary?user_id=29&date_from=2019-03-05&date_to=2019-03-31", Pedido)
            Assert.Equal("AB123CD", Vehiculos.Single.plate)
        End Using
    End Sub

    ' A colouring rule on importe: the report's filter keeps a row by the id of the first rule it meets.
    <Fact>
    Public Sub ReglasDanLaReglaQueCumpleElValor()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Sql("DELETE FROM regla_aplica WHERE nombre = 'PRUEBA PUB26'")
        Dim Aplica = Sql("INSERT INTO regla_aplica (nombre) VALUES ('PRUEBA PUB26')")
        Dim Campo = Sql("INSERT INTO regla_campo (regla_aplica_id, nombre, tipo) VALUES (@p0, 'importe', 'Numero')", Aplica)
        Dim Alta = Sql("INSERT INTO regla (regla_aplica_id, nombre, color) VALUES (@p0, 'ALTA', 'Red')", Aplica)
        Sql("INSERT INTO regla_condicion (regla_id, regla_campo_id, operador, valor) VALUES (@p0, @p1, '>=', '1000,5')", Alta, Campo)
        Dim Reglas As New ClsReglas
        Reglas.SetReglaAplica("PRUEBA PUB26")
        Assert.Equal(Alta, ClsReglas.getReglaId("importe", 2000))
        Assert.Equal(0, ClsReglas.getReglaId("importe", "999,9"))
    End Sub

    ' A credit note prints its title and the legend of a test voucher under it.
    <Fact>
    Public Sub TituloComprobantePruebaEnNotaDeCredito()
        Dim Seccion As New Telerik.Reporting.PageHeaderSection
        Dim Titulo As New Telerik.Reporting.TextBox
        Seccion.Items.Add(Titulo)
        Assert.True(AplicarTituloNota(New factura With {.tipo_factura = "nota de credito "}, Titulo))
        Assert.Equal("Nota de Crédito", Titulo.Value)
        Assert.Equal(LEYENDA_COMPROBANTE_X, CType(Seccion.Items(1), Telerik.Reporting.TextBox).Value)
        Assert.False(AplicarTituloNota(New factura With {.tipo_factura = "VENTA"}, New Telerik.Reporting.TextBox))
    End Sub

End Class
