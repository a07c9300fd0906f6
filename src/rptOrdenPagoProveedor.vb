' Fills a Telerik supplier payment-order report. CargarDatos reads the branch from the shared
' ClsVariablesSesion.Instancia and an orden_pago, fills the header, supplier and notes text boxes,
' and binds two tables. It then prints the order's total both as currency and in Spanish words.
' NumeroALetras splits the total into whole part and cents and sends each part to ConvertirNumero.
' ConvertirNumero handles values up to 999 itself and passes thousands and millions to
' ConvertirMiles and ConvertirMillones, which call back into it and shorten "uno" through
' Apocopar.
Imports System.Globalization
Imports System.Linq
Imports modEntities
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class rptOrdenPagoProveedor
    Inherits Telerik.Reporting.Report
    Public Sub New()
        Me.InitializeComponent()
    End Sub

    Public Sub New(ClsVarSesion As ClsVariablesSesion)
        Me.InitializeComponent()
        ' This replaces the shared session instance, so the change reaches every reader of
        ' ClsVariablesSesion.Instancia, not only this report.
        ClsVariablesSesion.Instancia = ClsVarSesion
    End Sub

    Public Sub CargarDatos(OrdenPago As orden_pago)
        pbxLogo.Value = modFunciones.FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        With ClsVariablesSesion.Instancia.Sucursal
            txtDatos.Value = .v_EmpresaSucursal & vbNewLine &
                             .direccion & vbNewLine &
                             .telefono

        End With
        With OrdenPago
            ' The order number is left-padded with zeros to eight characters.
            txtComprobante.Value = "Número: " & modFunciones.FuncUtiles.CerosAIzq(OrdenPago.nro_orden, 8, "0", True)
            txtFecha.Value = .fechahora.ToShortDateString

            txtProveedor.Value = $"Proveedor: {.Proveedor.Entidad.ApeyNom.Trim} ({.Proveedor.razon_social.Trim})" & vbNewLine &
                                $"CUIT: {.Proveedor.Entidad.cuitOdni.Trim}" & vbNewLine &
                                $"Domicilio: {.Proveedor.v_domicilio.Trim}" & vbNewLine &
                                $"Condición: {.Proveedor.vIva.Trim}"
        End With

        txtObservaciones.Value = "Observaciones: " & OrdenPago.observaciones
        Table2.DataSource = OrdenPago.lst_OrdenPagoLinea
        Table1.DataSource = OrdenPago.getPagosRetenciones

        ' The total adds supplier payments to retained amounts. If both lists are empty the sum is
        ' 0, which prints as "cero".
        Dim totPagos As Decimal = OrdenPago.lst_PagoProv.Sum(Function(p) p.importe) + OrdenPago.lst_OrdenPagoRetencion.Sum(Function(r) r.importe_retenido)
        Dim NumLetra As String = NumeroALetras(totPagos)

        ' The es-AR culture is given explicitly, so the currency text does not depend on the
        ' thread's culture. Trim removes the trailing space that ConvertirMiles and
        ' ConvertirMillones leave when the remainder is zero.
        txtDetallesTotal.Value = $"Total pagos: {totPagos.ToString("C", New CultureInfo("es-AR"))} ({NumLetra.Trim})"
    End Sub

    ''' <summary>
    ''' For example, 1234.56 gives a whole part of 1234 and 56 cents, which yields "mil doscientos
    ''' treinta y cuatro con cincuenta y seis centavos". Assigning to Integer rounds the cents value
    ''' instead of truncating it.
    ''' </summary>
    Public Function NumeroALetras(ByVal numero As Decimal) As String
        ' Convertir la parte entera del número
        Dim parteEntera As Long = Math.Floor(numero)

        ' Convertir la parte de centavos
        Dim centavos As Integer = (numero - parteEntera) * 100

        ' Convertir la parte entera a palabras
        Dim parteEnteraEnLetras As String = ConvertirNumero(parteEntera)

        ' Si hay centavos, convertirlos también a palabras
        Dim centavosEnLetras As String = ""
        ' When there are no cents the clause is left out, so 500.00 gives just "quinientos".
        If centavos > 0 Then
            centavosEnLetras = " con " & ConvertirNumero(centavos) & " centavos"
        End If

        ' Retornar el resultado completo
        Return parteEnteraEnLetras & centavosEnLetras
    End Function

    ''' <summary>
    ''' Values are resolved by range, from the smallest range upward. Anything from one billion up
    ''' returns a fixed message instead of words.
    ''' </summary>
    Public Function ConvertirNumero(ByVal numero As Long) As String
        ' Manejar números negativos
        If numero < 0 Then
            Return "menos " & ConvertirNumero(Math.Abs(numero))
        End If

        ' Diccionario para números básicos
        Dim unidades() As String = {"", "uno", "dos", "tres", "cuatro", "cinco", "seis", "siete", "ocho", "nueve"}
        Dim decenas() As String = {"diez", "once", "doce", "trece", "catorce", "quince", "dieciséis", "diecisiete", "dieciocho", "diecinueve"}
        Dim decenasConDecena() As String = {"", "diez", "veinte", "treinta", "cuarenta", "cincuenta", "sesenta", "setenta", "ochenta", "noventa"}
        Dim centenas() As String = {"", "ciento", "doscientos", "trescientos", "cuatrocientos", "quinientos", "seiscientos", "setecientos", "ochocientos", "novecientos"}

        'Manejar el cero
        If numero = 0 Then
            Return "cero"
        End If

        ' Manejar números hasta 999
        If numero < 10 Then
            Return unidades(numero)
        ElseIf numero < 20 Then
            Return decenas(numero - 10)
        ElseIf numero < 30 Then
            Dim veintes() As String = {"veinte", "veintiuno", "veintidós", "veintitrés", "veinticuatro", "veinticinco", "veintiséis", "veintisiete", "veintiocho", "veintinueve"}
            Return veintes(numero - 20)
        ElseIf numero < 100 Then
            ' For example, 45 gives "cuarenta" plus " y cinco". Index 1 ("diez") is never reached
            ' because values below 20 were already handled.
            Return decenasConDecena(numero \ 10) & If(numero Mod 10 > 0, " y " & unidades(numero Mod 10), "")
        ElseIf numero < 1000 Then
            ' Exactly 100 is "cien", while 101 to 199 take "ciento", as in 150, which gives
            ' "ciento cincuenta".
            If numero = 100 Then
                Return "cien"
            Else
                Return centenas(numero \ 100) & If(numero Mod 100 > 0, " " & ConvertirNumero(numero Mod 100), "")
            End If
        ElseIf numero < 1000000 Then
            Return ConvertirMiles(numero)
        ElseIf numero < 1000000000 Then
            Return ConvertirMillones(numero)
        Else
            Return "Número demasiado grande"
        End If

    End Function

    ''' <summary>
    ''' For example, 21000 converts 21 to "veintiuno", Apocopar shortens it to "veintiún", and the
    ''' result is "veintiún mil ".
    ''' </summary>
    Public Function ConvertirMiles(ByVal numero As Long) As String
        ' Si el número es menor a 2000, usamos "mil" en lugar de "un mil"
        If numero < 2000 Then
            Return "mil " & If(numero Mod 1000 > 0, ConvertirNumero(numero Mod 1000), "")
        Else
            Return Apocopar(ConvertirNumero(numero \ 1000)) & " mil " & If(numero Mod 1000 > 0, ConvertirNumero(numero Mod 1000), "")
        End If
    End Function

    ''' <summary>
    ''' For example, 2500000 gives "dos" plus " millones " plus the words for 500000, making "dos
    ''' millones quinientos mil ".
    ''' </summary>
    Public Function ConvertirMillones(ByVal numero As Long) As String
        ' Si el número es entre 1000000 y 1999999, usamos "un millón"
        If numero < 2000000 Then
            Return "un millón " & If(numero Mod 1000000 > 0, ConvertirNumero(numero Mod 1000000), "")
        Else
            Return Apocopar(ConvertirNumero(numero \ 1000000)) & " millones " & If(numero Mod 1000000 > 0, ConvertirNumero(numero Mod 1000000), "")
        End If
    End Function

    ''' <summary>
    ''' "veintiuno" is checked first so it becomes the accented "veintiún". Other endings such as
    ''' "treinta y uno" only drop the final "o" and become "treinta y un".
    ''' </summary>
    Private Function Apocopar(ByVal texto As String) As String
        If texto.EndsWith("veintiuno") Then Return texto.Substring(0, texto.Length - 3) & "ún"
        If texto.EndsWith("uno") Then Return texto.Substring(0, texto.Length - 1)
        Return texto
    End Function

End Class
