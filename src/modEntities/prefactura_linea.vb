Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A line of a pre-invoice (table prefactura_linea); precio includes IVA, bonificacion is the discount of the whole line.</summary>
    Public Class prefactura_linea
        Inherits EntidadBase

        Public Property id As Integer
        Public Property prefactura_id As Integer
        Public Property producto_id As Integer
        Public Property producto_stk_id As Integer
        Public Property servicio_id As Integer
        Public Property deposito_id As Integer
        Public Property descripcion As String = ""
        Public Property cod_bar As String = ""
        Public Property cantidad As Decimal
        Public Property precio As Decimal
        Public Property bonificacion As Decimal
        Public Property iva As Decimal

        Private _Prefactura As prefactura
        Public Property Prefactura As prefactura
            Get
                ' CargarRelaciones assigns this through the setter when it links lines and
                ' pre-invoices in bulk.
                Return Referencia(_Prefactura, "prefactura", prefactura_id)
            End Get
            Set(value As prefactura)
                _Prefactura = value
            End Set
        End Property

        Private _Producto As producto
        Public ReadOnly Property Producto As producto
            Get
                Return Referencia(_Producto, "producto", producto_id)
            End Get
        End Property

        Private _Servicio As servicio
        Public ReadOnly Property Servicio As servicio
            Get
                Return Referencia(_Servicio, "servicio", servicio_id)
            End Get
        End Property

        Public ReadOnly Property v_Subtotal As Decimal
            Get
                ' Rounded to 2 decimals with Math.Round's default banker's rounding: cantidad 1,
                ' precio 2.125 and bonificacion 0 give 2.12, not 2.13.
                Return Math.Round(cantidad * precio - bonificacion, 2)
            End Get
        End Property

        Public ReadOnly Property v_PrecioBonificado As Decimal
            Get
                ' Unit price after the discount, taken from the rounded subtotal: cantidad 4,
                ' precio 10 and bonificacion 2 give 38 / 4 = 9.5. A zero quantity returns precio
                ' instead of dividing by zero.
                Return If(cantidad = 0, precio, v_Subtotal / cantidad)
            End Get
        End Property

        Public Shared Function FillListByPreFacturaIDS(ByVal ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of prefactura_linea)
            ' Returns the lines of any of the given pre-invoices, in id order.
            Return Consultar(Of prefactura_linea)(Conn, "SELECT * FROM prefactura_linea WHERE prefactura_id IN (@p0) ORDER BY id", ids)
        End Function

        ''' <summary>Links the lines with their pre-invoices (those of the lines, loaded when lstPrefactura is Nothing and cargarPrefacturas) and returns the lines.</summary>
        Public Shared Function CargarRelaciones(ByVal lstLineas As List(Of prefactura_linea), Optional ByVal lstPrefactura As List(Of prefactura) = Nothing, Optional ByVal cargarPrefacturas As Boolean = True) As List(Of prefactura_linea)
            ' Fetches each referenced pre-invoice once, using the distinct prefactura_id values of
            ' the lines.
            If lstPrefactura Is Nothing AndAlso cargarPrefacturas Then lstPrefactura = Consultar(Of prefactura)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM prefactura WHERE id IN (@p0)", lstLineas.Select(Function(l) l.prefactura_id).Distinct.ToList)
            ' With no list given and loading turned off, the lines come back unlinked.
            If lstPrefactura Is Nothing Then Return lstLineas
            For Each pf In lstPrefactura
                ' FindAll builds a new list for each pre-invoice, empty when none of these lines
                ' belong to it, and it replaces the list the pre-invoice had. Lines whose
                ' pre-invoice is not in lstPrefactura stay unlinked.
                pf.lst_PrefacturaLinea = lstLineas.FindAll(Function(l) l.prefactura_id = pf.id)
                pf.lst_PrefacturaLinea.ForEach(Sub(l) l.Prefactura = pf)
            Next
            Return lstLineas
        End Function

        Public Property promocion_linea_id As Integer

        Public ReadOnly Property v_CodigoBarra As String
            Get
                ' The line's own barcode wins; the product is read for its barcode only when the
                ' line's barcode is empty.
                Return If(cod_bar <> "", cod_bar, Producto.cod_bar)
            End Get
        End Property

    End Class

End Namespace
