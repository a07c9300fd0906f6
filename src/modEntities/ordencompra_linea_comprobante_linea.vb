Namespace Global.modEntities

    ''' <summary>The receipt of a purchase-order line by a delivery-note line (table ordencompra_linea_comprobante_linea).</summary>
    Public Class ordencompra_linea_comprobante_linea
        Inherits EntidadBase

        ''' <summary>
        ''' Each row links one purchase-order line, through ordencompra_linea_id, to the
        ''' delivery-note and invoice lines that received it.
        ''' </summary>
        Public Property id As Integer
        Public Property ordencompra_linea_id As Integer
        Public Property remito_linea_id As Integer
        Public Property factura_linea_id As Integer

        Private _Ordencompra_linea As ordencompra_linea
        ''' <summary>
        ''' The getter gives Referencia the backing field, the table name and ordencompra_linea_id.
        ''' A value assigned through the setter lands in that same field, so the getter passes that
        ''' value on.
        ''' </summary>
        Public Property Ordencompra_linea As ordencompra_linea
            Get
                Return Referencia(_Ordencompra_linea, "ordencompra_linea", ordencompra_linea_id)
            End Get
            Set(value As ordencompra_linea)
                _Ordencompra_linea = value
            End Set
        End Property

    End Class

End Namespace
