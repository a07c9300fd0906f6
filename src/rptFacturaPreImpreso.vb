Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class rptFacturaPreImpreso
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Only builds the designer components. CargarDatos fills the text boxes and sets DataSource
    ''' separately.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' One printed row of the invoice grid. CargarLista builds these from the invoice lines,
    ''' including blank padding rows.
    ''' </summary>
    Private Class linea
        Property cantidad As Double = 0
        Property descripcion As String = ""
        Property neto As Decimal = 0
        Property subtotal As Decimal = 0
        Property iva As Decimal = 0
        Property exento As Decimal = 0
        Property iva5 As Decimal = 0
        Property iva10 As Decimal = 0
        Property factura_id As Integer
        ''' <summary>
        ''' Points to the invoice or to a clone of it whose number carries a sheet suffix.
        ''' CargarLista sets it row by row.
        ''' </summary>
        Property Factura As modEntities.factura
        ''' <summary>
        ''' A zero value returns "", so padding lines print blank cells.
        ''' </summary>
        ReadOnly Property vCantidad As String
            Get
                If cantidad = 0 Then
                    Return ""
                Else
                    ' Math.Round rounds half to even, so 2.345 gives 2.34, and the result is
                    ' turned into text in the current culture.
                    Return Math.Round(New Decimal(cantidad), 2)
                End If
            End Get
        End Property
        ''' <summary>
        ''' Like vCantidad, a zero net price gives "" and any other value is rounded to two
        ''' decimals.
        ''' </summary>
        ReadOnly Property vPrecio As String
            Get
                If neto = 0 Then
                    Return ""
                Else
                    Return Math.Round(neto, 2)
                End If
            End Get
        End Property
        ReadOnly Property vIVA5 As String
            Get
                If iva5 = 0 Then
                    Return ""
                Else
                    Return Math.Round(iva5, 2)
                End If
            End Get
        End Property
        ReadOnly Property vIVA10 As String
            Get
                If iva10 = 0 Then
                    Return ""
                Else
                    Return Math.Round(iva10, 2)
                End If
            End Get
        End Property
        ''' <summary>
        ''' Returns "" whatever exento holds.
        ''' </summary>
        ReadOnly Property vExento As String
            Get
                Return ""

            End Get
        End Property

        ''' <summary>
        ''' lst must be F.lst_FacturaLinea, because the counts come from lst but the lines read and
        ''' changed come from F.
        ''' </summary>
        Function CargarLista(lst As List(Of modEntities.factura_linea), F As modEntities.factura, CantLineasFc As Integer) As List(Of rptFacturaPreImpreso.linea)
            ' Collects every original line followed by any padding lines, in print order.
            Dim lstLineasReImpresas As New List(Of modEntities.factura_linea)

            Dim vCantidadLineas As Integer = CantLineasFc
            ' A limit of 0 from the point of sale means 20 lines per sheet.
            If vCantidadLineas = 0 Then vCantidadLineas = 20

            ' For example, 45 lines at 20 per sheet gives 2 full sheets and 5 lines on the last.
            Dim vCantPaginasCompletas As Integer = lst.Count \ vCantidadLineas
            Dim vCantLineasUltimaPagina As Integer = lst.Count Mod vCantidadLineas
            Dim vfl As Integer = 0
            Dim vNroOriginalFc = F.nro_factura

            ' Sheet 0 is skipped, so its lines keep F. With 45 lines at 20 per sheet, indices 20
            ' to 39 get a clone numbered with " Hoja 1" and indices 40 to 44 one numbered with "
            ' Hoja 2".
            For j As Integer = 0 To vCantPaginasCompletas
                If j > 0 Then
                    ' When the count divides evenly, the last pass runs 0 To -1 and assigns
                    ' nothing.
                    For i As Integer = 0 To IIf(j = vCantPaginasCompletas, vCantLineasUltimaPagina - 1, vCantidadLineas - 1)
                        vfl = (j * vCantidadLineas) + i
                        Dim vFc As New modEntities.factura
                        ' A new clone is made for each line, so lines on the same sheet reference
                        ' distinct objects that carry equal numbers.
                        vFc = F.Clone
                        vFc.nro_factura = vNroOriginalFc & " Hoja " & j
                        ' This changes the Factura of the caller's own invoice lines, so the new
                        ' references remain after the method returns.
                        F.lst_FacturaLinea(vfl).Factura = vFc
                    Next
                End If
            Next
            ' Added after relabelling, so the rows built below read the sheet clones.
            lstLineasReImpresas.AddRange(F.lst_FacturaLinea)
            If vCantLineasUltimaPagina > 0 Then
                ' This pads the last sheet to a full sheet, so 45 lines at 20 per sheet adds 15
                ' empty lines.
                For j As Integer = 1 To vCantidadLineas - vCantLineasUltimaPagina
                    Dim vLineaVacia As New modEntities.factura_linea
                    ' Padding rows take the last sheet's suffix so they group with its lines. With
                    ' fewer lines than one sheet, they point at F itself.
                    If vCantPaginasCompletas > 0 Then
                        Dim vFc As New modEntities.factura
                        vFc = F.Clone
                        vFc.nro_factura = vNroOriginalFc & " Hoja " & vCantPaginasCompletas
                        vLineaVacia.Factura = vFc
                    Else
                        vLineaVacia.factura_id = F.id
                        vLineaVacia.Factura = F
                    End If
                    lstLineasReImpresas.Add(vLineaVacia)
                Next
            End If

            Dim lst_rep As New List(Of rptFacturaPreImpreso.linea)

            For Each fl As modEntities.factura_linea In lstLineasReImpresas
                Dim l As New rptFacturaPreImpreso.linea
                With l
                    .cantidad = fl.cantidad
                    .descripcion = fl.descripcion
                    .neto = fl.precio
                    ' A negative discounted price prints the unit price as negative.
                    If fl.v_PrecioBonificado < 0 Then .neto = .neto * -1
                    .iva = fl.iva
                    ' Only lines whose iva matches "5,00" or "10,00" fill a tax column. Any other
                    ' rate leaves both at 0.
                    Select Case fl.iva
                        Case "5,00"
                            .iva5 = fl.v_Subtotal
                        Case "10,00"
                            .iva10 = fl.v_Subtotal
                    End Select
                    .Factura = fl.Factura
                    ' Read from the referenced invoice, which may be a sheet clone rather than F.
                    .factura_id = fl.Factura.id
                End With
                lst_rep.Add(l)
            Next
            Return lst_rep
        End Function

    End Class
    ''' <summary>
    ''' Fills the header and totals from Fc and binds the rows. Fc needs Cliente, Entidad and
    ''' Pto_vta set, because each is dereferenced here.
    ''' </summary>
    Public Sub CargarDatos(Fc As modEntities.factura)
        txtDia.Value = Fc.fecha.Day
        ' The month is written out by name in the current culture.
        txtMes.Value = Format(Fc.fecha, "MMMM")
        txtAño.Value = Fc.fecha.Year
        txtNroFactura.Value = Fc.nro_factura
        txtCliente.Value = Fc.Cliente.ApeyNom
        txtRuc.Value = Fc.Cliente.cuil
        Dim vDomicilio = ""
        ' The address is printed only for a non-final consumer or a type "A" invoice.
        If Not Fc.vConsumidorFinal OrElse Fc.tipo = "A" Then
            vDomicilio = Fc.Cliente.domicilio & " " & Fc.Entidad.vLocalidad & ", " & Fc.Entidad.vProvincia
        End If

        txtDomicilio.Value = vDomicilio
        txtTelefono.Value = Fc.Cliente.v_telefonos
        Dim l As New rptFacturaPreImpreso.linea
        Dim lst As New List(Of rptFacturaPreImpreso.linea)
        ' The instance exists only to call CargarLista. Passing Fc.lst_FacturaLinea together with
        ' Fc meets that method's rule, and the call also relabels the Factura of Fc's own lines.
        lst = l.CargarLista(Fc.lst_FacturaLinea, Fc, Fc.Pto_vta.vCantMaxLineasComprobanteAdic)
        Me.DataSource = lst
        txtImporteTotal.Value = Math.Round(Fc.v_TotalFactura, 2)
        ' Prices include VAT, so the tax is rate × net unit price / (100 + rate) × quantity. For
        ' example, price 110, no discount, quantity 2 at 10% gives 20. A zero cantidad divides by
        ' zero.
        txtIVA5.Value = Math.Round(Fc.lst_FacturaLinea.FindAll(Function(fl) fl.iva = 5).Sum(Function(x) (x.iva * (x.precio - (x.bonificacion / x.cantidad))) / (100 + x.iva) * x.cantidad), 2)
        ' Same formula as the 5% total, applied to lines at the 10% rate.
        txtIVA10.Value = Math.Round(Fc.lst_FacturaLinea.FindAll(Function(fl) fl.iva = 10).Sum(Function(x) (x.iva * (x.precio - (x.bonificacion / x.cantidad))) / (100 + x.iva) * x.cantidad), 2)
        ' The sum is taken while both boxes still hold numbers, before the zero values are blanked
        ' below.
        txtTotalIVA.Value = Math.Round(CDec(txtIVA5.Value) + CDec(txtIVA10.Value), 2)
        ' A zero tax amount prints as an empty box instead of 0.
        If txtIVA5.Value = 0 Then txtIVA5.Value = ""
        If txtIVA10.Value = 0 Then txtIVA10.Value = ""
        If txtTotalIVA.Value = 0 Then txtTotalIVA.Value = ""
        txtFormaPago.Value = Fc.vDetalleFormaPago
    End Sub

End Class
