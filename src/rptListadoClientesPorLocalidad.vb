Imports modEntities

''' <summary>Listado de Clientes por localidad: the active clients, by locality and name.</summary>
Public Class rptListadoClientesPorLocalidad
    Inherits RptListado

    Public Sub New()
        MyBase.New("Listado de Clientes por localidad")
    End Sub

    Public Sub CargarDatos()
        ' Clients with no locality get an empty name and sort first. Sorting is by surname and
        ' then first name, not by the joined text.
        Cargar("",
               "SELECT IFNULL(l.nombre, '') AS Localidad, CONCAT(e.apellido, ', ', e.nombre) AS Cliente, e.domicilio AS Domicilio, e.nro_documento AS Documento" &
               " FROM cliente c JOIN entidad e ON e.id = c.entidad_id LEFT JOIN localidad l ON l.id = e.localidad_id" &
               " WHERE e.baja = 0 ORDER BY Localidad, e.apellido, e.nombre")
    End Sub

End Class
