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
        Public Property adicional As String = ""
        Public Property baja As Boolean

        Private _Sucursal As sucursal
        Public Property Sucursal As sucursal
            Get
                Return Referencia(_Sucursal, "sucursal", sucursal_id)
            End Get
            Set(value As sucursal)
                _Sucursal = value
            End Set
        End Property

        ''' <summary>The copies (ORIGINAL, DUPLICADO, ...) printed by default: "copias" of adicional, comma-separated.</summary>
        Public ReadOnly Property vCopiasDefectoAdic As List(Of String)
            Get
                Return ListaAdic("copias")
            End Get
        End Property

        ''' <summary>The layout of the invoices of this point of sale ("comprobante_factura" of adicional).</summary>
        Public ReadOnly Property vComprobanteFacturaAdic As String
            Get
                Return If(CStr(getAdicional("comprobante_factura")), "")
            End Get
        End Property

        ''' <summary>The layout of the receipts of this point of sale ("comprobante_recibo" of adicional).</summary>
        Public ReadOnly Property vComprobanteReciboAdic As String
            Get
                Return If(CStr(getAdicional("comprobante_recibo")), "")
            End Get
        End Property

        ''' <summary>The documents attached to its invoices: "comprobante_factura_adjuntos" of adicional, comma-separated.</summary>
        Public ReadOnly Property vComprobanteFacturaAdjuntosAdic As List(Of String)
            Get
                Return ListaAdic("comprobante_factura_adjuntos")
            End Get
        End Property

        ''' <summary>The most lines a printed voucher holds ("cant_max_lineas" of adicional; 0: no limit).</summary>
        Public ReadOnly Property vCantMaxLineasComprobanteAdic As Integer
            Get
                Return CInt(Val(getAdicional("cant_max_lineas")))
            End Get
        End Property

        Private Function ListaAdic(Nombre As String) As List(Of String)
            Return CStr(If(getAdicional(Nombre), "")).Split(","c).Select(Function(x) x.Trim).Where(Function(x) x <> "").ToList
        End Function

        Public ReadOnly Property v_Baja As Boolean
            Get
                Return baja
            End Get
        End Property

        Public ReadOnly Property vDescripcionNro As String
            Get
                Return nro.ToString("0000") & " - " & descripcion
            End Get
        End Property

    End Class

End Namespace
