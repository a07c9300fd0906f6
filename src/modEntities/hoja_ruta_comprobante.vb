Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A document on a route sheet (table hoja_ruta_comprobante): an invoice, a credit note or a receipt, with its delivery state.</summary>
    Public Class hoja_ruta_comprobante
        Inherits EntidadBase

        Public Property id As Integer
        Public Property hoja_ruta_id As Integer
        Public Property factura_id As Integer
        Public Property nota_credito_id As Integer
        Public Property recibo_id As Integer
        ''' <summary>
        ''' estado holds the document's delivery state as a string.
        ''' </summary>
        Public Property estado As String = ""

        Private _Hoja_ruta As hoja_ruta
        Public Property Hoja_ruta As hoja_ruta
            Get
                ' Points back to the owning sheet through Relacion with hoja_ruta_id.
                Return Relacion(_Hoja_ruta, "hoja_ruta", hoja_ruta_id)
            End Get
            Set(value As hoja_ruta)
                _Hoja_ruta = value
            End Set
        End Property

        Private _Factura As factura
        Public Property Factura As factura
            Get
                ' The invoice is resolved from factura_id.
                Return Relacion(_Factura, "factura", factura_id)
            End Get
            Set(value As factura)
                _Factura = value
            End Set
        End Property

        Private _Nota_Credito As factura
        Public Property Nota_Credito As factura
            Get
                ' Credit notes live in the factura table too, so this reads a factura row keyed by
                ' nota_credito_id.
                Return Relacion(_Nota_Credito, "factura", nota_credito_id)
            End Get
            Set(value As factura)
                _Nota_Credito = value
            End Set
        End Property

        Private _Recibo As recibo
        Public Property Recibo As recibo
            Get
                ' The receipt is resolved from recibo_id.
                Return Relacion(_Recibo, "recibo", recibo_id)
            End Get
            Set(value As recibo)
                _Recibo = value
            End Set
        End Property

        ''' <summary>The entries of the invoices with the given ids and of their credit notes (factura.notacredito_id).</summary>
        Public Shared Function FillListByFacturaIds(ByVal ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of hoja_ruta_comprobante)
            ' The same id list fills both @p0 occurrences. The subquery maps each invoice to its
            ' notacredito_id and skips 0, so entries without a credit note are not matched.
            ' Example: with ids {5}, where invoice 5 has notacredito_id 9, the result holds
            ' entries with factura_id 5 and entries with nota_credito_id 9, in id order.
            Return Consultar(Of hoja_ruta_comprobante)(Conn, "SELECT * FROM hoja_ruta_comprobante WHERE factura_id IN (@p0) OR nota_credito_id IN (SELECT f.notacredito_id FROM factura f WHERE f.id IN (@p0) AND f.notacredito_id > 0) ORDER BY id", ids)
        End Function

    End Class

End Namespace
