Imports modEntities

''' <summary>
''' Actualización de Precios: the price calculations of the products (producto_calculo) dated from a day on,
''' with their kind and amount.
''' </summary>
Public Class rptActualizacionPrecios
    Inherits RptListado

    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        MyBase.New("Actualización de Precios")
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    Public Sub CargarDatos(ByVal desde As Date)
        Cargar("Desde " & desde.ToShortDateString,
               "SELECT c.fecha AS Fecha, p.id AS Codigo, p.descripcion AS Producto, IFNULL(t.tipo, '') AS Tipo, c.importe AS Importe" &
               " FROM producto_calculo c JOIN producto p ON p.id = c.producto_id LEFT JOIN tipo_producto_calculo t ON t.id = c.tipo_producto_calculo_id" &
               " WHERE c.fecha >= @p0 ORDER BY c.fecha, p.descripcion, c.id", desde.Date)
    End Sub

End Class
