Namespace Global.modEntities

    ''' <summary>The session's dates and query helper of ClsMain, for the files that import modEntities alone.</summary>
    Public Module Funciones

        Public ReadOnly Property FechaHora As Date
            Get
                Return ClsMain.FechaHora
            End Get
        End Property

        Public ReadOnly Property FechaHoy As Date
            Get
                Return ClsMain.FechaHoy
            End Get
        End Property

        Public Function getList(Of T As New)(ByVal Sql As String) As List(Of T)
            Return ClsMain.getList(Of T)(Sql)
        End Function

    End Module

End Namespace
