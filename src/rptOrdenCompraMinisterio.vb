' Fills this purchase-order report from an order entity and the shared session's branch data.
' CargarDatos is the single entry point; it reads ClsVariablesSesion.Instancia, so that instance
' must be set, for example by the second constructor, before it runs. Labelled text lines are
' built with the two AgregarRenglon helpers and joined with line breaks into the header,
' conditions and legend boxes. The order total is computed once and drives both the amount in
' words, produced by ImporteEnLetras through NumeroEnLetras and CentenasEnLetras, and the
' stamp-tax lines.
Option Compare Text

Partial Public Class rptOrdenCompraMinisterio

    ''' <summary>
    ''' Flat row bound to crtLineas; renglon is the printed position of the line.
    ''' </summary>
    Public Class LineaImpresion
        Public Property renglon As Int32
        Public Property cantidad As Decimal
        Public Property descripcion As String
        Public Property importe As Decimal
        Public Property v_totallinea As Decimal
    End Class

    Public Const LEYENDA_FACTURA = "* La factura debe respetar el orden y los ítems detallados en la presente orden de provisión."

    ''' <summary>
    ''' Printed in place of any blank value by AgregarRenglonSiempre.
    ''' </summary>
    Private Const RENGLON_EN_BLANCO As String = "______________________________"
    Private Shared ReadOnly CulturaAR As New System.Globalization.CultureInfo("es-AR")

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ClsVarSesion As modEntities.ClsVariablesSesion)
        InitializeComponent()
        ' Replaces the shared session instance for the whole process, not just this report;
        ' CargarDatos reads the logo and branch data from it.
        modEntities.ClsVariablesSesion.Instancia = ClsVarSesion
    End Sub

    Public Sub CargarDatos(Oc As modEntities.ordencompra)
        pbxLogo.Value = modFunciones.FuncUtiles.Bytes2Image(modEntities.ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        With modEntities.ClsVariablesSesion.Instancia.Sucursal
            txtDatos.Value = $"{ .v_EmpresaSucursal}{vbCrLf}{ .direccion}{vbCrLf}{ .telefono}"
        End With

        With Oc
            txtComprobante.Value = .nro_orden
            txtFecha.Value = CStr(.fecha)

            txtProveedor.Value = ($"Proveedor: { .Proveedor.Entidad.ApeyNom.Trim()} ({ .Proveedor.razon_social.Trim()}){vbCrLf}CUIT: { .Proveedor.Entidad.cuitOdni.Trim()}{vbCrLf}Domicilio: { .Proveedor.v_domicilio.Trim()}")

            Dim lst_renglones As New List(Of String)

            ' AgregarRenglonSiempre always adds the line, so an empty operation type prints the
            ' underscore blank.
            AgregarRenglonSiempre(lst_renglones, "Tipo de operación: ", .vTipoOperacion)

            ' Under Option Compare Text this comparison ignores letter case.
            If .vTipoOperacion = "DISPOSICION INTERNA" Then
                AgregarRenglonSiempre(lst_renglones, "Disposición interna N°: ", .vDisposicionInterna)
            End If

            If .vTipoOperacion = "CONCURSO DE PRECIOS" Then
                AgregarRenglonSiempre(lst_renglones, "Concurso N°: ", .vNroConcurso)
            End If

            ' Passing an empty value makes this line always print the underscore blank.
            AgregarRenglonSiempre(lst_renglones, "Decreto de autorización: ", "")

            txtDatosContratacion.Value = String.Join(vbCrLf, lst_renglones)
            ReportHeaderSection1.Visible = True
            Dim lst_items As New List(Of LineaImpresion)
            Dim renglon As Int32 = 0

            ' Rows marked "D" are skipped and the counter numbers only the kept rows, so printed
            ' positions stay consecutive (1, 2, 3) even when lines between them were removed.
            For Each oline In .lst_OrdencompraLinea.FindAll(Function(x) x.EstadoFila <> "D")
                renglon += 1
                lst_items.Add(New LineaImpresion() With {.renglon = renglon, .cantidad = oline.cantidad, .descripcion = oline.descripcion, .importe = oline.importe, .v_totallinea = oline.v_totallinea})
            Next

            crtLineas.DataSource = lst_items
            ' Rounded to two decimals away from zero; the same value is spelled out below and
            ' passed to GetRenglonesSellado, so both agree.
            Dim importeTotal As Decimal = Math.Round(lst_items.Sum(Function(x) x.v_totallinea), 2, MidpointRounding.AwayFromZero)

            txtTotalLetras.Value = ($"Son pesos: {ImporteEnLetras(importeTotal).ToUpper()}")

            ' Each signature block is filled only when its user id is positive; otherwise the
            ' fields keep their designer values.
            If .usuario_id > 0 Then
                txtFechaSolicito.Value = CStr(.fecha)
                txtResponsableSolicito.Value = .vSolicitaAyN
            End If

            If .usuario_auth_id > 0 Then
                txtFechaAutorizo.Value = .fechahora_auth.ToShortDateString()
                txtResponsableAutorizo.Value = .UsuarioAuth.AyN
            End If

            If .usuario_recibe_id > 0 Then
                txtFechaRecibio.Value = .fechahora_recepcion.ToShortDateString()
                txtResponsableRecibio.Value = .UsuarioRecibe.AyN
            End If

            'Condiciones comerciales
            lst_renglones = New List(Of String)
            ' Observations are omitted when blank, unlike delivery term and place, which always
            ' print.
            AgregarRenglon(lst_renglones, "Observaciones: ", .observaciones)
            AgregarRenglonSiempre(lst_renglones, "Plazo de entrega: ", .vPlazoEntrega)
            AgregarRenglonSiempre(lst_renglones, "Lugar de entrega: ", .vLugarEntrega)

            txtCondiciones.Value = String.Join(vbCrLf, lst_renglones)
            txtCondiciones.Visible = lst_renglones.Count > 0

            'Leyendas
            lst_renglones = New List(Of String) From {LEYENDA_FACTURA}

            ' Empty entry leaves a blank line between the invoice legend and the stamp text.
            lst_renglones.Add("")
            Dim rot = .vAlicuotasSelladoGuardadas

            If rot IsNot Nothing Then
                lst_renglones.Add("A la presente le corresponde el siguiente sellado:")
                ' Six non-breaking spaces prefixed to each stamp line as indentation.
                Dim TAB As String = New String(ChrW(&HA0), 6)
                lst_renglones.AddRange(modEntities.ordencompra.GetRenglonesSellado(importeTotal, rot).Select(Function(r) TAB & r))
            Else
                ' Without saved rates a fill-in line with blanks is printed instead of computed
                ' amounts.
                lst_renglones.Add("A la presente le corresponde un sellado del ______ por mil: $ ________________")
            End If

            txtLeyendas.Value = String.Join(vbCrLf, lst_renglones)
        End With
    End Sub

    ''' <summary>
    ''' Skips null or whitespace values; otherwise adds title plus trimmed value.
    ''' </summary>
    Private Shared Sub AgregarRenglon(renglones As List(Of String), titulo As String, valor As String)
        If Not String.IsNullOrWhiteSpace(valor) Then
            renglones.Add($"{titulo}{valor.Trim}")
        End If
    End Sub

    Private Shared Sub AgregarRenglonSiempre(renglones As List(Of String), titulo As String, valor As String)
        renglones.Add($"{titulo}{If(String.IsNullOrWhiteSpace(valor), RENGLON_EN_BLANCO, valor.Trim)}")
    End Sub

    ''' <summary>
    ''' Example: -1234.567 rounds to 1234.57, parteEntera 1234, parteDecimal 57, giving "menos mil
    ''' doscientos treinta y cuatro con 57/100".
    ''' </summary>
    Public Shared Function ImporteEnLetras(importe As Decimal) As String
        Dim esNegativo As Boolean = importe < 0
        importe = Math.Round(Math.Abs(importe), 2, MidpointRounding.AwayFromZero)

        ' Convert.ToInt64 throws OverflowException for amounts above the Int64 range.
        Dim parteEntera As Int64 = Convert.ToInt64(Math.Truncate(importe))
        ' After rounding to two places the difference times 100 is a whole number, so the
        ' conversion is exact.
        Dim parteDecimal As Int32 = Convert.ToInt32((importe - parteEntera) * 100)
        ' apocopar False keeps the full form at the end, so 1 reads "uno con 00/100".
        Dim texto As String = NumeroEnLetras(parteEntera, False) &
                              " con " & parteDecimal.ToString("00") & "/100"

        If esNegativo Then
            Return "menos " & texto
        End If
        Return texto
    End Function

    ' apocopar=True → usa formas masculinas apocopadas ("un", "veintiún")
    Private Shared Function NumeroEnLetras(numero As Int64, apocopar As Boolean) As String
        ' Only reached for a zero integer part, e.g. 0.50 gives "cero con 50/100".
        If numero = 0 Then Return "cero"

        If numero < 1000 Then
            Return CentenasEnLetras(CInt(numero), apocopar)
        ElseIf numero < 1000000 Then
            Dim miles As Int64 = numero \ 1000
            Dim resto As Int64 = numero Mod 1000
            ' One thousand is bare "mil"; other counts use the apocopated form, so 21000 gives
            ' "veintiún mil".
            Dim parteMil As String = If(miles = 1, "mil", NumeroEnLetras(miles, True) & " mil")
            If resto > 0 Then parteMil &= " " & CentenasEnLetras(CInt(resto), apocopar)
            Return parteMil
        Else
            Dim millones As Int64 = numero \ 1000000
            Dim resto As Int64 = numero Mod 1000000
            ' The remainder recurses through NumeroEnLetras, so it may include thousands: 1500000
            ' gives "un millón quinientos mil", 2000001 gives "dos millones uno".
            Dim parteMillones As String = If(millones = 1, "un millón", NumeroEnLetras(millones, True) & " millones")
            If resto > 0 Then parteMillones &= " " & NumeroEnLetras(resto, apocopar)
            Return parteMillones
        End If
    End Function

    ''' <summary>
    ''' Callers pass values from 0 to 999, so cen indexes 0–9 in centenas.
    ''' </summary>
    Private Shared Function CentenasEnLetras(numero As Int32, apocopar As Boolean) As String
        Dim centenas() As String = {"", "ciento", "doscientos", "trescientos", "cuatrocientos",
                                     "quinientos", "seiscientos", "setecientos",
                                     "ochocientos", "novecientos"}
        Dim basicos() As String = {"", "uno", "dos", "tres", "cuatro", "cinco", "seis",
                                    "siete", "ocho", "nueve", "diez", "once", "doce",
                                    "trece", "catorce", "quince", "dieciséis",
                                    "diecisiete", "dieciocho", "diecinueve", "veinte",
                                    "veintiuno", "veintidós", "veintitrés", "veinticuatro",
                                    "veinticinco", "veintiséis", "veintisiete",
                                    "veintiocho", "veintinueve"}
        Dim decenas() As String = {"", "", "", "treinta", "cuarenta", "cincuenta",
                                    "sesenta", "setenta", "ochenta", "noventa"}

        ' 100 exacto
        If numero = 100 Then Return "cien"

        Dim cen As Int32 = numero \ 100
        Dim resto As Int32 = numero Mod 100
        Dim partes As New List(Of String)

        If cen > 0 Then partes.Add(centenas(cen))

        If resto > 0 Then
            Dim resultado As String
            ' Values 1–29 have single-word forms, which is why decenas leaves indexes 0–2 empty.
            If resto < 30 Then
                ' Formas fijas (1-29)
                resultado = basicos(resto)
            Else
                Dim u As Int32 = resto Mod 10
                resultado = decenas(resto \ 10) & If(u > 0, " y " & basicos(u), "")
            End If

            If apocopar Then
                ' Checked before the generic "uno" rule, which would drop the accent; 21 becomes
                ' "veintiún", while 31 becomes "treinta y un" through the next branch.
                If resultado.EndsWith("veintiuno") Then
                    resultado = resultado.Substring(0, resultado.Length - "veintiuno".Length) & "veintiún"
                ElseIf resultado.EndsWith("uno") Then
                    resultado = resultado.Substring(0, resultado.Length - "uno".Length) & "un"
                End If
            End If

            partes.Add(resultado)
        End If

        Return String.Join(" ", partes)
    End Function

End Class
