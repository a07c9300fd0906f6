Option Compare Text

Imports modEntities
Imports modFunciones

Partial Public Class rptOrdenCompraMinisterio
    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal ClsVarSesion As ClsVariablesSesion)
        InitializeComponent()
        ' This replaces the shared session instance that CargarDatos reads. The parameterless
        ' constructor leaves it untouched.
        ClsVariablesSesion.Instancia = ClsVarSesion
    End Sub

    Public Sub CargarDatos(Oc As ordencompra)
        'Logo de la empresa
        pbxLogo.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        'Datos de la empresa
        With ClsVariablesSesion.Instancia.Sucursal
            txtDatos.Value = .v_EmpresaSucursal & vbCrLf & .direccion & vbCrLf & .telefono
        End With

        'Cabecera de la orden
        With Oc
            txtComprobante.Value = .nro_orden
            ' The "{0:d}" format prints the short date in the culture the report renders with.
            txtFecha.Value = .fecha
            'Proveedor
            txtProveedor.Value = "Proveedor: " & .Proveedor.Entidad.ApeyNom.Trim & " (" &
                                 .Proveedor.razon_social.Trim & ")" & vbCrLf &
                                 "CUIT: " & .Proveedor.Entidad.cuitOdni.Trim & vbCrLf &
                                 "Domicilio: " & .Proveedor.v_domicilio.Trim

            ' === Datos de contratación (del Ministerio) ===
            ' Los renglones aparecen siempre en el orden Disposición interna, Tipo de
            ' operación, Concurso y Decreto de autorización; cuando un dato no fue cargado
            ' se imprime una línea en blanco para completar a mano.
            Dim lstDatosContratacion As New List(Of String)
            AgregarRenglonSiempre(lstDatosContratacion, "Disposición interna N°: ", .vDisposicionInterna)
            AgregarRenglonSiempre(lstDatosContratacion, "Tipo de operación: ", .vTipoOperacion)
            AgregarRenglonSiempre(lstDatosContratacion, "Concurso N°: ", .vNroConcurso)
            AgregarRenglonSiempre(lstDatosContratacion, "Decreto de autorización: ", .vDecretoAutorizacion)
            txtDatosContratacion.Value = String.Join(vbCrLf, lstDatosContratacion)
            ' All four contract lines are always added, so this header always has content.
            ReportHeaderSection1.Visible = True

            '--detalle
            Dim lstLineasImpresion As New List(Of LineaImpresion)
            Dim iRenglon As Integer = 0
            ' Option Compare Text makes this comparison case-insensitive, so both "D" and "d" rows
            ' are left out.
            For Each ocDet In .lst_OrdencompraLinea.FindAll(Function(x) x.EstadoFila <> "D")
                ' Row numbers count only the printed lines, so they start at 1 with no gaps.
                iRenglon += 1
                lstLineasImpresion.Add(New LineaImpresion With {
                    .renglon = iRenglon,
                    .cantidad = ocDet.cantidad,
                    .descripcion = ocDet.descripcion,
                    .importe = ocDet.importe,
                    .v_totallinea = ocDet.v_totallinea
                })
            Next
            ' The crosstab groups rows by renglon. Two lines with the same number would be merged
            ' into a single row.
            crtLineas.DataSource = lstLineasImpresion

            ' === Pie de la orden: total en letras ===
            Dim decImporteTotal As Decimal = Math.Round(lstLineasImpresion.Sum(Function(x) x.v_totallinea), 2, MidpointRounding.AwayFromZero)
            ' The same rounded total feeds both the words and the stamp-duty lines, so the two
            ' always agree.
            txtTotalLetras.Value = "Son pesos: " & ImporteEnLetras(decImporteTotal).ToUpper()

            ' === Observaciones, plazo y lugar de entrega ===
            ' Cada dato va en su propia línea: las observaciones de la OC solo si fueron
            ' cargadas; el plazo y el lugar de entrega siempre, en blanco si faltan.
            Dim lstCondiciones As New List(Of String)
            AgregarRenglon(lstCondiciones, "Observaciones: ", .observaciones)
            AgregarRenglonSiempre(lstCondiciones, "Plazo de entrega: ", .vPlazoEntrega)
            AgregarRenglonSiempre(lstCondiciones, "Lugar de entrega: ", .vLugarEntrega)
            txtCondiciones.Value = String.Join(vbCrLf, lstCondiciones)
            txtCondiciones.Visible = lstCondiciones.Count > 0

            ' === Leyendas de la facturación ===
            ' Además de la leyenda fija sobre el orden de la factura, se detalla el sellado
            ' que le corresponde, calculado a partir del total y las alícuotas guardadas en
            ' la orden; si no las hay, se deja la línea para completar a mano.
            Dim lstLeyendas As New List(Of String)
            lstLeyendas.Add(LEYENDA_FACTURA)
            Dim aAlicuotasSellado As Decimal() = .vAlicuotasSelladoGuardadas
            ' An empty array is not Nothing, so it takes this branch rather than the blank line.
            If aAlicuotasSellado IsNot Nothing Then
                lstLeyendas.Add("A la presente le corresponde el siguiente sellado:")
                lstLeyendas.AddRange(ordencompra.GetRenglonesSellado(decImporteTotal, aAlicuotasSellado))
            Else
                lstLeyendas.Add("A la presente le corresponde un sellado del ______ por mil: $ ________________")
            End If
            txtLeyendas.Value = String.Join(vbCrLf, lstLeyendas)
        End With
    End Sub

    Public Const LEYENDA_FACTURA As String = "* La factura debe respetar el orden y los ítems detallados en la presente orden de provisión."

    ' Texto de renglón vacío, para completar a mano los datos de contratación faltantes.

    ''' <summary>
    ''' Agrega un renglón "título + valor" solo si el valor fue cargado (se omite si está
    ''' vacío). Se usa para las observaciones, que no siempre se cargan.
    ''' </summary>
    Private Shared Sub AgregarRenglon(renglones As List(Of String), titulo As String, valor As String)
        ' A value that is only whitespace is treated as not entered, and its line is left out.
        If Not String.IsNullOrWhiteSpace(valor) Then
            renglones.Add(titulo & valor.Trim())
        End If
    End Sub

    ''' <summary>
    ''' Agrega siempre un renglón "título + valor". Si el valor no fue cargado, deja la
    ''' línea en blanco ("título + línea") para que puedan rellenarse los datos a mano
    ''' (por ejemplo el plazo de entrega o la disposición interna, cuando falta uno).
    ''' </summary>
    Private Shared Sub AgregarRenglonSiempre(renglones As List(Of String), titulo As String, valor As String)
        ' A value that is only whitespace counts as missing. Present values are printed trimmed.
        renglones.Add(titulo & If(String.IsNullOrWhiteSpace(valor), RENGLON_EN_BLANCO, valor.Trim()))
    End Sub

    ''' <summary>
    ''' Clase auxiliar para poder ser usada como DataSource en los reports.
    ''' </summary>
    Public Class LineaImpresion
        Public Property renglon As Integer
        Public Property cantidad As Decimal
        Public Property descripcion As String
        Public Property importe As Decimal
        Public Property v_totallinea As Decimal
    End Class

    ''' <summary>
    ''' Devuelve el importe como texto en letras en pesos, en español, con los centavos al
    ''' pie ("con ctvs/100"). Ej: 12345,50 -> "doce mil trescientos cuarenta y cinco con 50/100".
    ''' </summary>
    Public Shared Function ImporteEnLetras(importe As Decimal) As String
        Dim importeFormatoMoneda As String
        Dim negativo As Boolean = (importe < 0)
        ' The sign is taken before Abs, and rounding applies to the absolute value so halves go
        ' away from zero. For example, -2.345 becomes "menos" plus 2.35.
        importe = Math.Round(Math.Abs(importe), 2, MidpointRounding.AwayFromZero)

        ' Se separan los pesos (parte entera) de los centavos.
        Dim parteEntera As Long = Convert.ToInt64(Math.Truncate(importe))
        ' The amount is already rounded to two decimals, so this always yields a whole 0..99. For
        ' example, 12345.50 gives 12345 pesos and 50 centavos.
        Dim Centavos As Integer = Convert.ToInt32((importe - parteEntera) * 100)

        ' The "00" format keeps two digits, so 5 centavos prints as "05/100".
        importeFormatoMoneda = NumeroEnLetras(parteEntera, False) & " con " & Centavos.ToString("00") & "/100"

        If negativo Then
            importeFormatoMoneda = "menos " & importeFormatoMoneda
        End If

        Return importeFormatoMoneda
    End Function

    ''' <summary>
    ''' Convierte un entero positivo no demasiado grande a texto en letras (hasta millones).
    ''' El parámetro apocopar indica si corresponde apocopar "uno/veintiuno" a "un/veintiún".
    ''' </summary>
    Private Shared Function NumeroEnLetras(numero As Long, apocopar As Boolean) As String
        ' Zero is only reached for the whole amount, because lower levels skip zero remainders.
        ' For example, 0.75 gives "cero con 75/100".
        If numero = 0 Then
            Return "cero"
        ElseIf numero < 1000 Then
            Return CentenasEnLetras(CInt(numero), apocopar)
        ElseIf numero < 1000000 Then
            Dim miles As Long = numero \ 1000
            Dim resto As Long = numero Mod 1000
            ' A single thousand is written "mil", never "un mil". The multiplier is always
            ' apocopated, so 21000 becomes "veintiún mil".
            Dim texto As String = If(miles = 1, "mil", NumeroEnLetras(miles, True) & " mil")
            If resto > 0 Then
                ' The apocopar flag passes through unchanged. ImporteEnLetras passes False, so
                ' 1001 becomes "mil uno".
                texto &= " " & CentenasEnLetras(CInt(resto), apocopar)
            End If
            Return texto
        Else
            Dim millones As Long = numero \ 1000000
            Dim resto As Long = numero Mod 1000000
            ' The multiplier is apocopated here too. For example, 21000000 becomes "veintiún
            ' millones".
            Dim texto As String = If(millones = 1, "un millón", NumeroEnLetras(millones, True) & " millones")
            If resto > 0 Then
                ' The remainder can still be 1000 or more, so it recurses instead of calling
                ' CentenasEnLetras.
                texto &= " " & NumeroEnLetras(resto, apocopar)
            End If
            Return texto
        End If
    End Function

    ''' <summary>
    ''' Convierte un entero del 0 al 999 a texto en letras.
    ''' </summary>
    Private Shared Function CentenasEnLetras(numero As Integer, apocopar As Boolean) As String
        Dim centenas() As String = {"", "ciento", "doscientos", "trescientos", "cuatrocientos",
                                    "quinientos", "seiscientos", "setecientos", "ochocientos", "novecientos"}
        Dim unidades() As String = {"", "uno", "dos", "tres", "cuatro", "cinco", "seis", "siete",
                                    "ocho", "nueve", "diez", "once", "doce", "trece", "catorce",
                                    "quince", "dieciséis", "diecisiete", "dieciocho", "diecinueve",
                                    "veinte", "veintiuno", "veintidós", "veintitrés", "veinticuatro",
                                    "veinticinco", "veintiséis", "veintisiete", "veintiocho", "veintinueve"}
        Dim decenas() As String = {"", "", "", "treinta", "cuarenta", "cincuenta", "sesenta",
                                   "setenta", "ochenta", "noventa"}

        ' Exactly 100 is "cien". From 101 to 199 the form is "ciento ...".
        If numero = 100 Then Return "cien"

        Dim c As Integer = numero \ 100
        Dim resto As Integer = numero Mod 100
        Dim partes As New List(Of String)
        If c > 0 Then partes.Add(centenas(c))
        If resto > 0 Then
            Dim texto As String
            ' Every value from 1 to 29 is a single word. From 30 up the form is "decena y unidad",
            ' for example 45 becomes "cuarenta y cinco".
            If resto < 30 Then
                texto = unidades(resto)
            Else
                Dim unidad As Integer = resto Mod 10
                texto = decenas(resto \ 10) & If(unidad > 0, " y " & unidades(unidad), "")
            End If
            If apocopar Then
                ' "veintiuno" has to be tested before "uno" because it also ends in "uno".
                ' Otherwise 21 would become "veintiun" without the accent.
                If texto.EndsWith("veintiuno") Then
                    texto = texto.Substring(0, texto.Length - "veintiuno".Length) & "veintiún"
                ElseIf texto.EndsWith("uno") Then
                    texto = texto.Substring(0, texto.Length - "uno".Length) & "un"
                End If
            End If
            partes.Add(texto)
        End If
        Return String.Join(" ", partes)
    End Function

End Class
