' Option Compare Text makes every string "=" in this file ignore case, so type letters and
' condition names match in any case. The code turns an invoice's fiscal lines into the rows of the
' electronic invoice report. For types A and M it uses prices without VAT; for other types it uses
' amounts that include VAT. On credit notes it makes the amounts negative. Redondear rounds each
' amount to two decimals. Other helpers check the issuer and client VAT conditions, look up
' descriptions in the cached AFIP tables and fill the report's copies parameter.
Option Compare Text
Imports modEntities
Imports modFunciones
Imports modFiscal

Partial Public Class rptFacturaElectronica
    Inherits Telerik.Reporting.Report

#Region "Atributos"

#End Region

#Region "Funciones privadas"

    Private Function LineasFactura(FacturaElectronica As factura_electronica, Optional tipoFactura As String = "") As List(Of factura_electronica_linea)
        Dim cFiscal As New ClsFiscal
        ' puedeImprimir gets the invoice before lstLineasFactura is read, so this order should
        ' stay.
        cFiscal.puedeImprimir(FacturaElectronica.Factura)
        ' -1=NC, 1=FV
        Dim TipoNC As Integer = 1
        ' TipoNC multiplies price, discount, interest and subtotals, so a credit note shows these
        ' amounts as negatives.
        If FacturaElectronica.Factura.tipo_factura = "NOTA DE CREDITO" Then
            TipoNC = -1
        End If
        Dim funcFacElectr = New List(Of factura_electronica_linea)

        ' Zero-subtotal lines are included only when the parameter is exactly "1". The default is
        ' "0".
        Dim incluirLineasCero As Boolean = "1" = parametro.GetValor("LINEAS CERO EN FACTURA ELECTRONICA", "0", "1=Incluye en el comprobante de Factura Electronica las lineas con subtotal cero. 0=No se imprimen en el comprobante de FE las lineas de subtotal cero, es el caso normal porque no se pueden enviar al WS de Afip.", ClsEnumerados.Acceso.Administrador, "VENTA")
        For Each facLin In cFiscal.lstLineasFactura(incluirLineasCero)
            Dim linea As New factura_electronica_linea
            If FacturaTipo = "A" Or FacturaTipo = "M" Then
                linea.codigo = facLin.cod_bar
                linea.descripcion = facLin.descripcion
                linea.cantidad = facLin.cantidad
                linea.precio = (Redondear(facLin.v_PrecioSinIva) * TipoNC)
                ' The discount and interest are shown without their VAT, to match the net price.
                Dim bonif As Decimal = (Redondear(facLin.bonificacion - facLin.TotIvaBonif)) * TipoNC
                linea.bonificacion = bonif
                ' --------------------------------------------------------
                ' bonificacion en porcentaje, valor pasado por parametros
                ' --------------------------------------------------------
                linea.bonificacion = CDbl(linea.bonificacion).ToString("C", Globalization.CultureInfo.GetCultureInfo("es-AR"))
                If cfg_Configuracion.Param_MOSTRAR_BONIFICACION_EN_PORCENTAJE Then
                    Dim bonifAux As Double = CDbl(linea.precio) * CDbl(linea.cantidad)
                    If bonifAux <> 0 Then
                        ' Example: precio 100, cantidad 2, bonif 20 gives 20*100/200 = "10%". On a
                        ' credit note both amounts are negative, so the percentage stays positive.
                        linea.bonificacion = Math.Round((CDbl(bonif) * 100) / bonifAux, 2) & "%"
                    Else
                        ' When the net amount is zero, no ratio can be worked out, so the line's
                        ' own promotion percentage is shown.
                        linea.bonificacion = facLin.vAdicPorcPromocion & "%"
                    End If
                End If

                linea.interes = (Redondear(facLin.interes - facLin.TotIvaInteres)) * TipoNC
                linea.iva = Redondear(facLin.iva)
                linea.tipo_iva = facLin.vTipoIvaAdic


                linea.unidad_medida = linea.GetUnidadMedida("07")
                ' In this branch the net subtotal does not include interest.
                linea.subtotal = Redondear((CDec(linea.precio) * CDec(linea.cantidad)) - bonif)
                linea.subtotal_con_iva = (Redondear(facLin.v_Subtotal)) * TipoNC
                linea.cant_bultos = facLin.cant_bultos
            Else
                linea.codigo = facLin.cod_bar
                linea.descripcion = facLin.descripcion
                linea.cantidad = facLin.cantidad
                linea.unidad_medida = linea.GetUnidadMedida("07")
                linea.precio = (Redondear(facLin.precio) * TipoNC)
                Dim bonifSin As Decimal = (Redondear(facLin.bonificacion)) * TipoNC
                linea.bonificacion = CDbl(bonifSin).ToString("C", Globalization.CultureInfo.GetCultureInfo("es-AR"))
                If cfg_Configuracion.Param_MOSTRAR_BONIFICACION_EN_PORCENTAJE Then

                    Dim bonifAux As Double = CDbl(Redondear(facLin.precio)) * CDbl(linea.cantidad)
                    If bonifAux <> 0 Then
                        ' Raw precio and bonificacion are used here, not negated values, so credit
                        ' notes also show a positive percentage.
                        linea.bonificacion = Math.Round((CDbl(facLin.bonificacion) * 100) / bonifAux, 2) & "%"
                    Else
                        linea.bonificacion = facLin.vAdicPorcPromocion & "%"
                    End If
                End If

                linea.interes = (Redondear(facLin.interes)) * TipoNC
                linea.iva = (Redondear(facLin.TotIvaPeso)) * TipoNC
                linea.tipo_iva = facLin.vTipoIvaAdic
                ' Example: precio 121, cantidad 2, discount 12.1, interest 0 gives 229.9. Prices
                ' already include VAT here, so this is also subtotal_con_iva.
                linea.subtotal = Redondear((CDec(linea.precio) * CDec(linea.cantidad)) - bonifSin + linea.interes)
                linea.subtotal_con_iva = linea.subtotal
                linea.cant_bultos = facLin.cant_bultos

            End If
            ' pos numbers the report rows 1, 2, 3 in the order the fiscal lines come.
            linea.pos = funcFacElectr.Count + 1
            funcFacElectr.Add(linea)
        Next

        Return funcFacElectr
    End Function

    Private Function Redondear(Valor As Decimal) As Decimal
        ' Format gives text with two decimals and group separators. Assigning it back to the
        ' Decimal parses it with the current culture. Math.Round then uses banker's rounding.
        Valor = Format(Valor, "###,##0.00")
        Return Math.Round(Valor, 2, MidpointRounding.ToEven)
    End Function

    ''' <summary>
    ''' Returns True only for a type A invoice from a company with AFIP condition 1 to a client with
    ''' condition 6. If the company or the client entity is missing, it returns False.
    ''' </summary>
    Private Function EsFacturaAParaMonotributista(Factura As factura, Empresa As empresa) As Boolean
        If Not (FacturaTipo = "A") Then
            Return False
        End If
        If IsNothing(Empresa) OrElse IsNothing(Factura.Entidad) Then
            Return False
        End If

        Dim ri As String = condicion_iva.GetDescripcionPorAfipId(1, ClsVariablesSesion.Instancia.getConn).ToUpper()
        Dim mono As String = condicion_iva.GetDescripcionPorAfipId(6, ClsVariablesSesion.Instancia.getConn).ToUpper()
        ' If the lookup is empty, fixed names are used, and the comparison is done on trimmed
        ' upper-case text.
        If String.IsNullOrWhiteSpace(ri) Then
            ri = "RESPONSABLE INSCRIPTO"
        End If
        If String.IsNullOrWhiteSpace(mono) Then
            mono = "MONOTRIBUTISTA"
        End If
        Dim condIvaEmp As String = If(Empresa.condicion_iva, "").Trim().ToUpper()
        Dim condIvaClie As String = If(Factura.Entidad.iva, "").Trim().ToUpper()

        Return condIvaEmp = ri AndAlso condIvaClie = mono
    End Function

    Private Function getDescAfipTablas(cod As String, tabla As String) As String
        Dim desc As String = ""
        Dim at As afip_tablas
        ' Find takes the first code whose TABLA extra field matches. If nothing matches, the
        ' method returns "".
        at = ClsEnumerados.Instancia.lstAfipTablas.Find(Function(x) x.codigo = cod AndAlso x.getAdicional("TABLA") = tabla)
        If Not (at Is Nothing) Then
            desc = at.descripcion
        End If
        Return desc
    End Function
    Private Sub CargarParametros(fac As factura)
        Dim avCopias As Telerik.Reporting.ReportParameterAvailableValues = Me.ReportParameters(nombreParCopias).AvailableValues
        ' lstCopias is added to, not cleared, so each call adds three more options.
        lstCopias.Add(New FuncUtiles.datoCadena("ORIGINAL", "ORIGINAL"))
        lstCopias.Add(New FuncUtiles.datoCadena("DUPLICADO", "DUPLICADO"))
        lstCopias.Add(New FuncUtiles.datoCadena("TRIPLICADO", "TRIPLICADO"))
        avCopias.ValueMember = "id"
        avCopias.DisplayMember = "valor"
        avCopias.DataSource = lstCopias

        ' The point of sale's default copies become the selected values. If it has none, only
        ' ORIGINAL is selected.
        Dim lstCopiasFac As List(Of String) = fac.Pto_vta.vCopiasDefectoAdic
        If Not (lstCopiasFac Is Nothing) AndAlso lstCopiasFac.Any() Then
            Me.ReportParameters(nombreParCopias).Value = lstCopiasFac.ToArray
        Else
            Me.ReportParameters(nombreParCopias).Value = "ORIGINAL"
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Izquierda is QR or Centro (1+2=3) and Derecha is Firma or Cuenta (4+8=12), so test the
    ''' single flags with And.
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
