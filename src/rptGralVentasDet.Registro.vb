' Holds one ledger row of the sales detail report and derives from it the figures, labels and sort
' key the report shows. A row carries the journal amounts (debe, haber) next to a breakdown of the
' sale (ingreso, impuesto, costo, seña, recargo, interés and others), and the computed totals
' build on each other in a chain. The ids for payment method, account and promotion line are
' resolved on each read against shared lists (lstFormasPago and ClsEnumerados.Instancia), so those
' lists must be loaded before the report reads these properties. Option Compare Text makes the
' string comparisons below case-insensitive, and that includes the Select Case in v_Orden.
Option Compare Text

Imports System.ComponentModel
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities
Imports MySql.Data.MySqlClient

Partial Public Class rptGralVentasDet
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' One row per journal entry, widened with the sales breakdown fields, so the report can group
    ''' and total by payment method, account or promotion.
    ''' </summary>
    Private Class registro
        Public Property libro_diario_id As Integer
        Public Property cuenta_id As Integer
        Public Property proceso_id As Integer
        Public Property debe As Decimal
        Public Property haber As Decimal
        Public Property comprobante_id As Integer
        Public Property comprobante_nro As String
        Public Property comprobante_fecha As Date
        Public Property tipo_comprobante As String
        Public Property registro_tipo As String

        Public Property ingreso As Decimal
        Public Property ingresoSenia As Decimal
        Public Property costo As Decimal
        Public Property impuesto As Decimal
        Public Property anticipo As Decimal
        Public Property anticipoImpuestos As Decimal
        Public Property pago As Decimal
        Public Property contado As Boolean
        Public Property ordenFormaPago As Integer
        Public Property bonificacion As Decimal
        Public Property recargo As Decimal
        Public Property recargoImpuestos As Decimal
        Public Property interes As Decimal
        Public Property importePromocion As Decimal
        Public Property senia As Boolean
        Public Property ordenTrabajo As Boolean
        Public Property soloSenia As Boolean
        Public Property grupoDetalle As String
        Public Property TotalFacturado As Decimal
        Public Property forma_pago_id() As Integer
        Public Property promocion_linea_id() As Integer

        Public Property impuesto_cuenta_id As Integer

        ''' <summary>
        ''' Sets every stored property to a neutral value, so a row that is only partly filled still
        ''' gives zero totals and empty labels.
        ''' </summary>
        Sub New()
            libro_diario_id = 0
            cuenta_id = 0
            proceso_id = 0
            debe = 0
            haber = 0
            comprobante_id = 0
            comprobante_nro = ""
            comprobante_fecha = "1900-01-01"
            tipo_comprobante = ""
            registro_tipo = ""

            ingreso = 0
            ingresoSenia = 0
            costo = 0
            impuesto = 0
            anticipo = 0
            anticipoImpuestos = 0
            pago = 0
            contado = False
            ordenFormaPago = 0
            bonificacion = 0
            recargo = 0
            recargoImpuestos = 0
            interes = 0
            importePromocion = 0
            senia = False
            ordenTrabajo = False
            soloSenia = False
            grupoDetalle = ""
            TotalFacturado = 0
            forma_pago_id = 0
            promocion_linea_id = 0
            impuesto_cuenta_id = 0

            libro_diario_id = 0
            cuenta_id = 0
            proceso_id = 0
            debe = 0
            haber = 0
            comprobante_id = 0
            ' Assigning the integer 0 to this String property turns it into the text "0", so a new
            ' row ends with "0" as its number, not the empty string set above.
            comprobante_nro = 0
            ' The string is converted to Date at run time. It is not a real voucher date.
            comprobante_fecha = "1900-01-01 00:00:00"
            tipo_comprobante = ""
            registro_tipo = ""
            grupoDetalle = ""
            ingreso = 0
            ingresoSenia = 0
            costo = 0
            impuesto = 0
            anticipo = 0
            anticipoImpuestos = 0
            bonificacion = 0
            recargo = 0
            recargoImpuestos = 0
            interes = 0
            importePromocion = 0
            pago = 0
            contado = False
            ordenFormaPago = 0
            senia = False
            ordenTrabajo = False
            soloSenia = False
            TotalFacturado = 0
            forma_pago_id = 0
            promocion_linea_id = 0

            impuesto_cuenta_id = 0
        End Sub

        ''' <summary>
        ''' Copies all 32 stored properties into a new row. Every one is a value type or a String,
        ''' so changing the copy never changes the original.
        ''' </summary>
        Public Function Clone() As registro
            Dim tRegistro As New registro
            tRegistro.libro_diario_id = libro_diario_id
            tRegistro.cuenta_id = cuenta_id
            tRegistro.proceso_id = proceso_id
            tRegistro.debe = debe
            tRegistro.haber = haber
            tRegistro.comprobante_id = comprobante_id
            tRegistro.comprobante_nro = comprobante_nro
            tRegistro.comprobante_fecha = comprobante_fecha
            tRegistro.tipo_comprobante = tipo_comprobante
            tRegistro.registro_tipo = registro_tipo
            tRegistro.grupoDetalle = grupoDetalle
            tRegistro.ingreso = ingreso
            tRegistro.ingresoSenia = ingresoSenia
            tRegistro.costo = costo
            tRegistro.impuesto = impuesto
            tRegistro.anticipo = anticipo
            tRegistro.anticipoImpuestos = anticipoImpuestos
            tRegistro.bonificacion = bonificacion
            tRegistro.recargo = recargo
            tRegistro.recargoImpuestos = recargoImpuestos
            tRegistro.interes = interes
            tRegistro.importePromocion = importePromocion
            tRegistro.pago = pago
            tRegistro.contado = contado
            tRegistro.ordenFormaPago = ordenFormaPago
            tRegistro.senia = senia
            tRegistro.ordenTrabajo = ordenTrabajo
            tRegistro.soloSenia = soloSenia
            tRegistro.TotalFacturado = TotalFacturado
            tRegistro.forma_pago_id = forma_pago_id
            tRegistro.promocion_linea_id = promocion_linea_id
            tRegistro.impuesto_cuenta_id = impuesto_cuenta_id
            Return tRegistro
        End Function

        ''' <summary>
        ''' Never returns Nothing. When forma_pago_id is zero or negative, or has no match in
        ''' lstFormasPago, a new empty forma_pago is returned instead.
        ''' </summary>
        Public ReadOnly Property Forma_Pago As forma_pago
            Get
                If forma_pago_id > 0 Then
                    Dim t = lstFormasPago.Find(Function(x) x.id = forma_pago_id)
                    If t IsNot Nothing Then
                        Return t
                    End If
                End If
                Return New forma_pago
            End Get
        End Property

        ''' <summary>
        ''' Forma_Pago is evaluated on each access, so the list lookup can run twice per call. A
        ''' resolved id that is not above zero gives the label "OTROS".
        ''' </summary>
        Public ReadOnly Property forma_pago_nombre As String
            Get
                If Forma_Pago.id > 0 Then
                    Return Forma_Pago.nombre
                End If
                Return "OTROS"
            End Get
        End Property

        ''' <summary>
        ''' Debit-side balance. For example, debe 100 and haber 30 give 70.
        ''' </summary>
        Public ReadOnly Property v_Importe As Decimal
            Get
                Return debe - haber
            End Get
        End Property

        ''' <summary>
        ''' Credit-side balance, the negation of v_Importe. The same row gives -70.
        ''' </summary>
        Public ReadOnly Property v_ImporteAcreedor As Decimal
            Get
                Return haber - debe
            End Get
        End Property

        ''' <summary>
        ''' Sort key for grouping. Because of Option Compare Text, the cases match regardless of
        ''' case, and any unknown registro_tipo gets 100 so it sorts after the known types.
        ''' </summary>
        Public ReadOnly Property v_Orden As Integer
            Get
                Select Case registro_tipo.ToUpper
                    Case "VENTA CONTADO"
                        Return 10
                    Case "VENTA CREDITO"
                        Return 20
                    Case "NOTA CREDITO"
                        Return 30
                    Case "NOTA DEBITO"
                        Return 40
                    Case "CONTADO"
                        Return 50
                    Case "ENTREGA"
                        Return 60
                    Case "SEÑA"
                        Return 70
                    Case Else
                        Return 100
                End Select
            End Get
        End Property
        ''' <summary>
        ''' List-price total before surcharges. With ingreso 100, impuesto 21, ingresoSenia 0,
        ''' bonificacion 10, recargoImpuestos 5 and anticipo 0, the result is 106.
        ''' </summary>
        Public ReadOnly Property vTotalComprobanteLista As Decimal
            Get
                Return ingreso + impuesto + ingresoSenia - bonificacion - recargoImpuestos + anticipo
            End Get
        End Property
        ''' <summary>
        ''' Adds the surcharges back onto the list total. The recargoImpuestos subtracted above is
        ''' added again here, so the net effect is +recargo +interes. With recargo 20 and interes 0,
        ''' the example gives 106 + 20 + 5 + 0 = 131.
        ''' </summary>
        Public ReadOnly Property vTotalComprobante As Decimal
            Get
                Return vTotalComprobanteLista + recargo + recargoImpuestos + interes
            End Get
        End Property
        ''' <summary>
        ''' Removes advance payments and the seña portion, leaving only what this voucher earns
        ''' itself. In the example, anticipo 0 and ingresoSenia 0 leave 106.
        ''' </summary>
        Public ReadOnly Property vTotalIngresosLista As Decimal
            Get
                Return vTotalComprobanteLista - anticipo - ingresoSenia
            End Get
        End Property
        ''' <summary>
        ''' Same removal applied to the total with surcharges. The example gives 131.
        ''' </summary>
        Public ReadOnly Property vTotalIngresos As Decimal
            Get
                Return vTotalComprobante - anticipo - ingresoSenia
            End Get
        End Property
        ''' <summary>
        ''' Gross margin at list values. With costo 60, the example gives 106 - 60 = 46.
        ''' </summary>
        Public ReadOnly Property vUtilidadBrutaLista As Decimal
            Get
                Return vTotalIngresosLista - costo
            End Get
        End Property
        ''' <summary>
        ''' Gross margin including surcharges and interest. With costo 60, the example gives 131 -
        ''' 60 = 71.
        ''' </summary>
        Public ReadOnly Property vUtilidadBruta As Decimal
            Get
                Return vTotalIngresos - costo
            End Get
        End Property
        ''' <summary>
        ''' Returns "" when no account is set. A positive id with no match in Cuentas gives "OTRAS
        ''' CUENTAS" instead.
        ''' </summary>
        Public ReadOnly Property vCuenta As String
            Get
                If cuenta_id > 0 Then
                    Dim t = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.id = cuenta_id)
                    If t IsNot Nothing Then
                        Return t.descripcion
                    End If
                    Return "OTRAS CUENTAS"
                End If
                Return ""
            End Get
        End Property
        ''' <summary>
        ''' Unlike vCuenta, an unmatched id also gives "", so rows without a known account share one
        ''' empty label.
        ''' </summary>
        Public ReadOnly Property vIdCuenta As String
            Get
                If cuenta_id > 0 Then
                    Dim t = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.id = cuenta_id)
                    If t IsNot Nothing Then
                        Return cuenta_id & " " & t.descripcion
                    End If
                End If
                Return ""
            End Get
        End Property
        ''' <summary>
        ''' Builds a promotion label such as "BON: &lt;descripcion&gt; (%)". "OTRAS PROMOCIONES"
        ''' covers ids with no match, and "" covers rows with no promotion.
        ''' </summary>
        Public ReadOnly Property vPromocionLinea As String
            Get
                If promocion_linea_id > 0 Then
                    Dim t = ClsEnumerados.Instancia.lstPromocionLinea.Find(Function(x) x.id = promocion_linea_id)
                    If t IsNot Nothing Then
                        ' The prefix depends on which of the promotion's accounts this row was
                        ' posted to: the discount account gives "BON: ", the surcharge account
                        ' gives "REC: ", and any other account gives no prefix.
                        Dim Leyenda As Object = IIf(t.Promocion.cuenta_id = cuenta_id, "BON: ", IIf(t.Promocion.cuenta_recargo_id = cuenta_id, "REC: ", ""))
                        ' Adds " (%)" for percentage-type promotions. The ToUpper and Option
                        ' Compare Text both make this match case-insensitive.
                        Dim Porcentaje As Object = IIf(t.tipo.ToUpper = "PORCENTAJE", " (%)", "")
                        Return Leyenda & t.descripcion & Porcentaje
                    End If
                    Return "OTRAS PROMOCIONES"
                End If
                Return ""
            End Get
        End Property
    End Class

End Class
