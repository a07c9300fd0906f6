Imports modEntities

''' <summary>Pendientes de Taller: the work orders of the session's branch that are at a workshop now (their last step sent them), with the workshop and the day they left.</summary>
Public Class rptOrdenesEnProveedor
    Inherits RptListado

    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        MyBase.New("Pendientes de Taller")
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    Public Sub CargarDatos()
        Dim Conn = ClsVariablesSesion.Instancia.getConn
        Dim Ordenes = Consultar(Of orden)(Conn, "SELECT o.* FROM orden o WHERE o.sucursal_id = @p0 AND EXISTS (SELECT 1 FROM orden_linea l WHERE l.orden_id = o.id AND l.estado = 'ENVIADA' AND l.proveedor_id > 0) ORDER BY o.fecha_hora, o.id",
                                          ClsVariablesSesion.Instancia.Sucursal.id)
        tblDatos.DataSource = (From o In Ordenes Where o.v_Estado = "ENVIADA"
                               Let Envio = o.v_lstOrdenLineaEnvios.Last
                               Select New With {.Orden = o.numero, .Fecha = o.fecha_hora, .Cliente = o.v_ClienteAyN, .Taller = Envio.Proveedor.razon_social, .Enviada = Envio.fechahora,
                                                .Dias = (ClsMain.FechaHora.Date - Envio.fechahora.Date).Days}).ToList
    End Sub

End Class
