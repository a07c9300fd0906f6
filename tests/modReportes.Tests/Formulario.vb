Imports System.Windows.Forms
Imports modEntities
Imports modReportes

''' <summary>
''' FrmReportes as the start runs it: opened with a report's name (its setup phase adds the filters),
''' the period set in its date filters, a button clicked, and the report its viewer holds read back.
''' </summary>
Friend Module Formulario

    ''' <summary>Opens the form on the start's session and sets Desde..Hasta in Fecha1, Fecha2 or FechaAmigable1.</summary>
    Friend Function Abrir(Nombre As String, Desde As Date, Hasta As Date) As FrmReportes
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Dim Frm As New FrmReportes With {.NombreFuncion = Nombre}
        Mensajes(AddressOf Frm.Show)
        For Each C As Control In CType(Control(Frm, "spcIzq"), SplitContainer).Panel1.Controls
            If C.Name = "Fecha1" Then CType(C, DateTimePicker).Value = Desde
            If C.Name = "Fecha2" Then CType(C, DateTimePicker).Value = Hasta
            If C.Name = "FechaAmigable1" Then
                Dim P = C.Controls.OfType(Of DateTimePicker).ToList
                P(0).Value = Desde
                P(1).Value = Hasta.Date.AddDays(1).AddSeconds(-1)
            End If
        Next
        Return Frm
    End Function

    Friend Function Control(Frm As Form, Nombre As String) As Control
        Return Frm.Controls.Find(Nombre, True).FirstOrDefault
    End Function

    ''' <summary>Clicks a button of the form; returns the messages it showed (Dialogos.Mensajes).</summary>
    Friend Function Pulsar(Frm As Form, Optional Boton As String = "btnAceptar", Optional Atender As Func(Of Form, Boolean) = Nothing) As List(Of String)
        Return Mensajes(Sub() CType(Control(Frm, Boton), Button).PerformClick(), Atender)
    End Function

    Friend Function Reporte(Frm As Form) As Telerik.Reporting.Report
        Return CType(CType(Control(Frm, "ReportViewer1"), Telerik.ReportViewer.WinForms.ReportViewer).Report, Telerik.Reporting.Report)
    End Function

    ''' <summary>The viewer's text listing of its report.</summary>
    Friend Function Listado(Frm As Form) As String
        Return CType(Control(Frm, "ReportViewer1"), Telerik.ReportViewer.WinForms.ReportViewer).Listado
    End Function

    ''' <summary>The rows of the report's data item Item (a DataTable's rows or the list's objects).</summary>
    Friend Function Filas(Frm As Form, Optional Item As String = "tblDatos") As List(Of Object)
        Dim Origen = CType(Reporte(Frm).Items.Find(Item, True).Single, Telerik.Reporting.DataItem).DataSource
        If TypeOf Origen Is DataTable Then Return CType(Origen, DataTable).Rows.Cast(Of Object).ToList
        Return CType(Origen, IEnumerable).Cast(Of Object).ToList
    End Function

    ''' <summary>The field Nombre of each row of the report's data item Item, or of the report's own rows when Item is Nothing.</summary>
    Friend Function Campo(Rpt As Telerik.Reporting.Report, Item As String, Nombre As String) As Object()
        Dim Origen = If(Item Is Nothing, Rpt.DataSource, CType(Rpt.Items.Find(Item, True)(0), Telerik.Reporting.DataItem).DataSource)
        Return CType(Origen, IEnumerable).Cast(Of Object).Select(Function(o) o.GetType.GetProperty(Nombre).GetValue(o)).ToArray
    End Function

End Module
