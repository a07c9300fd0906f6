Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' A delivery order (table orden_entrega): goods to deliver to an entity, at one of its addresses
    ''' (cliente_sucursal_id), on fecha_entrega; its lines point at the invoice lines they deliver.
    ''' adicional holds hora_hasta, the end of the delivery window.
    ''' </summary>
    Public Class orden_entrega
        Inherits EntidadBase

        ''' <summary>The columns of the table under the alias o, for queries that join it.</summary>
        Public Const CAMPOS As String = "o.id, o.nro_orden, o.fechahora, o.fecha_entrega, o.entidad_id, o.cliente_sucursal_id, o.sucursal_id, o.presupuesto_id, o.usuario_id, o.observacion, o.horario, o.nro_factura, o.adicional"

        Public Property id As Integer
        Public Property nro_orden As String = ""
        Public Property fechahora As Date
        Public Property fecha_entrega As Date
        Public Property entidad_id As Integer
        Public Property cliente_sucursal_id As Integer
        Public Property sucursal_id As Integer
        Public Property presupuesto_id As Integer
        Public Property usuario_id As Integer
        Public Property observacion As String = ""
        Public Property horario As String = ""
        Public Property nro_factura As String = ""
        Public Property adicional As String = ""

        Private _lstOrdenEntregaLinea As List(Of orden_entrega_linea)
        Public ReadOnly Property lstOrdenEntregaLinea As List(Of orden_entrega_linea)
            Get
                Return Hijos(_lstOrdenEntregaLinea, "orden_entrega_linea", "orden_entrega_id", id)
            End Get
        End Property

        Private _Entidad As entidad
        Public ReadOnly Property Entidad As entidad
            Get
                Return Referencia(_Entidad, "entidad", entidad_id)
            End Get
        End Property

        Private _Sucursal As sucursal
        Public ReadOnly Property Sucursal As sucursal
            Get
                Return Referencia(_Sucursal, "sucursal", sucursal_id)
            End Get
        End Property

        Private _Cliente_sucursal As cliente_sucursal
        Public ReadOnly Property Cliente_sucursal As cliente_sucursal
            Get
                Return Referencia(_Cliente_sucursal, "cliente_sucursal", cliente_sucursal_id)
            End Get
        End Property

        Private _Presupuesto As presupuesto
        Public ReadOnly Property Presupuesto As presupuesto
            Get
                Return Referencia(_Presupuesto, "presupuesto", presupuesto_id)
            End Get
        End Property

        Public ReadOnly Property v_NroPresupuesto As String
            Get
                Return Presupuesto.nro_presupuesto
            End Get
        End Property

        Private _Usuario As usuario
        Public ReadOnly Property v_Usuario As String
            Get
                If _Usuario Is Nothing Then _Usuario = If(If(usuario_id > 0, usuario.GetById(usuario_id), Nothing), New usuario)
                Return _Usuario.ApeyNom
            End Get
        End Property

        ''' <summary>Whether the order returns goods of a credit note: an invoice of its lines is one.</summary>
        Public ReadOnly Property v_EsDeNotaDeCredito As Boolean
            Get
                Return CInt(Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT COUNT(*) FROM orden_entrega_linea oel JOIN factura_linea fl ON fl.id = oel.factura_linea_id " &
                    "JOIN factura f ON f.id = fl.factura_id WHERE oel.orden_entrega_id = @p0 AND f.tipo_factura IN ('NOTA DE CREDITO', 'NC COMPRA')", id)) > 0
            End Get
        End Property

        ''' <summary>The end of the delivery window (adicional hora_hasta), else the delivery date itself.</summary>
        Public ReadOnly Property vHoraHastaAdic As Date
            Get
                Dim Hora = getAdicional("hora_hasta")
                Return If(Hora Is Nothing, fecha_entrega, fecha_entrega.Date.Add(TimeSpan.Parse(CStr(Hora))))
            End Get
        End Property

        ''' <summary>The number of the picking order that holds this delivery order.</summary>
        Public ReadOnly Property vNroOrdenPickeo As String
            Get
                Return Convert.ToString(Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT op.nro_orden FROM orden_pickeo op JOIN orden_pickeo_entrega ope ON ope.orden_pickeo_id = op.id WHERE ope.orden_entrega_id = @p0 ORDER BY op.id DESC LIMIT 1", id))
            End Get
        End Property

        ''' <summary>The entity's delivery orders dated between the whole days Desde and Hasta with a line that no invoice line covers.</summary>
        Public Shared Function FillListBySinFacturar(ByVal Desde As Date, ByVal Hasta As Date, ByVal entidad_id As Integer) As List(Of orden_entrega)
            Return Consultar(Of orden_entrega)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM orden_entrega o WHERE o.entidad_id = @p0 AND o.fechahora >= @p1 AND o.fechahora < @p2 " &
                "AND EXISTS (SELECT 1 FROM orden_entrega_linea oel WHERE oel.orden_entrega_id = o.id AND oel.factura_linea_id = 0) ORDER BY o.fechahora, o.id", entidad_id, Desde.Date, Hasta.Date.AddDays(1))
        End Function

    End Class

End Namespace
