' Fills the report's shared lists lstOrdMatTaller and lstOrdTrabTaller with an order's materials
' and labour. When v_Taller has an id, these come from the extraordinary entries of lines typed
' "3RO", and duplicate ids are then removed; the Option Compare Text setting makes that "3RO"
' check case-insensitive.
Option Compare Text

Imports System.Drawing
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities
Imports modFunciones
Imports modRecursos

Partial Public Class rptComprobCompostura
    Inherits Telerik.Reporting.Report

#Region "MaterialesTrabajosTaller"
    Private Sub MaterialesTrabajosTaller(ByVal orden As orden)
        ' An id of 0 takes the order's own lists as they are, with no duplicate removal.
        If orden.v_Taller.id = 0 Then
            lstOrdMatTaller = orden.lst_OrdenMaterial
            lstOrdTrabTaller = orden.lst_OrdenTrabajo
        Else
            If orden.lst_OrdenLinea.Exists(Function(x As orden_linea) x.lst_orden_extraordinaria.Count > 0) Then
                lstOrdMatTaller.Clear()
                lstOrdTrabTaller.Clear()
                For Each ologTaller As orden_linea In orden.lst_OrdenLinea.FindAll(Function(x As orden_linea) x.v_tipoTaller = "3RO")
                    ' Only entries with orden_material_id above 0 add a material. An entry with
                    ' both ids set adds to both lists.
                    lstOrdMatTaller.AddRange((From x As orden_extraordinaria In ologTaller.lst_orden_extraordinaria.FindAll(Function(x) x.orden_material_id > 0) Select x.Orden_material))
                    lstOrdTrabTaller.AddRange((From x As orden_extraordinaria In ologTaller.lst_orden_extraordinaria.FindAll(Function(x) x.orden_trabajo_id > 0) Select x.Orden_trabajo))
                Next
            Else
                lstOrdMatTaller = orden.lst_OrdenMaterial
                lstOrdTrabTaller = orden.lst_OrdenTrabajo
            End If

            ' Keeps the first item for each id, so ids 5, 5, 7 become 5, 7 in first-seen order.
            lstOrdMatTaller = (From m In lstOrdMatTaller Group By id = m.id Into Group Select Group.First).ToList
            lstOrdTrabTaller = (From t In lstOrdTrabTaller Group By id = t.id Into Group Select Group.First).ToList
        End If
    End Sub
#End Region


End Class
