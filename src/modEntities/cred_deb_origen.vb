Namespace Global.modEntities

    ''' <summary>The cause of a credit or debit note: its tipo (DEVOLUCION, ...) and the invoice it refers to.</summary>
    Public Class cred_deb_origen
        Inherits EntidadBase

        Public Property id As Integer
        Public Property tipo As String = ""
        Public Property factura_id As Integer

        Private _factura As factura
        Public ReadOnly Property factura As factura
            Get
                Return Referencia(_factura, "factura", factura_id)
            End Get
        End Property

    End Class

End Namespace
