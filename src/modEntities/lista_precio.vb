Namespace Global.modEntities

    ''' <summary>A price list (table lista_precio); one that depends on another (lista_precio_depende_id) derives its prices from that base.</summary>
    Public Class lista_precio
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nombre As String = ""
        Public Property descripcion As String = ""
        Public Property lista_precio_depende_id As Integer

        ''' <summary>The base list this one depends on, following the chain up to a list that depends on none.</summary>
        Public Function vListaPrecioDependeBase(ByVal p1 As Object, ByVal p2 As Object) As lista_precio
            Dim Lista = Me
            Dim Vistos As New HashSet(Of Integer)
            While Lista.lista_precio_depende_id <> 0 AndAlso Vistos.Add(Lista.id)
                Dim Base = PorId(Of lista_precio)(ClsVariablesSesion.Instancia.getConn, "lista_precio", Lista.lista_precio_depende_id)
                If Base Is Nothing Then Exit While
                Lista = Base
            End While
            Return Lista
        End Function

    End Class

End Namespace
