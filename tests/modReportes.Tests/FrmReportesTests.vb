Imports System.Windows.Forms
Imports modEntities
Imports modReportes

Public Class FrmReportesTests

    ' The start opens the form with a report name; with a name no report method has, Load answers
    ' that the report was not found and no filter is added.
    <Fact>
    Public Sub ReporteInexistenteAvisaYNoAgregaFiltros()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Dim frm As New FrmReportes With {.NombreFuncion = "ReporteQueNoExiste"}
        Dim Panel = CType(frm.Controls.Find("spcIzq", True).Single, SplitContainer).Panel1
        Dim Controles = Panel.Controls.Count

        Dim Mensajes = Dialogos.Mensajes(Sub() frm.Show())

        Assert.Equal({"No se encontró el reporte especificado"}, Mensajes)
        Assert.Equal(Controles, Panel.Controls.Count)
        frm.Close()
    End Sub

End Class
