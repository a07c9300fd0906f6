' Resolves which commission applies to an invoice line for a Telerik report. getRubro takes the
' category from the stock product when its id is positive, else from the product, else an empty
' rubro. The two lookup functions walk the user's distinct commissions, filtered by price list,
' and return the first rubro or service match, or an empty record. ClsComisiones holds one line's
' commission data for display and works out the amount from a percentage or a fixed value. Option
' Compare Text makes the "RUBRO"/"SERVICIO" comparisons below case-insensitive.
Option Compare Text
Imports modEntities

Partial Class rptHojaComprobantes
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Returns the list stored under clave, or a new empty list when the key is absent, so callers
    ''' can iterate without a null check. The empty list is not added to the dictionary.
    ''' </summary>
    Private Shared Function ObtenerListaRpt(Of T)(indice As Dictionary(Of Integer, List(Of T)), clave As Integer) As List(Of T)
        Dim listaPrecios As List(Of T) = Nothing
        If indice.TryGetValue(clave, listaPrecios) Then
            Return listaPrecios
        Else
            Return New List(Of T)()
        End If
    End Function

#Region "Cad Comisiones Web"
    Private Function getRubro(Linea As factura_linea) As rubro
        If Linea IsNot Nothing Then
            If Linea.producto_stk_id > 0 Then
                Return Linea.Producto_stk.Rubro
            ElseIf Linea.Producto.id > 0 Then
                Return Linea.Producto.Rubro
            Else
                Return New rubro
            End If
        Else
            Return New rubro
        End If
    End Function
    ''' <summary>
    ''' Commissions are grouped by comision_id so each is checked once, even when the user links to
    ''' it several times. Order follows first appearance in lst_UsuarioComision, and the first
    ''' commission with a row for the rubro wins.
    ''' </summary>
    Private Function getComisionRubroVendedor(Rub As rubro, U As usuario, listaPrecioID As Integer) As comision_rubro

        For Each Comision As comision In (From uc As usuario_comision In U.lst_UsuarioComision
                                          Group uc By comision_id
                                          Into Group Select com = Group.First.Comision).ToList()

            ' A commission with no price lists applies unconditionally when listaPrecioID is 0.
            ' Otherwise listaPrecioID must be positive and present in its lists. For example,
            ' listaPrecioID 0 against a commission limited to list 5 is skipped, and a negative
            ' listaPrecioID skips every commission.
            If listaPrecioID <> 0 OrElse Comision.lstComisionListaPrecio.Count <> 0 Then
                If listaPrecioID <= 0 Then Continue For
                If Not Comision.lstComisionListaPrecio.Exists(Function(cd As comision_lista_precio) cd.lista_precio_id = listaPrecioID) Then Continue For
            End If

            Dim CR As comision_rubro = Comision.lstComisionRubro.Find(Function(r As comision_rubro) r.rubro_id = Rub.id)
            If CR IsNot Nothing Then Return CR
        Next

        ' When nothing matches, the caller gets an empty comision_rubro rather than Nothing.
        Return New comision_rubro()

    End Function
    ''' <summary>
    ''' Same lookup and price-list filter as getComisionRubroVendedor, matching servicio_id instead
    ''' of rubro_id.
    ''' </summary>
    Private Function getComisionServicio(s As servicio, u As usuario, listaPrecioID As Integer) As comision_servicio

        For Each Comision As comision In (From uc As usuario_comision In u.lst_UsuarioComision
                                          Group uc By comision_id
                                          Into Group Select com = Group.First.Comision).ToList()

            If listaPrecioID <> 0 OrElse Comision.lstComisionListaPrecio.Count <> 0 Then
                If listaPrecioID <= 0 Then Continue For
                If Not Comision.lstComisionListaPrecio.Exists(Function(cd As comision_lista_precio) cd.lista_precio_id = listaPrecioID) Then Continue For
            End If

            Dim CS As comision_servicio = Comision.lstComisionServicio.Find(Function(cserv As comision_servicio) cserv.servicio_id = s.id)

            If CS IsNot Nothing Then Return CS
        Next

        Return New comision_servicio()
    End Function

    Private Sub ctbComisiones2_ItemDataBinding(sender As Object, e As EventArgs) Handles ctbComisiones.ItemDataBinding

    End Sub

    Private Class ClsComisiones
        Private _Comision As comision
        ''' <summary>
        ''' Creates an empty comision on first read, so vComisionStr and vComision can read its
        ''' fields without checking for Nothing.
        ''' </summary>
        Public Property Comision As comision
            Get
                If _Comision Is Nothing Then
                    _Comision = New comision
                End If
                Return _Comision
            End Get
            Set(value As comision)
                _Comision = value
            End Set
        End Property
        Public Property ComisionServicio As comision_servicio
        Public Property ComisionRubro As comision_rubro
        Public Property Rubro As rubro
        Public Property Servicio As servicio
        Private _ListaPrecio As lista_precio
        Public Property ListaPrecio As lista_precio
            Get
                If _ListaPrecio Is Nothing Then
                    _ListaPrecio = New lista_precio
                End If
                Return _ListaPrecio
            End Get
            Set(value As lista_precio)
                _ListaPrecio = value
            End Set
        End Property
        Public Property vSubTotalLinea As Decimal
        Public Property FacturaLinea As factura_linea
        Public Property Factura As factura
        Public Property ComisionTipo As String
        Public Property Orden As Integer

        ''' <summary>
        ''' The test reads Comision.porcentaje, but the shown text comes from porcentaje, which
        ''' picks ComisionRubro or ComisionServicio by ComisionTipo. A fixed amount is formatted as
        ''' currency, and the result is empty when neither value is positive.
        ''' </summary>
        Public ReadOnly Property vComisionStr As String
            Get
                Dim r As String = ""
                If Me.Comision.porcentaje > 0 Then
                    r = Me.porcentaje & "%"
                ElseIf Me.Comision.fijo > 0 Then
                    r = String.Format("{0:C2}", Me.Comision.fijo)
                End If

                Return r
            End Get
        End Property

        ''' <summary>
        ''' Example: vSubTotalLinea 200 and porcentaje 5 gives 200 × 0.05 = 10. Only a zero
        ''' percentage falls back to the fixed amount, so a negative percentage is still applied.
        ''' </summary>
        Public ReadOnly Property vComision As Decimal
            Get
                If Me.Comision.porcentaje <> 0 Then
                    Return Me.vSubTotalLinea * (Me.Comision.porcentaje / 100)
                Else
                    Return Me.Comision.fijo
                End If
            End Get
        End Property

        ''' <summary>
        ''' For any ComisionTipo other than RUBRO or SERVICIO, the getter ends without Return, so it
        ''' yields the Integer default 0.
        ''' </summary>
        Public ReadOnly Property id As Integer
            Get
                If Me.ComisionTipo = "RUBRO" Then
                    Return Me.ComisionRubro.rubro_id
                ElseIf Me.ComisionTipo = "SERVICIO" Then
                    Return Me.ComisionServicio.servicio_id
                End If
            End Get
        End Property

        Public ReadOnly Property porcentaje As Decimal
            Get
                If Me.ComisionTipo = "RUBRO" Then
                    Return Me.ComisionRubro.Comision.porcentaje
                ElseIf Me.ComisionTipo = "SERVICIO" Then
                    Return Me.ComisionServicio.Comision.porcentaje
                Else
                    Return 0
                End If
            End Get
        End Property

        ''' <summary>
        ''' RUBRO rows show the rubro's v_NombreRubrosPadres, SERVICIO rows show the service
        ''' description, and other types show an empty string.
        ''' </summary>
        Public ReadOnly Property nombre As String
            Get
                If Me.ComisionTipo = "RUBRO" Then
                    Return Me.ComisionRubro.Rubro.v_NombreRubrosPadres
                ElseIf Me.ComisionTipo = "SERVICIO" Then
                    Return Me.ComisionServicio.Servicio.descripcion
                Else
                    Return ""
                End If
            End Get
        End Property
    End Class
#End Region

End Class
