' Fills the parameters of a Telerik contract sub-report from either a prefactura or a factura.
' Both CargarDatos overloads call ProcesarConsulta and pass Nothing for the other document.
' ProcesarConsulta reads the client, company and branch. It takes the instalment count and amounts
' from the first payment whose form type is "CTA CTE", spells them out with
' FuncUtiles.Numero2Letras and builds a product description. It then writes each value to a named
' report parameter, using dotted placeholders for blank values. Option Compare Text makes the
' string comparisons here, such as the "CTA CTE" match, case-insensitive.
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities
Imports modFunciones
Partial Public Class rptSubTerminosContrato
    Inherits Telerik.Reporting.Report
    Sub New()
        InitializeComponent()

    End Sub
    Public Sub CargarDatos(ByVal Prefactura As modEntities.prefactura)
        Dim f As New Form
        ProcesarConsulta(Prefactura, Nothing)
    End Sub
    Public Sub CargarDatos(ByVal Factura As modEntities.factura)
        Dim f As New Form
        ProcesarConsulta(Nothing, Factura)
    End Sub
    ''' <summary>
    ''' Only one of the two arguments is expected to be set. If both are Nothing, neither branch
    ''' runs and the parameters come from freshly constructed cliente, empresa and sucursal objects
    ''' plus the defaults below.
    ''' </summary>
    Private Sub ProcesarConsulta(ByVal Prefactura As prefactura, ByVal Factura As factura)
        ' The long placeholder fills blank text fields and the short one fills blank count and
        ' instalment fields.
        Dim NoDisponible As String = "......................................"
        Dim NoDisponible1 As String = ".............."


        Dim Cliente As cliente = New cliente
        Dim Empresa As empresa = New empresa
        Dim Sucursal As sucursal = New sucursal

        Dim ImporteTotal As Decimal
        Dim ImporteTotalLetra As String = ""

        ' With no CTA CTE payment, or one with fewer than one instalment, the contract shows a
        ' single instalment and zero amounts.
        Dim Cuotas As Integer = 1
        Dim CuotasLetra As String = "UNO"

        Dim ImporteCuota As Decimal
        Dim ImporteCuotaLetra As String = ""

        Dim DescripcionFactura As String = ""

        If Not IsNothing(Prefactura) Then

            Cliente = Prefactura.Cliente
            Empresa = Prefactura.Sucursal.Empresa
            Sucursal = Prefactura.Sucursal

            'busco si contiene un pago en cuenta corriente
            Dim PrefacturaPago As prefactura_pago = Prefactura.lst_PrefacturaPago.Find(Function(x) x.FormaPago.tipo = "CTA CTE")
            If Not IsNothing(PrefacturaPago) Then
                If PrefacturaPago.PrepagoCtacte.cuotas >= 1 Then
                    Cuotas = PrefacturaPago.PrepagoCtacte.cuotas
                    ' The instalment amount is rounded to two decimals before it is spelled out,
                    ' so the words match the printed figure.
                    ImporteCuota = Math.Round(PrefacturaPago.vImporteCuotaMoneda, 2)

                    CuotasLetra = FuncUtiles.Numero2Letras(Cuotas).ToUpper
                    ImporteCuotaLetra = FuncUtiles.Numero2Letras(ImporteCuota.ToString()).ToUpper


                    ImporteTotal = PrefacturaPago.v_total
                    ImporteTotalLetra = FuncUtiles.Numero2Letras(ImporteTotal.ToString()).ToUpper
                End If
            End If

            Dim Descripcion = ""
            ' Each product line becomes "cantidad descripcion COD.:cod_bar". For example, lines
            ' (1, TV, 123) and (2, SOPORTE, 456) give "1 TV COD.:123 + 2 SOPORTE COD.:456".
            Dim PrefacturaLineaProducto As List(Of prefactura_linea) = Prefactura.lst_PrefacturaLinea.FindAll(Function(x) x.producto_id > 0).ToList
            If (PrefacturaLineaProducto IsNot Nothing) AndAlso (PrefacturaLineaProducto.Any()) Then
                Descripcion = String.Join(" + ", PrefacturaLineaProducto.Select(Function(x) String.Format("{0} {1} COD.:{2}", x.cantidad, x.descripcion, x.cod_bar)))
            End If
            ' The fixed warranty suffix is appended once, however many warranty lines exist. With
            ' no product lines, the description starts with " + GAREX".
            Dim PrefacturaLineaGarantia As List(Of prefactura_linea) = Prefactura.lst_PrefacturaLinea.FindAll(Function(x) x.servicio_id > 0 AndAlso x.Servicio.vEsTipo("GARANTIA")).ToList
            If (PrefacturaLineaGarantia IsNot Nothing) AndAlso (PrefacturaLineaGarantia.Any()) Then
                Descripcion += " + GAREX + GAS AD"
            End If

            DescripcionFactura = Descripcion

        ElseIf Not IsNothing(Factura) Then

            ' This branch mirrors the prefactura branch, using the factura's payment and line
            ' types.
            Cliente = Factura.Cliente
            Empresa = Factura.Sucursal.Empresa
            Sucursal = Factura.Sucursal
            'busco si contiene un pago en cuenta corriente

            Dim Pago As pago = Factura.lst_Pago.Find(Function(x) x.Forma_pago.tipo = "CTA CTE")
            If Not IsNothing(Pago) Then
                If Pago.PagoCtaCte.cuotas >= 1 Then
                    Cuotas = Pago.PagoCtaCte.cuotas
                    ImporteCuota = Math.Round(Pago.vImporteCuotaMoneda, 2)

                    CuotasLetra = FuncUtiles.Numero2Letras(Cuotas).ToUpper
                    ImporteCuotaLetra = FuncUtiles.Numero2Letras(ImporteCuota.ToString()).ToUpper


                    ImporteTotal = Pago.v_total
                    ImporteTotalLetra = FuncUtiles.Numero2Letras(ImporteTotal.ToString()).ToUpper
                End If
            End If

            Dim Descripcion = ""
            Dim FacturaLineaProducto As List(Of factura_linea) = Factura.lst_FacturaLinea.FindAll(Function(x) x.producto_id > 0).ToList
            If (FacturaLineaProducto IsNot Nothing) AndAlso (FacturaLineaProducto.Any()) Then
                Descripcion = String.Join(" + ", FacturaLineaProducto.Select(Function(x) String.Format("{0} {1} COD.:{2}", x.cantidad, x.descripcion, x.cod_bar)))
            End If
            Dim FacturaLineaGarantia As List(Of factura_linea) = Factura.lst_FacturaLinea.FindAll(Function(x) x.servicio_id > 0 AndAlso x.Servicio.vEsTipo("GARANTIA")).ToList
            If (FacturaLineaGarantia IsNot Nothing) AndAlso (FacturaLineaGarantia.Any()) Then
                Descripcion += " + GAREX + GAS AD"
            End If

            DescripcionFactura = Descripcion

        End If

        ' The report name drops the characters that Windows forbids in file names, so it can serve
        ' as an export file name.
        Me.Name = String.Format("CONTRATO DE ADHESION Y O APERTURA DE CREDITO {0}", modFunciones.FuncUtiles.SinCaracteresInvalidos(Cliente.nombre, """\/:*?<>|"))


        'cargo todos los parametros del reporte
        Me.Report.ReportParameters("IMPORTE_TOTAL_LETRAS").Value = IIf(Not String.IsNullOrWhiteSpace(ImporteTotalLetra), ImporteTotalLetra, NoDisponible)
        ' ImporteTotal is a Decimal whose text is never blank, so the placeholder never appears
        ' here and a zero total prints as currency in the current culture.
        Me.Report.ReportParameters("IMPORTE_TOTAL").Value = IIf(Not String.IsNullOrWhiteSpace(ImporteTotal), String.Format("{0}", String.Format("{0:C2}", Math.Round(ImporteTotal, 2))), NoDisponible)

        ' The description also has "&" stripped, unlike the report name.
        Dim descripcion_letras As Object = IIf(Not String.IsNullOrWhiteSpace(DescripcionFactura), modFunciones.FuncUtiles.SinCaracteresInvalidos(DescripcionFactura, """\/:*?<>|&"), NoDisponible)
        Me.Report.ReportParameters("DESCRIPCION_FACTURA").Value = descripcion_letras

        ' Cuotas is at least 1, so this parameter always receives the number rather than the
        ' placeholder.
        Me.Report.ReportParameters("CUOTAS").Value = IIf(Not String.IsNullOrWhiteSpace(Cuotas), Cuotas, NoDisponible1)
        Me.Report.ReportParameters("CUOTAS_LETRAS").Value = IIf(Not String.IsNullOrWhiteSpace(CuotasLetra), CuotasLetra, NoDisponible1)
        Me.Report.ReportParameters("IMPORTE_CUOTAS_LETRAS").Value = IIf(Not String.IsNullOrWhiteSpace(ImporteCuotaLetra), ImporteCuotaLetra, NoDisponible1)
        Me.Report.ReportParameters("IMPORTE_CUOTAS").Value = IIf(Not String.IsNullOrWhiteSpace(ImporteCuota), String.Format("{0}", String.Format("{0:C2}", Math.Round(ImporteCuota, 2))), NoDisponible1)

        'cargo los datos de la Empresa
        With Empresa
            Me.Report.ReportParameters("EMPRESA_RAZON_SOCIAL").Value = IIf(Not String.IsNullOrWhiteSpace(.razonsocial), .razonsocial, NoDisponible)
            ' If short-circuits, unlike IIf, so ToUpper runs only when marca is not blank.
            Me.Report.ReportParameters("EMPRESA_MARCA").Value = If(Not String.IsNullOrWhiteSpace(.marca), .marca.ToUpper, NoDisponible)
            ' Dashes are removed and digits 3 to 10 of an 11-digit CUIT form the DNI, with leading
            ' zeros trimmed. For example, "20-01234567-3" becomes "20012345673", then "01234567",
            ' then "1234567". A shorter CUIT leaves the DNI blank, so the short placeholder is
            ' shown.
            Dim cuit As String = .cuit.Replace("-", "")
            Dim dni As String = ""
            If (cuit.Length >= 11) Then
                dni = cuit.Substring(2, 8).TrimStart("0")
            End If
            Me.Report.ReportParameters("EMPRESA_DNI").Value = IIf(Not String.IsNullOrWhiteSpace(dni), dni, NoDisponible1)
        End With

        'cargo los datos de la sucursal
        Me.Report.ReportParameters("LOCALIDAD_SUCURSAL").Value = IIf(Not String.IsNullOrWhiteSpace(Sucursal.v_NombreLocalidad), Sucursal.v_NombreLocalidad, NoDisponible)

    End Sub


End Class
