Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A value of a property recorded for a stock unit at fecha_hora (table propiedad_producto_stk); later rows replace earlier ones.</summary>
    Public Class propiedad_producto_stk
        Inherits EntidadBase

        Public Property id As Integer
        Public Property producto_stk_id As Integer
        Public Property propiedad_id As Integer
        Public Property valor As String = ""
        Public Property observaciones As String = ""
        Public Property responsable As String = ""
        Public Property fecha_hora As Date

        Private _Propiedad As propiedad
        Public ReadOnly Property Propiedad As propiedad
            Get
                Return Referencia(_Propiedad, "propiedad", propiedad_id)
            End Get
        End Property

        ''' <summary>The row's id as text, as the receipts list it.</summary>
        Public ReadOnly Property producto_stk_propiedad_id As String
            Get
                Return id.ToString()
            End Get
        End Property

        ''' <summary>"Property: value".</summary>
        Public ReadOnly Property vPropriedadNombre As String
            Get
                Return Propiedad.nombre & ": " & valor
            End Get
        End Property

        ''' <summary>"Property: value", with the observations in brackets when there are any.</summary>
        Public ReadOnly Property vPropriedadNombreObservacion As String
            Get
                Return vPropriedadNombre & If(String.IsNullOrWhiteSpace(observaciones), "", " (" & observaciones & ")")
            End Get
        End Property

        ''' <summary>For each unit and property of the lists, its latest value.</summary>
        Public Shared Function FillListByProdStk_Ultima(ByVal Conn As MySqlConnection, ByVal ProductoStkIds As List(Of Integer), ByVal PropiedadIds As List(Of Integer)) As List(Of propiedad_producto_stk)
            Return Consultar(Of propiedad_producto_stk)(Conn, "SELECT pps.* FROM propiedad_producto_stk pps WHERE pps.producto_stk_id IN (@p0) AND pps.propiedad_id IN (@p1) " &
                "AND NOT EXISTS (SELECT 1 FROM propiedad_producto_stk u WHERE u.producto_stk_id = pps.producto_stk_id AND u.propiedad_id = pps.propiedad_id " &
                "AND (u.fecha_hora > pps.fecha_hora OR (u.fecha_hora = pps.fecha_hora AND u.id > pps.id))) ORDER BY pps.id", ProductoStkIds, PropiedadIds)
        End Function

    End Class

End Namespace
