Namespace Global.modEntities

    ''' <summary>A row of the table provincia: a province of a country.</summary>
    Public Class provincia
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nombre As String = ""
        Public Property pais_id As Integer

        Public Property Pais As pais
            Get
                ' The country is loaded on first read through PorId; when pais_id matches no row a
                ' new empty pais is kept, so Pais is not Nothing.
                If _Pais Is Nothing Then _Pais = If(PorId(Of pais)(ClsVariablesSesion.Instancia.getConn, "pais", pais_id), New pais)
                Return _Pais
            End Get
            Set(value As pais)
                _Pais = value
            End Set
        End Property
        Private _Pais As pais

    End Class

End Namespace
