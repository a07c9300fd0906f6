Namespace Global.modEntities

    ''' <summary>A greeting to a client on its date (table salutacion_linea), numbered in the campaign.</summary>
    Public Class salutacion_linea
        Inherits EntidadBase

        Public Property id As Integer
        Public Property salutacion_id As Integer
        Public Property cliente_id As Integer
        Public Property numero As Integer
        Public Property fecha_salutacion As Date
        Public Property Cliente As cliente

        Public ReadOnly Property AyN As String
            Get
                Return Cliente.AyN
            End Get
        End Property

        ''' <summary>The years the client turns on the greeting's date (0 without a birth date).</summary>
        Public ReadOnly Property v_edad As Integer
            Get
                Return If(Cliente.fecha_nacimiento = Date.MinValue, 0, fecha_salutacion.Year - Cliente.fecha_nacimiento.Year)
            End Get
        End Property

        Public ReadOnly Property v_domicilio As String
            Get
                Return Cliente.domicilio
            End Get
        End Property

        Public ReadOnly Property v_localidad As String
            Get
                Return Cliente.vLocalidad
            End Get
        End Property

        ''' <summary>The other end of the client's PAREJA relation, or "".</summary>
        Public ReadOnly Property v_Pareja As String
            Get
                Dim r = Cliente.lst_Relacion.Find(Function(x) x.relacion = "PAREJA")
                If r Is Nothing Then Return ""
                Return If(r.entidad_id_Origen = Cliente.id, r.Entidad_destino, r.Entidad_origen).ApeyNom
            End Get
        End Property

        Public ReadOnly Property v_telefono As String
            Get
                Return Cliente.v_telefonosLinea
            End Get
        End Property

    End Class

End Namespace
