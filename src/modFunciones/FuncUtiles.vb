Namespace Global.modFunciones

    ''' <summary>Utility functions shared by the ERP's modules: conversions, text helpers, progress forms, key shortcuts and grid export.</summary>
    Public Module FuncUtiles

        ''' <summary>A text id with its shown value, for lists bound to combos and checked lists.</summary>
        Public Structure datoCadena
            Public Property id As String
            Public Property valor As String

            Public Sub New(id As String, valor As String)
                Me.id = id
                Me.valor = valor
            End Sub

            Public Overrides Function ToString() As String
                Return valor
            End Function
        End Structure

        ''' <summary>A boolean id with its shown value (Sí / No).</summary>
        Public Structure datoBooleano
            Public Property id As Boolean
            Public Property valor As String

            Public Sub New(id As Boolean, valor As String)
                Me.id = id
                Me.valor = valor
            End Sub

            Public Overrides Function ToString() As String
                Return valor
            End Function
        End Structure

        ''' <summary>An integer id with its shown value.</summary>
        Public Structure datoEntero
            Public Property id As Integer
            Public Property valor As String

            Public Sub New(id As Integer, valor As String)
                Me.id = id
                Me.valor = valor
            End Sub

            Public Overrides Function ToString() As String
                Return valor
            End Function
        End Structure

    End Module

End Namespace
