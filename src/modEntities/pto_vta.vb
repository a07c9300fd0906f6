Namespace Global.modEntities

    ''' <summary>A point of sale of a branch (table pto_vta): its number on the documents and its kind of electronic invoicing.</summary>
    Public Class pto_vta
        Inherits EntidadBase

        Public Property id As Integer
        Public Property sucursal_id As Integer
        Public Property nro As Integer
        Public Property descripcion As String = ""
        Public Property factura_electronica_tipo_id As Integer
        Public Property conciliado As Boolean

        Public ReadOnly Property vDescripcionNro As String
            Get
                Return nro.ToString("0000") & " - " & descripcion
            End Get
        End Property

    End Class

End Namespace
