Namespace Global.modEntities

    ''' <summary>
    ''' What a movement of stock units (movimiento) and one of a quantity (movimiento_cantidad) share: the
    ''' deposit, user, kind and time, the voucher it comes from, and where the goods came from and went.
    ''' </summary>
    Public MustInherit Class MovimientoBase
        Inherits EntidadBase

        Public Property id As Integer
        Public Property fechahora As Date
        Public Property deposito_id As Integer
        Public Property usuario_id As Integer
        Public Property factura_id As Integer
        Public Property orden_linea_id As Integer
        Public Property remito_id As Integer
        Public Property orden_produccion_id As Integer
        Public Property movimiento_estado_id As Integer

        Private _Usuario As usuario
        Public ReadOnly Property v_Usuario As String
            Get
                Return Referencia(_Usuario, "usuario", usuario_id).usuario
            End Get
        End Property

        Public ReadOnly Property v_Deposito As String
            Get
                Return Deposito.nombre
            End Get
        End Property

        Public ReadOnly Property v_EstadoEfecto As String
            Get
                Return Movimiento_estado.efecto
            End Get
        End Property

        ''' <summary>Where the goods came from: on an ingress, the sender of its remito or the party of its invoice; else its deposit.</summary>
        Public ReadOnly Property vOrigen As String
            Get
                If v_EstadoEfecto <> "INGRESO" Then Return v_Deposito
                Return If(remito_id > 0, Remito.EntidadOrigen.ApeyNom, If(factura_id > 0, Factura.Entidad.ApeyNom, ""))
            End Get
        End Property

        ''' <summary>Where the goods went: on an egress, the receiver of its remito or the party of its invoice; else its deposit.</summary>
        Public ReadOnly Property vDestino As String
            Get
                If v_EstadoEfecto <> "EGRESO" Then Return v_Deposito
                Return If(remito_id > 0, Remito.EntidadDestino.ApeyNom, If(factura_id > 0, Factura.Entidad.ApeyNom, ""))
            End Get
        End Property

        Private _Movimiento_estado As movimiento_estado
        Public Property Movimiento_estado As movimiento_estado
            Get
                Return Referencia(_Movimiento_estado, "movimiento_estado", movimiento_estado_id)
            End Get
            Set(value As movimiento_estado)
                _Movimiento_estado = value
            End Set
        End Property

        Private _Deposito As deposito
        Public Property Deposito As deposito
            Get
                Return Referencia(_Deposito, "deposito", deposito_id)
            End Get
            Set(value As deposito)
                _Deposito = value
            End Set
        End Property

        Private _Remito As remito
        Public Property Remito As remito
            Get
                Return Referencia(_Remito, "remito", remito_id)
            End Get
            Set(value As remito)
                _Remito = value
            End Set
        End Property

        Private _Factura As factura
        Public Property Factura As factura
            Get
                Return Referencia(_Factura, "factura", factura_id)
            End Get
            Set(value As factura)
                _Factura = value
            End Set
        End Property

    End Class

End Namespace
