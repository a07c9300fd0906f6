' Builds the rows and settings for an electronic invoice report: printable invoice lines,
' two-decimal rounding, a check for an A invoice from a registered taxpayer to a monotributo
' client, lookups in the AFIP tables, and the copies parameter. LineasFactura takes the invoice's
' lines from ClsFiscal and converts each one. A and M invoices get amounts net of VAT, other types
' get them as stored, and credit notes get their amounts negated. Both LineasFactura and
' EsFacturaAParaMonotributista branch on the class's FacturaTipo, so it must hold the invoice
' letter before they run. Option Compare Text makes every = string comparison here
' case-insensitive.
Option Compare Text
Imports System.Globalization
Imports modEntities
Imports modFiscal
Imports modFunciones
Partial Public Class rptFacturaElectronicaConTalonRetiro
    Inherits Telerik.Reporting.Report

    Private Function LineasFactura(FacturaElectronica As factura_electronica, Optional tipoFactura As String = "") As List(Of factura_electronica_linea)
        Dim Fiscal As New ClsFiscal
        ' Called with the invoice before the line list is requested; any result it returns is
        ' discarded.
        Fiscal.puedeImprimir(FacturaElectronica.Factura)

        Dim factor As Integer = 1
        ' A factor of -1 makes credit-note amounts print negative, and the text match ignores
        ' case.
        If FacturaElectronica.Factura.tipo_factura = "NOTA DE CREDITO" Then factor = -1

        Dim lstResult As New List(Of factura_electronica_linea)
        ' The parameter defaults to "0", so lines with a zero subtotal are left out unless it is
        ' set to "1".
        Dim lineasCeroEnFactElec As Boolean =
            "1" = parametro.GetValor("LINEAS CERO EN FACTURA ELECTRONICA",
                                    "0",
                                    "1=Incluye en el comprobante de Factura Electronica las lineas con subtotal cero. 0=No se imprimen en el comprobante de FE las lineas de subtotal cero, es el caso normal porque no se pueden enviar al WS de Afip.",
                                    ClsEnumerados.Acceso.Sistema, "VENTA")
        For Each l In Fiscal.lstLineasFactura(lineasCeroEnFactElec)
            Dim fel As New factura_electronica_linea
            If FacturaTipo = "A" Or FacturaTipo = "M" Then
                fel.codigo = l.cod_bar
                fel.descripcion = l.descripcion
                fel.cantidad = l.cantidad
                fel.precio = Redondear(l.v_PrecioSinIva) * factor
                ' The discount is taken net of its VAT share, for example 121 minus 21 gives 100,
                ' and then stored as an es-AR currency string.
                fel.bonificacion = Redondear(l.bonificacion - l.TotIvaBonif) * factor
                fel.bonificacion = CDbl(fel.bonificacion).ToString("C", CultureInfo.GetCultureInfo("es-AR"))
                If cfg_Configuracion.Param_MOSTRAR_BONIFICACION_EN_PORCENTAJE Then

                    Dim precioPorCantidad As Double = fel.precio * fel.cantidad
                    If precioPorCantidad <> 0 Then
                        ' The currency string is parsed back to get a percentage: 100 over a price
                        ' of 50 times quantity 4 gives 50%. On credit notes both sides are
                        ' negative, so the ratio stays positive.
                        fel.bonificacion = Math.Round((Double.Parse(fel.bonificacion, NumberStyles.Currency, CultureInfo.GetCultureInfo("es-AR")) * 100) / precioPorCantidad, 2) & "%"
                    Else
                        ' A zero price times quantity would divide by zero, so the line's own
                        ' promotion percentage is shown instead.
                        fel.bonificacion = l.vAdicPorcPromocion & "%"
                    End If

                End If
                fel.interes = Redondear(l.interes - l.TotIvaInteres) * factor
                ' Here this holds the VAT rate, so it is not negated, unlike the other branch,
                ' which stores the negated VAT amount.
                fel.iva = Redondear(l.iva)
                fel.tipo_iva = l.vTipoIvaAdic
                fel.unidad_medida = fel.GetUnidadMedida("07")
                ' VAT is removed from the VAT-inclusive subtotal: 121 at a rate of 21 gives
                ' 121*100/121 = 100.
                fel.subtotal = Redondear(l.v_Subtotal * 100 / (100 + l.iva)) * factor
                fel.subtotal_con_iva = Redondear(l.v_Subtotal) * factor
                fel.cant_bultos = l.cant_bultos
            Else
                fel.codigo = l.cod_bar
                fel.descripcion = l.descripcion
                fel.cantidad = l.cantidad
                fel.unidad_medida = fel.GetUnidadMedida("07")
                fel.precio = Redondear(l.precio) * factor
                fel.bonificacion = (CDbl(l.bonificacion) * factor).ToString("C", CultureInfo.GetCultureInfo("es-AR"))
                If cfg_Configuracion.Param_MOSTRAR_BONIFICACION_EN_PORCENTAJE Then
                    ' Both the discount and the rounded price are unsigned here, so a discount of
                    ' 15 on 10 times 3 gives 50%.
                    Dim pxc As Double = Redondear(l.precio) * fel.cantidad
                    If pxc <> 0 Then
                        fel.bonificacion = Math.Round((CDbl(l.bonificacion) * 100) / pxc, 2) & "%"
                    Else
                        fel.bonificacion = l.vAdicPorcPromocion & "%"
                    End If

                End If
                fel.interes = Redondear(l.interes) * factor
                fel.iva = Redondear(l.TotIvaPeso) * factor
                fel.tipo_iva = l.vTipoIvaAdic
                fel.subtotal = Redondear(l.v_Subtotal) * factor
                ' For these invoices the shown subtotal and the VAT-inclusive subtotal are the
                ' same.
                fel.subtotal_con_iva = fel.subtotal
                fel.cant_bultos = l.cant_bultos
            End If
            ' Positions count from 1 in output order, so lines that were left out leave no gaps.
            fel.pos = lstResult.Count + 1
            lstResult.Add(fel)
        Next

        Return lstResult

    End Function

    Private Function Redondear(ByVal Valor As Decimal) As Decimal

        ' The value goes through a two-decimal formatted string and an implicit conversion back,
        ' which depends on the current culture reading the separators consistently. Banker's
        ' rounding then fixes two decimals.
        Valor = Format(Valor, "###,##0.00")
        Redondear = Math.Round(Valor, 2, MidpointRounding.ToEven)

    End Function

    Private Function EsFacturaAParaMonotributista(Factura As factura, empresa As empresa) As Boolean

        ' Only A invoices can qualify.
        If FacturaTipo <> "A" Then
            Return False
        End If

        ' Validación hardcodeada: si no se encuentra el ID esperado, usar nombres fijos
        If empresa Is Nothing OrElse Factura.Entidad Is Nothing Then Return False

        Dim idRI As Integer = 1
        Dim idMonotributo As Integer = 6

        ' The descriptions come from the stored AFIP condition table, and blank results fall back
        ' to fixed names.
        Dim descripcionRI As String = condicion_iva.GetDescripcionPorAfipId(idRI, ClsVariablesSesion.Instancia.getConn).ToUpper()
        Dim descripcionMono As String = condicion_iva.GetDescripcionPorAfipId(idMonotributo, ClsVariablesSesion.Instancia.getConn).ToUpper()

        If String.IsNullOrWhiteSpace(descripcionRI) Then
            descripcionRI = "RESPONSABLE INSCRIPTO"
        End If

        If String.IsNullOrWhiteSpace(descripcionMono) Then
            descripcionMono = "MONOTRIBUTISTA"
        End If

        ' Comparaciones flexibles pero estrictas
        Dim ivaEmpresa As String = If(empresa.condicion_iva, "").Trim().ToUpper()
        Dim ivaCliente As String = If(Factura.Entidad.iva, "").Trim().ToUpper()

        ' Both sides are trimmed and upper-cased, and the result is true only for a registered
        ' company billing a monotributo client.
        Return ivaEmpresa = descripcionRI AndAlso ivaCliente = descripcionMono

    End Function

    Private Function getDescAfipTablas(cod As String, tabla As String) As String
        Dim res As String = ""
        ' Returns the first entry whose code and TABLA value both match, or an empty string if
        ' none does.
        Dim OAT As afip_tablas = ClsEnumerados.Instancia.lstAfipTablas.Find(Function(x) x.codigo = cod AndAlso x.getAdicional("TABLA") = tabla)
        If Not OAT Is Nothing Then res = OAT.descripcion
        Return res
    End Function

#Region "--------------------------PARAMETROS"
    Private Sub CargarParametros(ByVal fac As factura)
        Dim dataCopias As Telerik.Reporting.ReportParameterAvailableValues = Me.ReportParameters.Item(nombreParCopias).AvailableValues

        ' Each copy option uses the same text as its id and its display value.
        lstCopias.Add(New FuncUtiles.datoCadena("ORIGINAL", "ORIGINAL"))
        lstCopias.Add(New FuncUtiles.datoCadena("DUPLICADO", "DUPLICADO"))
        lstCopias.Add(New FuncUtiles.datoCadena("TRIPLICADO", "TRIPLICADO"))

        dataCopias.ValueMember = "id"
        dataCopias.DisplayMember = "valor"
        dataCopias.DataSource = lstCopias

        'La cantidad por lo menos 1, en caso que sea cero, segun lo configurado por default el punto de venta.
        Dim copiasAdic As List(Of String) = fac.Pto_vta.vCopiasDefectoAdic
        ' The point of sale's default copies are used when it has any; a null or empty list sets a
        ' single ORIGINAL.
        If Not copiasAdic Is Nothing Then
            If copiasAdic.Any Then
                Me.ReportParameters.Item(nombreParCopias).Value = copiasAdic.ToArray
            Else
                Me.ReportParameters.Item(nombreParCopias).Value = "ORIGINAL"
            End If
        Else
            Me.ReportParameters.Item(nombreParCopias).Value = "ORIGINAL"
        End If

    End Sub

#End Region

    ''' <summary>
    ''' As flags, Izquierda is QR plus Centro (3) and Derecha is Firma plus Cuenta (12), so each
    ''' side can be tested as a bit mask.
    ''' </summary>
    <Flags>
    Private Enum ColumnaPie As Integer
        QR = 1
        Centro = 2
        Firma = 4
        Cuenta = 8
        Izquierda = 3
        Derecha = 12
    End Enum

End Class
