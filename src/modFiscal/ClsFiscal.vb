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

        Private ReadOnly Property Cliente As Object
            Get
                Dim f As Object = _factura
                Return f.Cliente
            End Get
        End Property

        Public Function getRazonSocial() As String
            Return CStr(Cliente.ApeyNom)
        End Function

        Public Function getDomicilio() As String
            Return CStr(Cliente.domicilio)
        End Function

        Public Function getLocProv() As String
            Dim loc = Cliente.Localidad
            Return If(loc Is Nothing, "", CStr(loc.vLocalidadProvincia))
        End Function

        Public Function getDocumento() As String
            Return CStr(Cliente.cuitOdni)
        End Function

        ''' <summary>The invoice's lines; those with a zero subtotal only when incluirLineasCero.</summary>
        Public Function lstLineasFactura(Optional incluirLineasCero As Boolean = False) As List(Of factura_linea)
            Dim f As Object = _factura
            Dim lineas = CType(f.lst_FacturaLinea, IEnumerable).Cast(Of factura_linea)
            Return lineas.Where(Function(l) incluirLineasCero OrElse CDec(CType(l, Object).v_Subtotal) <> 0).ToList
        End Function

        ''' <summary>The payments of the invoice, one row per payment method.</summary>
        Public Function lstFormaPago() As List(Of FormaPagoFactura)
            Return lstFormaPagoInfoCuotas(Nothing)
        End Function

        ''' <summary>The payments, one row per payment method, in the given currency (pesos when Nothing), with their instalments.</summary>
        Public Function lstFormaPagoInfoCuotas(moneda As moneda) As List(Of FormaPagoFactura)
            Dim f As Object = _factura
            Dim lista As New List(Of FormaPagoFactura)
            For Each grupo In CType(f.lst_Pago, IEnumerable).Cast(Of Object).GroupBy(Function(p) CStr(p.Forma_pago.nombre))
                Dim total = grupo.Sum(Function(p) CDec(p.importe))
                Dim fp As New FormaPagoFactura With {.descripcion = grupo.Key, .total = If(moneda Is Nothing, total, CDec(CType(moneda, Object).CotizarDePeso(total)))}
                For Each p In grupo
                    If p.PagoCtaCte IsNot Nothing AndAlso CInt(p.PagoCtaCte.cuotas) > 0 Then fp.pago_cuotas = CInt(p.PagoCtaCte.cuotas) & " cuotas"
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
