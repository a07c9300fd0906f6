Namespace Global.modEntities

    ''' <summary>
    ''' A row of the table rol_restriccion: what a role may not see. dias_consulta limits how many days back
    ''' the reports of its users may start (0: no limit).
    ''' </summary>
    Public Class rol_restriccion
        Inherits EntidadBase

        Public Property id As Integer
        Public Property rol_id As Integer
        Public Property dias_consulta As Integer

        ''' <summary>The earliest date the session's user may query (the strictest of its roles), or Nothing without a limit.</summary>
        Public Shared Function FechaMinimaConsulta() As Date?
            Dim Dias = Escalar(ClsVariablesSesion.Instancia.getConn,
                               "SELECT MIN(rr.dias_consulta) FROM rol_restriccion rr JOIN usuario_rol ur ON ur.rol_id = rr.rol_id WHERE ur.usuario_id = @p0 AND rr.dias_consulta > 0",
                               ClsVariablesSesion.Instancia.Usuario.id)
            If Dias Is Nothing OrElse IsDBNull(Dias) Then Return Nothing
            Return ClsMain.FechaHoy.AddDays(-CInt(Dias))
        End Function

        ''' <summary>Whether a report may start at Fecha; when not, tells the user the earliest date allowed.</summary>
        Public Shared Function ValidarFechaConsulta(ByVal Fecha As Date) As Boolean
            Dim FMin = FechaMinimaConsulta()
            If Not FMin.HasValue OrElse Fecha >= FMin.Value Then Return True
            MessageBox.Show("Su rol no permite consultar antes del " & FMin.Value.ToShortDateString, "Consulta histórica", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End Function

    End Class

End Namespace
