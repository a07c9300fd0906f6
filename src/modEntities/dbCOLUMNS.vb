Namespace Global.modEntities

    ''' <summary>What the mapper gives a column's member when the row holds no value.</summary>
    Public Class dbCOLUMNS

        ''' <summary>The value of a member of type Tipo that no column has set: the type's default.</summary>
        Public Shared Function getDefaultValue(ByVal Tipo As Type) As Object
            Return If(Tipo.IsValueType, Activator.CreateInstance(Tipo), Nothing)
        End Function

    End Class

End Namespace
