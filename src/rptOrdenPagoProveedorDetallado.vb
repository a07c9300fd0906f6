' Fills a detailed supplier payment-order report from an orden_pago and the branch held in the
' shared session instance. CargarDatos sets header texts, builds the detail and
' payments/withholdings tables, and writes the total both as currency and in Spanish words. The
' words come from NumeroALetras, which hands off to ConvertirNumero; that recurses through
' ConvertirMiles and ConvertirMillones, with Apocopar shortening the multiplier before "mil" or
' "millones".
Imports modEntities
Imports modFunciones
Partial Public Class rptOrdenPagoProveedorDetallado
    Inherits Telerik.Reporting.Report

    Sub New()
        'Esta llamada es exigida por el diseñador.
        InitializeComponent()
        'Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub

    ''' <summary>
    ''' Replaces the shared session instance, which CargarDatos reads for the logo and branch data,
    ''' so it must run before CargarDatos.
    ''' </summary>
    Sub New(ByVal ClsVarSesion As modEntities.ClsVariablesSesion)
        'Esta llamada es exigida por el diseñador.
        InitializeComponent()
        'Agregue cualquier inicialización después de la llamada a InitializeComponent().
        modEntities.ClsVariablesSesion.Instancia = ClsVarSesion
    End Sub

    Public Sub CargarDatos(OrdenPago As orden_pago)
        pbxLogo.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        With ClsVariablesSesion.Instancia.Sucursal
            txtDatos.Value = .v_EmpresaSucursal & vbCrLf & .direccion & vbCrLf & .telefono
        End With

        With OrdenPago
            txtComprobante.Value = "Número: " & FuncUtiles.CerosAIzq(CStr(OrdenPago.nro_orden), 8, "0", True)
            txtFecha.Value = .fechahora.ToShortDateString()

            txtProveedor.Value = "Proveedor: " & .Proveedor.Entidad.ApeyNom.Trim() & " (" & .Proveedor.razon_social.Trim() & ")" & vbCrLf &
                "CUIT: " & .Proveedor.Entidad.cuitOdni.Trim() & vbCrLf &
                "Domicilio: " & .Proveedor.v_domicilio.Trim() & vbCrLf &
                "Condición: " & .Proveedor.vIva.Trim()
        End With

        ' Each line with factura_id > 0 is expanded into one new line per invoice line, with its
        ' description and subtotal. Lines with factura_id = 0 are then appended unchanged. A
        ' negative factura_id matches neither condition and is left out.
        Dim listPagoProv As List(Of orden_pago_linea) = New List(Of orden_pago_linea)
        For Each ops As orden_pago_linea In OrdenPago.lst_OrdenPagoLinea
            If ops.factura_id > 0 Then
                For Each fl As factura_linea In ops.Factura.lst_FacturaLinea
                    Dim opl As New orden_pago_linea
                    opl.descripcion = fl.descripcion
                    opl.importe = fl.v_Subtotal
                    listPagoProv.Add(opl)
                Next
            End If
        Next
        listPagoProv.AddRange(OrdenPago.lst_OrdenPagoLinea.FindAll(Function(x) x.factura_id = 0))

        Table2.DataSource = listPagoProv
        Table1.DataSource = OrdenPago.getPagosRetenciones()

        ' The balance shows only when the order total exceeds what was paid. For example, a total
        ' of 1000 and 700 paid gives "En Cta. Cte." with 300, formatted in the current culture's
        ' currency.
        If OrdenPago.total_orden > OrdenPago.v_totalPagado Then
            txtCtaCte.Visible = True
            txtCtaCte.Value = "En Cta. Cte.  " & String.Format("{0:C2}", (OrdenPago.total_orden - OrdenPago.v_totalPagado))
        End If

        ' Adds payment amounts and withheld amounts. An empty list contributes 0.
        Dim Total_Facturas As Decimal = OrdenPago.lst_PagoProv.Select(Function(p) p.importe).Sum() + OrdenPago.lst_OrdenPagoRetencion.Select(Function(r) r.importe_retenido).Sum()

        Dim textoTotal As String = NumeroALetras(Total_Facturas)
        ' Always uses the es-AR currency format, whatever the thread culture is.
        txtDetallesTotal.Value = "Total pagos: " & Total_Facturas.ToString("C", New Globalization.CultureInfo("es-AR")) & " (" & textoTotal & ")"
    End Sub

    ''' <summary>
    ''' Splits the value into whole and cent parts and spells each one. For example, 1234.56 becomes
    ''' "mil doscientos treinta y cuatro con cincuenta y seis centavos". When there are zero cents,
    ''' no suffix is added.
    ''' </summary>
    Public Function NumeroALetras(ByVal numero As Decimal) As String
        Dim parteEntera As Long = Convert.ToInt64(Math.Floor(numero))
        ' Convert.ToInt32 rounds the scaled fraction to the nearest integer instead of truncating
        ' it.
        Dim parteDecimal As Integer = Convert.ToInt32((numero - parteEntera) * 100)

        Dim textoEntero As String = ConvertirNumero(parteEntera)
        Dim textoDecimal As String = ""

        If parteDecimal > 0 Then
            textoDecimal = " con " & ConvertirNumero(parteDecimal) & " centavos"
        End If

        Return textoEntero & textoDecimal
    End Function

    Public Function ConvertirNumero(ByVal numero As Long) As String
        Dim resultado As String
        Dim unidades() As String = {"", "uno", "dos", "tres", "cuatro", "cinco", "seis", "siete", "ocho", "nueve"}
        Dim especiales() As String = {"diez", "once", "doce", "trece", "catorce", "quince", "dieciséis", "diecisiete", "dieciocho", "diecinueve"}
        Dim decenas() As String = {"", "diez", "veinte", "treinta", "cuarenta", "cincuenta", "sesenta", "setenta", "ochenta", "noventa"}
        Dim centenas() As String = {"", "ciento", "doscientos", "trescientos", "cuatrocientos", "quinientos", "seiscientos", "setecientos", "ochocientos", "novecientos"}

        ' Each range is checked in ascending order. Values from 1e9 upward return a message
        ' instead of words.
        If numero = 0 Then
            resultado = "cero"
        ElseIf numero < 10 Then
            resultado = unidades(numero)
        ElseIf numero < 20 Then
            resultado = especiales(numero - 10)
        ElseIf numero < 30 Then
            Dim veintes() As String = {"veinte", "veintiuno", "veintidós", "veintitrés", "veinticuatro", "veinticinco", "veintiséis", "veintisiete", "veintiocho", "veintinueve"}
            resultado = veintes(numero - 20)
        ElseIf numero < 100 Then
            resultado = decenas(numero \ 10) & If(numero Mod 10 > 0, " y " & unidades(numero Mod 10), "")
        ElseIf numero < 1000 Then
            ' Exactly 100 is "cien", while 101 to 199 use "ciento" followed by the remainder, e.g.
            ' "ciento uno".
            If numero = 100 Then
                resultado = "cien"
            Else
                resultado = centenas(numero \ 100) & If(numero Mod 100 > 0, " " & ConvertirNumero(numero Mod 100), "")
            End If
        ElseIf numero < 1000000 Then
            resultado = ConvertirMiles(numero)
        ElseIf numero < 1000000000 Then
            resultado = ConvertirMillones(numero)
        Else
            resultado = "Número demasiado grande"
        End If

        Return resultado
    End Function

    Public Function ConvertirMiles(ByVal numero As Long) As String
        Dim resultado As String
        ' Below 2000 the prefix is a bare "mil". Otherwise the count of thousands is spelled and
        ' apocopated, so 21000 gives "veintiún mil".
        If numero < 2000 Then
            resultado = "mil " & If(numero Mod 1000 > 0, ConvertirNumero(numero Mod 1000), "")
        Else
            resultado = Apocopar(ConvertirNumero(numero \ 1000)) & " mil " & If(numero Mod 1000 > 0, ConvertirNumero(numero Mod 1000), "")
        End If
        Return resultado
    End Function

    Public Function ConvertirMillones(ByVal numero As Long) As String
        Dim resultado As String
        ' 1,000,000 to 1,999,999 use the singular "un millón". Larger values give, for example,
        ' 2,500,000 as "dos millones quinientos mil".
        If numero < 2000000 Then
            resultado = "un millón " & If(numero Mod 1000000 > 0, ConvertirNumero(numero Mod 1000000), "")
        Else
            resultado = Apocopar(ConvertirNumero(numero \ 1000000)) & " millones " & If(numero Mod 1000000 > 0, ConvertirNumero(numero Mod 1000000), "")
        End If
        Return resultado
    End Function

    Private Function Apocopar(ByVal texto As String) As String
        ' "veintiuno" is tested first because it also ends in "uno". It becomes "veintiún", while
        ' "treinta y uno" becomes "treinta y un".
        If texto.EndsWith("veintiuno") Then Return texto.Substring(0, texto.Length - 3) & "ún"
        If texto.EndsWith("uno") Then Return texto.Substring(0, texto.Length - 1)
        Return texto
    End Function

End Class
