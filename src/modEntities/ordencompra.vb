Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' A purchase order (table ordencompra) to a supplier: asked by usuario_id, authorised, bought and
    ''' received by other users; factura_id is the supplier's invoice that settled it. adicional holds
    ''' the public-contracting data (tipo_operacion, disposicion_interna, nro_concurso, ...) as JSON.
    ''' </summary>
    Public Class ordencompra
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nro_orden As String = ""
        Public Property fecha As Date
        Public Property proveedor_id As Integer
        Public Property sucursal_id As Integer
        ''' <summary>
        ''' FillListWithFactura treats any factura_id &gt; 0 as settled.
        ''' </summary>
        Public Property factura_id As Integer
        Public Property estado As String = ""
        Public Property usuario_id As Integer
        Public Property usuario_auth_id As Integer
        Public Property usuario_compra_id As Integer
        Public Property usuario_recibe_id As Integer
        Public Property fechahora_auth As Date
        Public Property fechahora_recepcion As Date
        Public Property observaciones As String = ""
        ''' <summary>
        ''' Each v property below reads one key of adicional through getAdicional on every access;
        ''' this class keeps no copy of the values.
        ''' </summary>
        Public Property adicional As String = ""

        Private _lst_OrdencompraLinea As List(Of ordencompra_linea)
        ''' <summary>
        ''' The setter fills the field that the getter hands to Hijos together with ordencompra_id.
        ''' </summary>
        Public Property lst_OrdencompraLinea As List(Of ordencompra_linea)
            Get
                Return Hijos(_lst_OrdencompraLinea, "ordencompra_linea", "ordencompra_id", id)
            End Get
            Set(value As List(Of ordencompra_linea))
                _lst_OrdencompraLinea = value
            End Set
        End Property

        Private _Proveedor As proveedor
        Public Property Proveedor As proveedor
            Get
                Return Referencia(_Proveedor, "proveedor", proveedor_id)
            End Get
            Set(value As proveedor)
                _Proveedor = value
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

        Private _Sucursal As sucursal
        Public ReadOnly Property Sucursal As sucursal
            Get
                Return Referencia(_Sucursal, "sucursal", sucursal_id)
            End Get
        End Property

        ''' <summary>
        ''' One cache per role; each is filled on the first read of its property.
        ''' </summary>
        Private _UsuarioSolicita, _UsuarioAuth, _UsuarioCompra, _UsuarioRecibe As usuario

        Public ReadOnly Property UsuarioSolicita As usuario
            Get
                ' GetById is called only for an id > 0. An id of 0, or a lookup that gives
                ' Nothing, leaves an empty usuario, which is cached. So the property never returns
                ' Nothing, and vSolicitaAyN can read AyN without a check.
                If _UsuarioSolicita Is Nothing Then _UsuarioSolicita = If(If(usuario_id > 0, usuario.GetById(usuario_id), Nothing), New usuario)
                Return _UsuarioSolicita
            End Get
        End Property

        Public ReadOnly Property UsuarioAuth As usuario
            Get
                If _UsuarioAuth Is Nothing Then _UsuarioAuth = If(If(usuario_auth_id > 0, usuario.GetById(usuario_auth_id), Nothing), New usuario)
                Return _UsuarioAuth
            End Get
        End Property

        Public ReadOnly Property UsuarioCompra As usuario
            Get
                If _UsuarioCompra Is Nothing Then _UsuarioCompra = If(If(usuario_compra_id > 0, usuario.GetById(usuario_compra_id), Nothing), New usuario)
                Return _UsuarioCompra
            End Get
        End Property

        Public ReadOnly Property UsuarioRecibe As usuario
            Get
                If _UsuarioRecibe Is Nothing Then _UsuarioRecibe = If(If(usuario_recibe_id > 0, usuario.GetById(usuario_recibe_id), Nothing), New usuario)
                Return _UsuarioRecibe
            End Get
        End Property

        Public ReadOnly Property vSolicitaAyN As String
            Get
                Return UsuarioSolicita.AyN
            End Get
        End Property

        ''' <summary>The branch's number and the order's, as "0001-00000123".</summary>
        Public ReadOnly Property vPrefNro As String
            Get
                ' The branch number is padded to four digits and the order number is left-padded
                ' with zeros to eight characters. Branch 1 and order "123" give "0001-00000123";
                ' an order number longer than eight characters is kept whole.
                Return Sucursal.nro.ToString("0000") & "-" & nro_orden.PadLeft(8, "0"c)
            End Get
        End Property

        Public ReadOnly Property v_total As Decimal
            Get
                ' Each line is rounded to cents before the sum, so the total matches the line
                ' totals as shown. Lines of 3 × 1.235 and 1 × 2.00 give 3.70 + 2.00 = 5.70.
                Return lst_OrdencompraLinea.Sum(Function(l) l.v_totallinea)
            End Get
        End Property

        Private Function ValorAdicional(ByVal Nombre As String) As String
            ' If getAdicional gives Nothing, Convert.ToString yields an empty string, so each
            ' property built on this returns "" rather than Nothing.
            Return Convert.ToString(getAdicional(Nombre))
        End Function

        Public ReadOnly Property vTipoOperacion As String
            Get
                Return ValorAdicional("tipo_operacion")
            End Get
        End Property

        Public ReadOnly Property vDisposicionInterna As String
            Get
                Return ValorAdicional("disposicion_interna")
            End Get
        End Property

        Public ReadOnly Property vNroConcurso As String
            Get
                Return ValorAdicional("nro_concurso")
            End Get
        End Property

        Public ReadOnly Property vDecretoAutorizacion As String
            Get
                Return ValorAdicional("decreto_autorizacion")
            End Get
        End Property

        Public ReadOnly Property vPlazoEntrega As String
            Get
                Return ValorAdicional("plazo_entrega")
            End Get
        End Property

        Public ReadOnly Property vLugarEntrega As String
            Get
                Return ValorAdicional("lugar_entrega")
            End Get
        End Property

        ''' <summary>The stamp-duty rates per thousand stored with the order (adicional alicuotas_sellado, a JSON array), or Nothing.</summary>
        Public ReadOnly Property vAlicuotasSelladoGuardadas As Decimal()
            Get
                ' A blank value gives Nothing, which must be tested before the rates are passed to
                ' GetRenglonesSellado. A stored "[10, 12.5]" gives {10, 12.5}.
                Dim Json = ValorAdicional("alicuotas_sellado")
                If String.IsNullOrWhiteSpace(Json) Then Return Nothing
                ' The stored text must be a JSON array, since JArray.Parse throws on anything
                ' else, and each element must convert to Decimal.
                Return Newtonsoft.Json.Linq.JArray.Parse(Json).Select(Function(v) CDec(v)).ToArray()
            End Get
        End Property

        ''' <summary>One line per rate: the stamp duty of the total at that rate per thousand.</summary>
        Public Shared Function GetRenglonesSellado(ByVal Total As Decimal, ByVal Alicuotas As Decimal()) As List(Of String)
            ' Gives one line per rate, in input order, with the amount rounded to cents half away
            ' from zero. A total of 15000 at 12.5 gives 187.50, and 1001 at 5 gives 5.005, shown
            ' as 5.01. A rate of 10 prints as "10", and N2 follows the current culture.
            Return Alicuotas.Select(Function(a) String.Format("Sellado del {0:0.##} por mil: $ {1:N2}", a, Math.Round(Total * a / 1000, 2, MidpointRounding.AwayFromZero))).ToList()
        End Function

        ''' <summary>The orders of the supplier (any when 0) dated between the whole days Desde and Hasta that an invoice settled.</summary>
        Public Shared Function FillListWithFactura(ByVal Conn As MySqlConnection, ByVal proveedor_id As Integer, ByVal Desde As Date, ByVal Hasta As Date) As List(Of ordencompra)
            Dim F As New Filtro
            F.Donde("factura_id > 0")
            ' Uses a half-open range on fecha. Desde and Hasta on the same day D give fecha >= D
            ' 00:00 and < D+1 00:00, which covers all of D.
            F.Donde("fecha >= " & F.P(Desde.Date) & " AND fecha < " & F.P(Hasta.Date.AddDays(1)))
            ' A proveedor_id of 0 or less adds no condition, so all suppliers are listed.
            If proveedor_id > 0 Then F.Donde("proveedor_id = " & F.P(proveedor_id))
            Return F.Consultar(Of ordencompra)("SELECT * FROM ordencompra", "ORDER BY fecha, id", Conn)
        End Function

    End Class

End Namespace
