' Fills an A4 quote report from a presupuesto entity and the current session. Header data comes
' from the session company and branch, and the validity and footer texts come from stored
' parameters. The client greeting and address come from the quote, and the quote lines become
' anonymous rows bound to one of two tables depending on the VAT mode. New loads the logo;
' CargarDatos must then be called to fill text boxes, report parameters and the table data source.
' Option Compare Text makes every string comparison here, such as the sexo checks,
' case-insensitive.
Option Compare Text

Imports System.Globalization
Imports Telerik.Reporting.Drawing
Imports modEntities
Imports modFunciones

Partial Public Class rptPresupuestoSimpleClimaA4
    Inherits Telerik.Reporting.Report

#Region "Variables Privadas"
#End Region

#Region "Metodos Publicos"
    ''' <summary>
    ''' Chosen by the caller of CargarDatos. DISCRIMINADO keeps the VAT-breakdown table, while
    ''' INCLUIDO and SIN both switch to the ctSinIVA table.
    ''' </summary>
    Public Enum TIPO_IVA
        SIN = 2
        INCLUIDO = 1
        DISCRIMINADO = 0
    End Enum
    Public Sub New()
        InitializeComponent()
        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(modEntities.ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
    End Sub

    Public Sub CargarDatos(ByVal Presupuesto As presupuesto, tipo_iva As TIPO_IVA, Optional ByVal MostrarImportes As Boolean = True)

        Dim cuit As String = ClsVariablesSesion.Instancia.Empresa.cuit


        Presup = Presupuesto

        '--- Datos fijos de la empresa ---
        txtDocumento.Value = "PRESUPUESTO"
        tbxDireccion.Value = ClsVariablesSesion.Instancia.Sucursal.direccion
        tbxLocalidad.Value = ClsVariablesSesion.Instancia.Sucursal.Localidad.nombre
        tbxTelefono.Value = ClsVariablesSesion.Instancia.Sucursal.telefono
        ' Needs a CUIT of at least 11 characters or Substring throws; "20123456789" becomes "CUIT:
        ' 20-12345678-9".
        txtCUITEmpresa.Value = "CUIT: " & cuit.Substring(0, 2) & "-" & cuit.Substring(2, 8) & "-" & cuit.Substring(10, 1)

        'Agrega nombre de vendedor
        Me.txtUsuario.Value = Presupuesto.Usuario.ApeyNom

        '--- Número de días para vencimiento de la cotización ---
        Dim dias As String = parametro.GetValor("PRESUPUESTO DIAS VENCIMIENTO", "7", "Numero de dias para la leyenda de vencimiento del presupuesto")
        Dim piePresupuesto As String = parametro.GetValor("PRESUPUESTO_LEYENDA_PIE", "", "Nota al pie del presupuesto")
        'se recurre al valor por defecto para el vencimiento si no esta en el presupuesto
        Dim textoLeyendaPresupuesto As String = ""
        ' A "vencimiento" value stored on the quote is shown verbatim and wins over the parameter;
        ' if neither it nor a numeric dias exists, the parameter keeps its layout value.
        If (Presup.getAdicional("vencimiento") <> "") Then
            Me.ReportParameters("ValidezPresupuesto").Value = Presup.getAdicional("vencimiento")
        ElseIf IsNumeric(dias) Then
            Dim diasnum As Integer = CInt(dias)
            ' "7" gives "7 días.", "1" gives "1 día.", and zero or a negative number is shown with
            ' no suffix.
            If diasnum > 1 Then
                textoLeyendaPresupuesto = " días."
            ElseIf diasnum = 1 Then
                textoLeyendaPresupuesto = " día."
            End If
            Me.ReportParameters("ValidezPresupuesto").Value = dias & textoLeyendaPresupuesto
        End If

        'Texto predeterminado de Pie de Reporte
        Me.ReportParameters("Pie").Value = piePresupuesto

        With Presupuesto
            '--- Establece la fecha en el documento ---
            Dim format As DateTimeFormatInfo = CultureInfo.CurrentCulture.DateTimeFormat
            Me.txtNroPresupuesto.Value = .nro_presupuesto
            ' Month name follows the current culture, so the wording changes with the machine's
            ' locale.
            Me.txtLuegarFecha.Value = .Sucursal.Localidad.nombre & ", " & .fechahora.Day & " de " & format.GetMonthName(.fechahora.Month) & " del " & .fechahora.Year

            '--------- Datos del Cliente ----------
            If .Cliente.getAdicional("cliente_titulo").Length Then
                Me.txtCliente.Value = .Cliente.getAdicional("cliente_titulo")
            ' Reached only when there is no "cliente_titulo"; a non-zero Length counts as True in
            ' the If above. With no title and no matching sexo, the layout value is kept and the
            ' name is appended to it below.
            ElseIf .Cliente.sexo = "Masculino" Then
                Me.txtCliente.Value = "Sr. "
            ElseIf .Cliente.sexo = "Femenino" Then
                Me.txtCliente.Value = "Sra. "
            End If
            Dim DomicilioCli As String = "S/N"
            ' A positive branch id uses the client branch's name and address; otherwise the
            ' client's own domicile replaces the "S/N" default.
            If .cliente_sucursal_id > 0 Then
                txtCliente.Value += String.Format("{0}  {1}", .Cliente.ApeyNom, .ClienteSucursal.nombre)
                DomicilioCli = .ClienteSucursal.direccion
            Else
                txtCliente.Value += .Cliente.ApeyNom
                DomicilioCli = .Cliente.domicilio
            End If
            Me.ReportParameters("DomicilioCli").Value = DomicilioCli

            '------ Observaciones ----------------------
            Dim Observaciones As String = ""
            ' Notes of one character or less are ignored. Braces are stripped.
            If Presupuesto.observaciones.Length > 1 Then
                Observaciones = Presupuesto.observaciones.Replace("{", "").Replace("}", "")
            End If
            Me.ReportParameters("Observaciones").Value = Observaciones

            Dim SinIVA As Boolean = False
            Select Case tipo_iva
                Case TIPO_IVA.DISCRIMINADO
                    Me.ReportParameters("ObsIVA").Value = "Precios Finales - Incluyen IVA"
                Case TIPO_IVA.INCLUIDO
                    Me.ReportParameters("ObsIVA").Value = "Precios Finales - Incluyen IVA"
                    SinIVA = True
                    Me.txtUnitario2.Value = "=precio"
                    Me.txtSubTotal2.Value = "=TotalLinea"
                Case TIPO_IVA.SIN
                    SinIVA = True
                    Me.ReportParameters("ObsIVA").Value = "Precios Netos - No Incluyen IVA"
                    Me.txtTotal2.Value = "=SUM(TotalLineaNeto)"
            End Select


            ' The net line total rounds the unit net price to 2 decimals before multiplying, e.g.
            ' 10.005 becomes 10.01, and 10.01 × 3 = 30.03. Quote totals are repeated on every row
            ' so the table can read them, and rows with quantity 0 or less are dropped.
            Dim listares = (From pl In Presupuesto.lstPresupuestoLinea
                            Select New With {.pl_id = pl.id, .cantidad = pl.cantidad, .descripcion = pl.descripcion, .PrecioNeto = pl.vPrecioBonificadoSinIva, .precio = pl.vPrecioBonificado, .TotalLineaNeto = Math.Round(Math.Round(pl.vPrecioBonificadoSinIva, 2, MidpointRounding.AwayFromZero) * pl.cantidad, 2, MidpointRounding.AwayFromZero), .ivaTipo = pl.vTipoIvaLinea, .TotalIVALinea = pl.vTotalIvaLinea, .TotalLinea = pl.vTotalLinea, .TotalPresupuesto = Presupuesto.vPrecioTotal, .TotalNeto = Presupuesto.vTotalNeto, .TotalIVA = Presupuesto.vTotalIva, .mostrarIVA = Not SinIVA}).Where(Function(a) a.cantidad > 0).ToList
            Dim Diferencia As Decimal = 0
            If Not SinIVA Then
                ' Only in discriminated mode, this measures how far the rounded net plus VAT sums
                ' drift from the stored quote total.
                Diferencia = Presupuesto.vPrecioTotal - Math.Round(listares.Sum(Function(x) x.TotalLineaNeto) + listares.Sum(Function(x) x.TotalIVALinea), 2, MidpointRounding.AwayFromZero)
            End If

            If Diferencia <> 0 Then
                ' Uses the same property names, order and types as the query rows so it is the
                ' same anonymous type and can join the list. The row has quantity 1 and no VAT, so
                ' the rows add up to vPrecioTotal.
                listares.Add(New With {.pl_id = 0, .cantidad = 1D, .descripcion = "Ajuste", .PrecioNeto = Diferencia, .precio = Diferencia, .TotalLineaNeto = Diferencia, .ivaTipo = 0D, .TotalIVALinea = 0D, .TotalLinea = Diferencia, .TotalPresupuesto = Presupuesto.vPrecioTotal, .TotalNeto = Presupuesto.vTotalNeto, .TotalIVA = Presupuesto.vTotalIva, .mostrarIVA = Not SinIVA})
            End If

            ' Places the VAT-free table at the same origin, so whichever table is shown sits in
            ' the same spot.
            Me.ctSinIVA.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.898), Telerik.Reporting.Drawing.Unit.Cm(0))

            'Mostrar si hay que sacar el I.V.A
            If Not SinIVA Then
                Me.ctPresupuesto.DataSource = listares
                Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(3.4)
            Else ' Sin IVA
                Me.ctSinIVA.Visible = True
                Me.ctPresupuesto.Visible = False
                Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(3.4)
                Me.ctSinIVA.DataSource = listares
            End If
        End With
    End Sub
#End Region

End Class
