Imports modEntities

Namespace Global.modFiscal

    ''' <summary>
    ''' The fiscal data of an invoice as printed: the customer's name, address and document, the lines to print
    ''' and the payments grouped by payment method.
    ''' </summary>
    Public Class ClsFiscal

        ''' <summary>One payment method of the invoice with its total and, for instalments, their detail.</summary>
        Public Class FormaPagoFactura
            Public Property descripcion As String
            Public Property total As Decimal
            Public Property pago_cuotas As String = ""
        End Class

        Private _factura As factura

        Public WriteOnly Property setFactura As factura
            Set(value As factura)
                _factura = value
            End Set
        End Property

        ''' <summary>Takes the invoice to print; True when there is one.</summary>
        Public Function puedeImprimir(factura As factura) As Boolean
            _factura = factura
            Return factura IsNot Nothing
        End Function

        Private ReadOnly Property Cliente As cliente
            Get
                Return _factura.Cliente
            End Get
        End Property

        Public Function getRazonSocial() As String
            Return Cliente.ApeyNom
        End Function

        Public Function getDomicilio() As String
            Return Cliente.domicilio
        End Function

        Public Function getLocProv() As String
            Dim loc = Cliente.Localidad
            Return If(loc Is Nothing, "", loc.vLocalidadProvincia)
        End Function

        Public Function getDocumento() As String
            Return Cliente.cuitOdni
        End Function

        ''' <summary>The invoice's lines; those with a zero subtotal only when incluirLineasCero.</summary>
        Public Function lstLineasFactura(Optional incluirLineasCero As Boolean = False) As List(Of factura_linea)
            Return _factura.lst_FacturaLinea.Where(Function(l) incluirLineasCero OrElse l.v_Subtotal <> 0).ToList
        End Function

        ''' <summary>The payments of the invoice, one row per payment method.</summary>
        Public Function lstFormaPago() As List(Of FormaPagoFactura)
            Return lstFormaPagoInfoCuotas(Nothing)
        End Function

        ''' <summary>The payments, one row per payment method, in the given currency (pesos when Nothing), with their instalments.</summary>
        Public Function lstFormaPagoInfoCuotas(moneda As moneda) As List(Of FormaPagoFactura)
            Dim lista As New List(Of FormaPagoFactura)
            For Each grupo In _factura.lst_Pago.GroupBy(Function(p) p.Forma_pago.nombre)
                Dim total = grupo.Sum(Function(p) p.importe)
                Dim fp As New FormaPagoFactura With {.descripcion = grupo.Key, .total = If(moneda Is Nothing, total, moneda.CotizarDePeso(total))}
                For Each p In grupo
                    If p.PagoCtaCte IsNot Nothing AndAlso p.PagoCtaCte.cuotas > 0 Then fp.pago_cuotas = p.PagoCtaCte.cuotas & " cuotas"
                Next
                lista.Add(fp)
            Next
            Return lista
        End Function

        ''' <summary>The payments as text, one method a line with its total and instalments.</summary>
        Public Function vStrFormaPagoInfoCuotas(moneda As moneda) As String
            Return String.Join(vbNewLine, lstFormaPagoInfoCuotas(moneda).Select(Function(fp) (fp.descripcion & " " & fp.total.ToString("N2") & " " & fp.pago_cuotas).Trim))
        End Function

    End Class

End Namespace
