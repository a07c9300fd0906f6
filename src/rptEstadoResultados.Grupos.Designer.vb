Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modFunciones
Imports modEntities
Partial Class rptEstadoResultados
    Inherits Telerik.Reporting.Report

#Region "COMPLETAR GRUPOS"
    Private desde As DateTime
    Private hasta As DateTime
    Private conciliados As Nullable(Of Boolean)
    Private reg_real As Nullable(Of Boolean)
    Private Sub CargarDatos()
        lstMercaderias = libro_diario.FillListGenerico(ClsVariablesSesion.Instancia.getConn, lstCtaMercId, desde, hasta, 0, sucursalId, conciliados, reg_real, True, False, False, False, Nothing, "", False, False, False, Nothing)
        lstServicios = libro_diario.FillListGenerico(ClsVariablesSesion.Instancia.getConn, lstCtaServId, desde, hasta, 0, sucursalId, conciliados, reg_real, True, False, False, False, Nothing, "", False, False, False, Nothing)
        lstEgresos = libro_diario.FillListGenerico(ClsVariablesSesion.Instancia.getConn, lstCtaEgrId, desde, hasta, 0, sucursalId, conciliados, reg_real, True, False, False, False, Nothing, "", False, False, False, Nothing)
        For Each l As libro_diario In lstEgresos
            l.Cuenta = lstCuentasAux.Find(Function(x) x.id = l.cuenta_id)
        Next
        lstImpuestos = libro_diario.FillListGenerico(ClsVariablesSesion.Instancia.getConn, lstCtaImpId, desde, hasta, 0, sucursalId, conciliados, reg_real, True, False, False, False, Nothing, "", False, False, False, Nothing)
        'tomamos el debe como el haber
        For Each l As libro_diario In lstImpuestos
            Dim deb = l.debe
            l.debe = l.haber
            l.haber = deb
        Next
    End Sub

#End Region

End Class
