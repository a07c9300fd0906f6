Namespace Global.modEntities

    ''' <summary>A row of the table usuario_sucursal: a user who may work in a branch.</summary>
    Public Class usuario_sucursal
        Inherits EntidadBase

        Public Property id As Integer
        Public Property usuario_id As Integer
        Public Property sucursal_id As Integer

        Private _Usuario As usuario

        Public ReadOnly Property Usuario As usuario
            Get
                If _Usuario Is Nothing Then _Usuario = usuario.GetById(usuario_id)
                Return _Usuario
            End Get
        End Property

    End Class

End Namespace
