Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' The base of the report helper classes (Cls*) and of the session: the session's connection,
    ''' transaction and dates, and a query helper.
    ''' </summary>
    Public Class ClsMain

        Public Shared ReadOnly Property getConn As MySqlConnection
            Get
                Return ClsVariablesSesion.Instancia.getConn
            End Get
        End Property

        Public Shared ReadOnly Property gettrn As MySqlTransaction
            Get
                Return ClsVariablesSesion.Instancia.gettrn
            End Get
        End Property

        ''' <summary>Begins the session's transaction (gettrn) when none is open.</summary>
        Public Shared Sub IniciarTrn()
            Dim Trn = gettrn
        End Sub

        ''' <summary>The database server's date and time.</summary>
        Public Shared ReadOnly Property FechaHora As Date
            Get
                Return CDate(Mapeo.Escalar(getConn, "SELECT NOW()"))
            End Get
        End Property

        Public Shared ReadOnly Property FechaHoy As Date
            Get
                Return FechaHora.Date
            End Get
        End Property

        ''' <summary>The first day of Fecha's month.</summary>
        Public Function FirstDay(ByVal Fecha As Date) As Date
            Return New Date(Fecha.Year, Fecha.Month, 1)
        End Function

        ''' <summary>The rows of a SELECT on the session's connection, each mapped to a new T.</summary>
        Public Shared Function getList(Of T As New)(ByVal Sql As String) As List(Of T)
            Return Mapeo.Consultar(Of T)(getConn, Sql)
        End Function

    End Class

End Namespace
