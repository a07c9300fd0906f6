Imports modEntities

''' <summary>Listado de Trabajos por Rubros: the jobs under their rubro, with their prices.</summary>
Public Class rptListaRubroTrabajos
    Inherits RptListado

    Public Sub New()
        MyBase.New("Listado de Trabajos por Rubros")
    End Sub

    Public Sub CargarDatos()
        Cargar("", "SELECT IFNULL(r.descripcion, '') AS Rubro, t.descripcion AS Trabajo, IFNULL(tp.descripcion, '') AS Variante, tp.precio AS Precio" &
               " FROM trabajo t LEFT JOIN rubro r ON r.id = t.rubro_id LEFT JOIN trabajo_precio tp ON tp.trabajo_id = t.id ORDER BY Rubro, t.descripcion, tp.id")
    End Sub

End Class
