Imports System.Runtime.CompilerServices

Namespace Global.modEntities

    ''' <summary>
    ''' The tables that the reports query with LINQ through ClsVariablesSesion.contexto (as they would an
    ''' Entity Framework context), each one all its rows read by the shared mapper when asked for.
    ''' </summary>
    Public Class ContextoConsultas

        Private Shared Function Tabla(Of T As New)(ByVal Nombre As String) As IQueryable(Of T)
            Return Mapeo.Consultar(Of T)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM " & Nombre & " ORDER BY id").AsQueryable
        End Function

        Public ReadOnly Property factura_linea As IQueryable(Of modEntities.factura_linea)
            Get
                Return Tabla(Of modEntities.factura_linea)("factura_linea")
            End Get
        End Property

        Public ReadOnly Property cred_deb As IQueryable(Of modEntities.cred_deb)
            Get
                Return Tabla(Of modEntities.cred_deb)("cred_deb")
            End Get
        End Property

    End Class

    Public Module Extensiones

        ''' <summary>The rows as they are: the entities read here are not tracked for saving.</summary>
        <Extension>
        Public Function AsNoTracking(Of T)(ByVal Consulta As IQueryable(Of T)) As IQueryable(Of T)
            Return Consulta
        End Function

        ''' <summary>The value under Nombre of the JSON object in an adicional text, Nothing when it is blank or lacks it.</summary>
        <Extension>
        Public Function getAdicional(ByVal Adicional As String, ByVal Nombre As String) As String
            If String.IsNullOrWhiteSpace(Adicional) Then Return Nothing
            Return Newtonsoft.Json.Linq.JObject.Parse(Adicional)(Nombre)?.ToString()
        End Function

    End Module

End Namespace
