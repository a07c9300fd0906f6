Imports modEntities

''' <summary>Remitos Pendientes: the delivery notes received from suppliers that no invoice took yet, of one supplier (Nothing: all).</summary>
Public Class rptRemitosPendientes
    Inherits RptListado

    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        MyBase.New("Remitos Pendientes")
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    ''' <summary>The table of the notes, as the supplier statements read it.</summary>
    Friend ReadOnly Property ctbRemitos As Telerik.Reporting.Table
        Get
            Return tblDatos
        End Get
    End Property

    Public Sub CargarDatos(ByVal Proveedor As entidad)
        Cargar("al " & ClsMain.FechaHoy.ToShortDateString,
               "SELECT r.fechahora AS Fecha, r.num_remito AS Numero, TRIM(CONCAT(e.apellido, ' ', e.nombre)) AS Proveedor, COALESCE(SUM(rl.cantidad), 0) AS Cantidad" &
               " FROM remito r JOIN entidad e ON e.id = r.entidad_origen_id LEFT JOIN remito_linea rl ON rl.remito_id = r.id" &
               " WHERE r.factura_id = 0 AND r.anulado = 0 AND (@p0 = 0 OR r.entidad_origen_id = @p0)" &
               " GROUP BY r.id, r.fechahora, r.num_remito, e.apellido, e.nombre ORDER BY r.fechahora, r.id",
               If(Proveedor Is Nothing, 0, Proveedor.id))
    End Sub

End Class
