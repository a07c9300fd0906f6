Imports modEntities

''' <summary>
''' Reporte - Asistencias: per person and day of a period, the first and last mark of the time clock
''' (table asistencia, which the clock's own software fills) and how many marks there are.
''' </summary>
Public Class rptAsistencias
    Inherits RptListado

    Public Sub New()
        MyBase.New("Asistencias")
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date)
        Cargar(Periodo(desde, hasta),
               "SELECT CONCAT(e.apellido, ' ', e.nombre) AS Persona, DATE(a.fechahora) AS Fecha, TIME(MIN(a.fechahora)) AS Entrada," &
               " TIME(MAX(a.fechahora)) AS Salida, COUNT(*) AS Marcas" &
               " FROM asistencia a JOIN usuario u ON u.id = a.usuario_id JOIN entidad e ON e.id = u.entidad_id" &
               " WHERE DATE(a.fechahora) BETWEEN @p0 AND @p1" &
               " GROUP BY a.usuario_id, e.apellido, e.nombre, DATE(a.fechahora) ORDER BY Persona, Fecha",
               desde.Date, hasta.Date)
    End Sub

End Class
