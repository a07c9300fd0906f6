' Fills a pre-printed invoice report from a `factura`. It picks the print currency from the
' client's wholesale category and fills the header fields. The nested `linea` class builds the
' padded item rows. `CargarDatos` then sums those rows into exempt, 5% and 10% totals, derives the
' VAT, and binds the rows to `ctbFactura`. The total fields start at zero only when the report is
' constructed, and `CargarDatos` adds to them.
Option Compare Text

Imports modEntities
Imports modEntidad
Imports modFiscal
Imports modFunciones
Imports MySql.Data.MySqlClient

Public Class rptFacturaPreImpresoBelvitixPy

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub CargarDatos(Fc As factura)

        ' Background images are cleared so only the data fields print on the pre-printed paper.
        Me.ReportHeaderSection1.Style.BackgroundImage.ImageData = Nothing
        Me.ReportFooterSection1.Style.BackgroundImage.ImageData = Nothing

        'SELECCIONO EL CLIENTE CATEGORIA VALIDO PARE EL CONTACTO MAYORIA
        ClienteCatMayorista = Fc.Cliente.lst_ClienteClienteCat.Find(Function(x) x.Cliente_categoria.vEsMayoristaAdic = True OrElse x.Cliente_categoria.vLstPadres.Exists(Function(y) y.vEsMayoristaAdic))

        If ClienteCatMayorista IsNot Nothing Then
            ' `Length` is used as a Boolean: any non-empty currency setting counts as True.
            If ClienteCatMayorista.Cliente_categoria.vMonedaImpresionAdic.Length Then
                MonedaImpresion = modEntities.ClsEnumerados.Instancia.lst_Moneda.Find(Function(x) x.id = ClienteCatMayorista.Cliente_categoria.vMonedaImpresionAdic)
            End If
        End If

        ' Falls back to the first listed currency when no wholesale category gave one, or when the
        ' match has id 0.
        If MonedaImpresion Is Nothing OrElse MonedaImpresion.id = 0 Then MonedaImpresion = modEntities.ClsEnumerados.Instancia.lst_Moneda.First

        Dim clFc As New ClsFiscal
        clFc.setFactura = Fc

        'OBTENER INFORMACION DE LOS COMPROBANTES
        Dim FcLinea1 = Fc.lst_FacturaLinea.First
        ' Loads the invoice line referenced by the first line's `CredDeb`, then that line's
        ' invoice; `First` throws if the invoice has no lines.
        Dim fcLinea As New factura_linea : fcLinea.FillByfactura_linea(FcLinea1.CredDeb.factura_linea_id, CType(ClsVariablesSesion.Instancia, ClsVariablesSesion).getConn)
        Dim Factura2 As New factura : Factura2.FillByfactura(fcLinea.factura_id, CType(ClsVariablesSesion.Instancia, ClsVariablesSesion).getConn)

        ' Credit and debit notes print the related invoice's date; every other type prints its own
        ' date.
        If Fc.tipo_factura = "NOTA DE CREDITO" Or Fc.tipo_factura = "NOTA DE DEBITO" Then
            txtFecha.Value = Factura2.fecha
        Else
            txtFecha.Value = Fc.fecha
        End If


        ' The separate day, month and two-digit year boxes always come from `Fc`, even for notes,
        ' so a year of 2024 prints as "24".
        txtAnio.Value = Format(Fc.fecha, "yy")
        txtMes.Value = Fc.fecha.Month
        txtDia.Value = Fc.fecha.Day

        ' Curly braces are stripped from the name and address before printing.
        txtCliente.Value = clFc.getRazonSocial : txtCliente.Value = txtCliente.Value.Replace("{", "").Replace("}", "")
        txtDomicilio.Value = clFc.getDomicilio : txtDomicilio.Value = txtDomicilio.Value.Replace("{", "").Replace("}", "")

        'SELECCIONAR FORMA DE PAGO DE LA FACTURA
        If Fc.lst_Pago.Exists(Function(x) x.Forma_pago.tipo = "CTA CTE") Then
            ' One payment whose form type is "CTA CTE" marks the invoice as credit, even if other
            ' payments are cash.
            txtFormaPagoCredito.Value = "X"
        Else
            txtFormaPagoContado.Value = "X"
        End If

        txtCuit.Value = clFc.getDocumento


        Dim objLinea As New linea
        Dim lstLineas As New List(Of linea)

        ' The row list comes back padded to the paper's line count, and `objLinea` is then reused
        ' as the loop variable.
        lstLineas = objLinea.CargarLista(clFc.lstLineasFactura(), Fc, MonedaImpresion)

        For Each objLinea In lstLineas
            totalExento += objLinea.vSubtotalExento
            totalImp1 += objLinea.vSubtotalIva1
            totalImp2 += objLinea.vSubtotalIva2
        Next


        txtTotalExento.Value = String.Format("{0:N0}", Math.Round(totalExento))
        txtTotalImp1.Value = String.Format("{0:N0}", Math.Round(totalImp1))
        txtTotalImp2.Value = String.Format("{0:N0}", Math.Round(totalImp2))
        ' The totals include VAT, so the tax is extracted: 105000 - 105000/1.05 = 5000.
        txtImpIva.Value = String.Format("{0:N0}", Math.Round(totalImp1 - (totalImp1 / 1.05D)))
        ' Same extraction at 10%: 110000 - 110000/1.1 = 10000.
        txtImpIva2.Value = String.Format("{0:N0}", Math.Round(totalImp2 - (totalImp2 / 1.1D)))
        ' Parses the two formatted tax strings back with `CDec`, so the shown VAT total equals the
        ' sum of the printed figures.
        txtTotalImpIva.Value = String.Format("{0:N0}", Math.Round(CDec(txtImpIva.Value) + CDec(txtImpIva2.Value)))

        ' N0 formatting rounds the converted total to whole units.
        txtImporteTotal.Value = String.Format("{0:N0}", MonedaImpresion.CotizarDePeso(Fc.v_TotalFactura))

        txtNroFactura.Value = Fc.nro_factura
        ' The "{0:0}" format gives plain integer digits with no group separators, so the value can
        ' be turned into words.
        txtTotalLetras.Value = FuncUtiles.Numero2Letras(String.Format("{0:0}", MonedaImpresion.CotizarDePeso(Fc.v_TotalFactura)))
        ' The currency name is appended directly after the upper-cased words, with no separator.
        txtTotalLetras.Value = txtTotalLetras.Value.ToUpper + MonedaImpresion.nombre
        Me.ctbFactura.DataSource = lstLineas

    End Sub


    Private MonedaImpresion As New moneda
    Private ClienteCatMayorista As New cliente_cliente_cat
    Private totalExento As Decimal
    Private totalImp1 As Decimal
    Private totalImp2 As Decimal

#Region "Clases"

    ''' <summary>
    ''' Holds one printed row of the pre-printed item table.
    ''' </summary>
    Private Class linea
        Public Const porcentaje_iva1 As Decimal = 5
        Public Const porcentaje_iva2 As Decimal = 10

        Public Property codigo As String
        Public Property cantidad As Double
        Public Property descripcion As String
        Public Property unitario As Decimal
        Public Property subtotalExento As Decimal
        Public Property subtotalIVA1 As Decimal
        Public Property subtotalIVA2 As Decimal
        Public Property valorIva1 As Decimal
        Public Property valorIva2 As Decimal
        Public Property iva As Decimal
        Property Factura As factura
        ''' <summary>
        ''' Every instance reads this setting, including the blank padding rows; it defaults to 10.
        ''' </summary>
        Public CantLineasFc As Integer = parametro.GetValor("Cantidad_Lineas_Preimpreso_Conciliado", "10", "Cantidad de lineas de la factura que nos permite colocar en el papel preimpreso")

        Public ReadOnly Property vCantidad As String
            Get
                ' A quantity of zero prints blank, so padding rows show nothing.
                If cantidad = 0 Then Return ""
                Return Math.Round(CDec(cantidad), 2)
            End Get
        End Property

        ''' <summary>
        ''' A row lands in at most one bucket, chosen by `iva` being 0, 5 or 10; any other rate
        ''' falls in none. For example, 2 × 52500 at iva 5 adds 105000 to the 5% bucket.
        ''' </summary>
        Public ReadOnly Property vSubtotalExento As Decimal
            Get
                If iva = 0 Then
                    Return Math.Round(cantidad * unitario, 2)
                End If
                Return 0
            End Get
        End Property

        Public ReadOnly Property vSubtotalIva1 As Decimal
            Get
                If iva = 5 Then
                    Return Math.Round(cantidad * unitario, 2)
                End If
                Return 0
            End Get
        End Property

        Public ReadOnly Property vSubtotalIva2 As Decimal
            Get
                If iva = 10 Then
                    Return Math.Round(cantidad * unitario, 2)
                End If
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' `lst` is late-bound, so its items must expose `v_CodigoBarra`, `cantidad`,
        ''' `descripcion`, `precio`, `iva` and `servicio_id`.
        ''' </summary>
        Public Function CargarLista(lst As Object, F As factura, monedaImpresion As moneda) As List(Of linea)
            Factura = F
            Dim lst_Linea As New List(Of linea)
            Dim lst_ServAgrupados As New List(Of linea)
            For Each acu As Object In lst
                Dim l As New linea
                With l
                    .codigo = acu.v_CodigoBarra
                    .cantidad = acu.cantidad
                    .descripcion = acu.descripcion
                    .unitario = acu.precio
                    .iva = acu.iva
                    .Factura = Factura
                    ' The unit price is converted from pesos into the print currency after it is
                    ' copied.
                    .unitario = monedaImpresion.CotizarDePeso(.unitario)
                End With
                ' Lines for REFINANCIACION services are held apart so they can be merged into a
                ' single row.
                If acu.servicio_id > 0 AndAlso ClsEnumerados.Instancia.lstServicio.Find(Function(x) x.id = acu.servicio_id) IsNot Nothing AndAlso ClsEnumerados.Instancia.lstServicio.Find(Function(x) x.id = acu.servicio_id).tipo = "REFINANCIACION" Then
                    lst_ServAgrupados.Add(l)
                Else
                    lst_Linea.Add(l)
                End If
            Next

            'Sumarizo las lineas de refinanciaciones
            If lst_ServAgrupados.Count > 0 Then
                Dim linea0 As New linea
                ' Reuses the first refinancing row, keeping its code, quantity and `iva`, and sets
                ' its unit price to the sum: 100 + 200 gives 300.
                linea0 = lst_ServAgrupados.First
                linea0.descripcion = "REFINANCIACION"
                linea0.unitario = lst_ServAgrupados.Sum(Function(x) x.unitario)
                lst_Linea.Add(linea0)
            End If

            'VALIDO QUE EL PREIMPRESO ME DEJE ADICIONAR TODAS LAS LINEAS
            Dim CantLinea As Integer = lst_Linea.Count
            ' Pads to the paper's capacity: 7 rows with a capacity of 10 adds 3 blank rows; with
            ' more rows than capacity, nothing is added or removed.
            For index As Integer = 1 To CantLineasFc - CantLinea
                lst_Linea.Add(New linea)
            Next
            Return lst_Linea
        End Function

        ''' <summary>
        ''' `iva` is left at 0, so blank rows count as exempt, with a zero amount.
        ''' </summary>
        Public Sub New()
            Me.codigo = ""
            Me.cantidad = 0
            Me.descripcion = ""
            Me.unitario = 0
            Me.subtotalExento = 0
            Me.subtotalIVA1 = 0
            Me.subtotalIVA2 = 0
            Me.valorIva1 = 0
            Me.valorIva2 = 0
        End Sub

    End Class

#End Region

End Class
