Imports modEntities

''' <summary>The deposits chosen for a wholesale price list, and the sectors that hold them.</summary>
Public Class FiltroDeposito

    Public Property lstDeposito As New List(Of deposito)

    Public Function buscarSector(ByVal s As sector) As Boolean
        Return lstDeposito.Exists(Function(d) d.sector_id = s.id)
    End Function

End Class
