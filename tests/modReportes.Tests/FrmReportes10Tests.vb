Imports System.Windows.Forms
Imports modEntities
Imports modReportes

''' <summary>
''' The reports of FrmReportes.10 as the start runs them: the form opened with the report's name (its
''' setup phase), the dates set, Aceptar, then the listing its viewer shows. Rows of ids 9910-9919.
''' </summary>
Public Class FrmReportes10Tests

    Private Shared Function Sql(Texto As String, ParamArray Valores() As Object) As Integer
        Return CInt(Mapeo.Ejecutar(ClsVariablesSesion.Instancia.getConn, Texto, Valores))
    End Function

    ''' <summary>The viewer's listing of the report named Nombre, on the dates Desde..Hasta and the filters Filtros sets.</summary>
    Private Shared Function Listar(Nombre As String, Desde As Date, Hasta As Date, Optional Filtros As Action(Of Control.ControlCollection) = Nothing) As String
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Dim frm As New FrmReportes With {.NombreFuncion = Nombre}
        Mensajes(AddressOf frm.Show)
        Dim Panel = CType(frm.Controls.Find("spcIzq", True).Single, SplitContainer).Panel1
        CType(Panel.Controls("Fecha1"), DateTimePicker).Value = Desde
        CType(Panel.Controls("Fecha2"), DateTimePicker).Value = Hasta
        Filtros?.Invoke(Panel.Controls)
        Mensajes(AddressOf CType(frm.Controls.Find("btnAceptar", True).Single, Button).PerformClick)
        Dim Listado = CType(frm.Controls.Find("ReportViewer1", True).Single, Telerik.ReportViewer.WinForms.ReportViewer).Listado
        frm.Close()
        Return Listado
    End Function

    ''' <summary>Goods income 51100000 and expenses 42000000 (the settings' defaults), with a child each, and one entry of each in May 2019.</summary>
    Private Shared Sub Cuentas(Optional Real As Boolean = True)
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Sql("DELETE FROM libro_diario WHERE proceso_id BETWEEN 9910 AND 9919")
        Sql("DELETE FROM proceso WHERE id BETWEEN 9910 AND 9919")
        Sql("DELETE FROM cuenta WHERE id IN (51100000, 51110000, 42000000, 42100000)")
        Sql("INSERT INTO cuenta (id, madre_id, descripcion) VALUES (51100000, 0, 'INGRESOS VENTAS MERCADERIA'), (51110000, 51100000, 'VENTAS MOSTRADOR'), (42000000, 0, 'GASTOS GENERALES'), (42100000, 42000000, 'ALQUILERES')")
        Sql("INSERT INTO proceso (id, sucursal_id, usuario_id, fechahora, fecha_operacion) VALUES (9910, 1, 1, '2019-05-10', '2019-05-10'), (9911, 1, 1, '2019-05-12', '2019-05-12')")
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, sucursal_id, debe, haber, vencimiento, reg_real) VALUES (9910, 51110000, 1, 0, 1500, '2019-05-10', @p0), (9911, 42100000, 1, 400, 0, '2019-05-12', @p0), (9911, 42100000, 1, 99, 0, '2019-06-12', @p0)", Real)
        ClsEnumerados.Instancia.Cuentas = Nothing
    End Sub

    ' A sale of a child of the goods income account is a product sale; an expense under 42000000 groups under it.
    <Fact>
    Public Sub EstadoResultadosAgrupaVentasYEgresosDelPeriodo()
        Cuentas()
        Dim Listado = Listar("EstadoResultados", #2019-05-01#, #2019-05-31#)
        Assert.Contains("PRODUCTOS | 1 | ", Listado)
        Assert.Contains("| 51110000 | 51100000 | 1 | VENTAS MOSTRADOR | INGRESOS VENTAS MERCADERIA | 0 | 0 | 0 | CASA CENTRAL | 0.0000 | 1500.0000 |", Listado)
        Assert.Contains("| 42100000 | 42000000 | 1 | ALQUILERES | GASTOS GENERALES | 0 | 0 | 0 | CASA CENTRAL | 400.0000 | 0.0000 |", Listado)
        Assert.DoesNotContain("99.0000", Listado)
    End Sub

End Class
