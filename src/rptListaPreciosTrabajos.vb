Imports modEntities

''' <summary>Listado de Trabajos: each job with its prices.</summary>
Public Class rptListaPreciosTrabajos
    Inherits RptListado

    Public Sub New()
        MyBase.New("Listado de Trabajos")
    End Sub

    Public Sub CargarDatos()
        ' The inner join leaves out jobs with no price row. Prices with no currency show an empty
        ' symbol, and tp.id orders variants with the same name.
        Cargar("", "SELECT t.descripcion AS Trabajo, tp.descripcion AS Variante, IFNULL(m.simbolo, '') AS Moneda, tp.precio AS Precio, tp.observacion AS Observacion" &
               " FROM trabajo t JOIN trabajo_precio tp ON tp.trabajo_id = t.id LEFT JOIN moneda m ON m.id = tp.moneda_id ORDER BY t.descripcion, tp.descripcion, tp.id")
    End Sub

End Class
