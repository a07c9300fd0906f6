Imports System.Reflection
Imports System.Windows.Forms
Imports modEntities
Imports modReportes

Public Class FrmReportesTests

    ' Shows the form (its Load runs) and returns the texts of the message boxes it opened meanwhile,
    ' each closed as it is read.
    ' Mono's message box draws its text itself, so it is read from its field.
    Private Shared Function Mostrar(frm As FrmReportes) As List(Of String)
        Dim Mensajes As New List(Of String)
        Dim T As New Timer With {.Interval = 200}
        AddHandler T.Tick, Sub()
                               For Each F In Application.OpenForms.Cast(Of Form).Where(Function(x) x IsNot frm).ToList
                                   Dim Campo = F.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                   Mensajes.Add(If(Campo Is Nothing, F.Text, CStr(Campo.GetValue(F))))
                                   F.Close()
                               Next
                           End Sub
        T.Start()
        frm.Show()
        T.Stop()
        Return Mensajes
    End Function

    ' The start opens the form with a report name; with a name no report method has, Load answers
    ' that the report was not found and no filter is added.
    <Fact>
    Public Sub ReporteInexistenteAvisaYNoAgregaFiltros()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Dim frm As New FrmReportes With {.NombreFuncion = "ReporteQueNoExiste"}
        Dim Panel = CType(frm.Controls.Find("spcIzq", True).Single, SplitContainer).Panel1
        Dim Controles = Panel.Controls.Count

        Dim Mensajes = Mostrar(frm)

        Assert.Equal({"No se encontró el reporte especificado"}, Mensajes)
        Assert.Equal(Controles, Panel.Controls.Count)
        frm.Close()
    End Sub

End Class
