Namespace Global.modEntities

    ''' <summary>
    ''' The electronic voucher of an invoice (table factura_electronica): the AFIP voucher type, point of sale,
    ''' number, receiver's document, dates, currency and the CAE that AFIP answered. The amounts come from
    ''' the invoice itself.
    ''' </summary>
    Public Class factura_electronica
        Inherits EntidadBase

        ''' <summary>One tribute (other tax) of the voucher.</summary>
        Public Class Tributo
            Public Property Id As Integer
            Public Property Desc As String = ""
            Public Property Alic As Decimal
            Public Property Importe As Decimal
        End Class

        Public Property id As Integer
        Public Property factura_id As Integer
        Public Property fe_CodigoTipoComprobante As Integer
        Public Property fe_NumeroPuntoVenta As Integer
        Public Property fe_NumeroComprobante As Long
        Public Property DocTipoCodigo As Integer
        Public Property fe_NumeroDocumento As String = ""
        Public Property fe_FechaCbte As Date
        Public Property fe_FechaServicioDesde As Date
        Public Property fe_FechaServicioHasta As Date
        Public Property fe_FchVtoPago As Date
        Public Property fe_Mon As String = "PES"
        Public Property fe_MonCtz As Decimal = 1
        Public Property fe_CAE As String = ""
        Public Property fe_CAEVto As Date

        Public Property Factura As factura

        Public Sub New()
        End Sub

        ''' <summary>The voucher of the invoice, read from its row of factura_electronica.</summary>
        Public Sub New(Factura As factura)
            Me.Factura = Factura
            Dim Dt = Tabla(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM factura_electronica WHERE factura_id = @p0 ORDER BY id DESC LIMIT 1", Factura.id)
            If Dt.Rows.Count > 0 Then Cargar(Dt.Rows(0), Me)
        End Sub

        ''' <summary>The voucher's date of issue.</summary>
        Public ReadOnly Property fe_FechaEmision As Date
            Get
                Return fe_FechaCbte
            End Get
        End Property

        ''' <summary>The due date of the payment.</summary>
        Public ReadOnly Property fe_FechaVencimientoPago As Date
            Get
                Return fe_FchVtoPago
            End Get
        End Property

        Public ReadOnly Property fe_TieneFechaDesde As Boolean
            Get
                Return fe_FechaServicioDesde <> Nothing
            End Get
        End Property

        Public ReadOnly Property fe_TieneFechaHasta As Boolean
            Get
                Return fe_FechaServicioHasta <> Nothing
            End Get
        End Property

        Public ReadOnly Property fe_TieneFchVtoPago As Boolean
            Get
                Return fe_FchVtoPago <> Nothing
            End Get
        End Property

        ''' <summary>The label of the receiver's AFIP document type (80 CUIT, 86 CUIL, 96 DNI).</summary>
        Public ReadOnly Property DocTipoDescripcion As String
            Get
                Select Case DocTipoCodigo
                    Case 80 : Return "CUIT:"
                    Case 86 : Return "CUIL:"
                    Case 96 : Return "DNI:"
                    Case Else : Return ""
                End Select
            End Get
        End Property

        Public ReadOnly Property fe_ImporteTotal As Decimal
            Get
                Return Factura.v_TotalFactura
            End Get
        End Property

        Public ReadOnly Property fe_ImporteGravado As Decimal
            Get
                Return Math.Abs(Factura.vTotalNetoFactura)
            End Get
        End Property

        Public ReadOnly Property fe_ImporteExento As Decimal
            Get
                Return Factura.vTotalExentoFactura
            End Get
        End Property

        Public ReadOnly Property fe_ImporteNoGravado As Decimal
            Get
                Return Factura.vTotalNoGravadoFactura
            End Get
        End Property

        Public ReadOnly Property fe_ImporteOtrosTributos As Decimal
            Get
                Return Factura.v_TotalImpuestos
            End Get
        End Property

        ''' <summary>The total before the other taxes.</summary>
        Public ReadOnly Property ImporteSubtotal As Decimal
            Get
                Return fe_ImporteTotal - fe_ImporteOtrosTributos
            End Get
        End Property

        ''' <summary>The VAT of the invoice's lines at the rate Alicuota.</summary>
        Public ReadOnly Property fe_TotalIva(Alicuota As Decimal) As Decimal
            Get
                Return Factura.lst_FacturaLinea.Where(Function(l) l.iva = Alicuota).Sum(Function(l) l.TotIvaPeso)
            End Get
        End Property

        ''' <summary>The invoice's taxes as AFIP tributes.</summary>
        Public ReadOnly Property fe_Tributos As List(Of Tributo)
            Get
                Return Factura.lst_FacturaImpuesto.Select(Function(i) New Tributo With {.Id = i.impuesto_id, .Desc = i.Impuesto.nombre, .Alic = i.Impuesto.valor, .Importe = i.importe}).ToList
            End Get
        End Property

        ''' <summary>A row of the VAT breakdown from a group of lines {iva, tipo_iva, a (the lines)}.</summary>
        Public Function cargarIvaLinea(Grupo As Object) As Object
            Dim Lineas = CType(Grupo.a, IEnumerable).Cast(Of factura_electronica_linea)().ToList
            Dim Gravado = CStr(Grupo.tipo_iva) = "G"
            Return New With {.vIva = If(Gravado, CStr(Grupo.iva) & "%", CStr(Grupo.tipo_iva)),
                             .monto_iva = If(Gravado, Lineas.Sum(Function(l) Math.Round(l.subtotal * l.iva / 100, 2)), 0D),
                             .fe_ImporteGravado = If(Gravado, Lineas.Sum(Function(l) l.subtotal), 0D),
                             .fe_ImporteExento = If(CStr(Grupo.tipo_iva) = "E", Lineas.Sum(Function(l) l.subtotal), 0D),
                             .fe_ImporteNoGravado = If(CStr(Grupo.tipo_iva) = "N", Lineas.Sum(Function(l) l.subtotal), 0D),
                             fe_ImporteOtrosTributos, fe_ImporteTotal}
        End Function

    End Class

End Namespace
