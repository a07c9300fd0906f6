Namespace Global.modEntities

    ''' <summary>A client's equipment (table equipo) that work orders and quotes are made for.</summary>
    Public Class equipo
        Inherits EntidadBase

        ''' <summary>
        ''' Holds an equipment's identifying columns and builds its display texts: brand with model,
        ''' and the code placed before them.
        ''' </summary>
        Public Property id As Integer
        Public Property codigo As String = ""
        Public Property marca As String = ""
        Public Property modelo As String = ""
        Public Property capacidad As String = ""

        Public ReadOnly Property vMarcaModelo As String
            Get
                ' Trim removes the edge space when marca or modelo is empty, so a model "X" alone
                ' gives "X".
                Return (marca & " " & modelo).Trim
            End Get
        End Property

        Public ReadOnly Property vCodigoMarcaModelo As String
            Get
                Return codigo & " - " & vMarcaModelo
            End Get
        End Property

    End Class

End Namespace
