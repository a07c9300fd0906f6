Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A ledger line (libro_diario_id) entered in a VAT book (libro_iva_id).</summary>
    Public Class libro_iva_linea
        Inherits EntidadBase

        Public Property id As Integer
        Public Property libro_iva_id As Integer
        Public Property libro_diario_id As Integer

        Private _Libro_iva As libro_iva
        Public Property Libro_iva As libro_iva
            Get
                ' Goes through Referencia with the backing field, the table name and libro_iva_id;
                ' the setter writes that field directly.
                Return Referencia(_Libro_iva, "libro_iva", libro_iva_id)
            End Get
            Set(value As libro_iva)
                _Libro_iva = value
            End Set
        End Property

        ''' <summary>The lines of the purchase (compras) and/or sales (ventas) VAT books whose period is within desde..hasta.</summary>
        Public Shared Function FillListByFilter(ByVal Conn As MySqlConnection, ByVal desde As Date, ByVal hasta As Date, ByVal compras As Boolean, ByVal ventas As Boolean) As List(Of libro_iva_linea)
            ' The book types to match. compras adds COMPRA and ventas adds VENTA, so both flags
            ' together take both kinds of book.
            Dim Tipos As New List(Of String)
            If compras Then Tipos.Add("COMPRA")
            If ventas Then Tipos.Add("VENTA")
            ' desde moves to the first day of its month, so a book whose periodo is later in that
            ' month still matches (the 15th becomes the 1st). hasta.Date drops the time before the
            ' comparison periodo <= @p1.
            Return Consultar(Of libro_iva_linea)(Conn, "SELECT lil.* FROM libro_iva_linea lil JOIN libro_iva li ON li.id=lil.libro_iva_id WHERE li.periodo>=@p0 AND li.periodo<=@p1 AND li.tipo IN (@p2) ORDER BY lil.id",
                                                 New Date(desde.Year, desde.Month, 1), hasta.Date, Tipos)
        End Function

    End Class

End Namespace
