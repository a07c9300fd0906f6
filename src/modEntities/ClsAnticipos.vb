Namespace Global.modEntities

    ''' <summary>
    ''' A client's advances: the lines of its invoices whose service is of kind ANTICIPO.
    ''' CargarAnticipos(True) loads the advances received (positive price), CargarAnticipos(False)
    ''' the lines of later invoices that deduct them (negative price), into lst_FacturaLinea.
    ''' </summary>
    Public Class ClsAnticipos

        Private ReadOnly VarSes As ClsVariablesSesion

        Public Property Cliente As cliente
        Public Property lst_FacturaLinea As New List(Of factura_linea)

        Public Sub New(ByVal VarSes As ClsVariablesSesion)
            Me.VarSes = VarSes
        End Sub

        Public Sub CargarAnticipos(ByVal Recibidos As Boolean)
            lst_FacturaLinea = Consultar(Of factura_linea)(VarSes.getConn, "SELECT fl.*, f.proceso_id, f.fecha FROM factura_linea fl JOIN factura f ON f.id = fl.factura_id " &
                "WHERE f.entidad_id = @p0 AND f.anulado = 0 AND fl.servicio_id > 0 AND " & If(Recibidos, "fl.precio > 0", "fl.precio < 0") & " ORDER BY fl.id", Cliente.entidad_id) _
                .FindAll(Function(x) x.Servicio IsNot Nothing AndAlso x.Servicio.vEsTipo("ANTICIPO"))
        End Sub

    End Class

End Namespace
