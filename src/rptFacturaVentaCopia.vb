' Builds the printable copy of a sales invoice as a Telerik report. CargarDatos passes the factura
' to a ClsFiscal object, turns its invoice lines into linea rows through CargarLista, hides tax
' totals by invoice type, and composes payment-method and currency text. It then binds one
' anonymous row per line, and each row repeats every header and total value. Option Compare Text
' makes string checks such as tipo = "A" and the "REFINANCIACION" match case-insensitive.
Option Compare Text

Imports Telerik.Reporting
Imports System.Windows.Forms
Imports Telerik.Reporting.Drawing
Imports modFunciones.FuncUtiles
Imports modEntities.ClsVariablesSesion
Imports modEntities.ClsEnumerados
Imports modEntities
Imports modFiscal

Partial Public Class rptFacturaVentaCopia
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' One printed invoice row. Its v-prefixed properties return display strings and give an empty
    ''' string where a value should print blank.
    ''' </summary>
    Private Class linea
        Public Property codigo() As String = ""
        Public Property cantidad() As Double = 0
        Public Property descripcion() As String = ""
        Public Property neto() As Decimal = 0
        Public Property subtotal() As Decimal = 0
        Public Property iva() As Decimal = 0
        Public Property suntuario() As Decimal = 0
        Public Property Factura() As modEntities.factura
        ''' <summary>
        ''' A zero quantity prints blank; any other quantity is rounded to two decimals and
        ''' converted implicitly to a string.
        ''' </summary>
        Public ReadOnly Property vCantidad As String
            Get
                If cantidad = 0 Then
                    Return ""
                Else
                    Return Math.Round(cantidad, 2)
                End If
            End Get
        End Property
        ''' <summary>
        ''' Parses vPrecio back to a number, so the subtotal is blank when the price is blank
        ''' because Factura is Nothing. Quantity 3 at price "12.50" gives 37.5.
        ''' </summary>
        Public ReadOnly Property vSubtotal As String
            Get
                If cantidad = 0 Then
                    Return ""
                Else
                    If IsNumeric(vPrecio) Then
                        Return Math.Round(cantidad * vPrecio, 2)
                    Else
                        Return ""
                    End If
                End If
            End Get
        End Property
        ''' <summary>
        ''' Type A invoices show the bare net. Other types add the IVA and luxury-tax percentages:
        ''' neto 100 with iva 21 and suntuario 0 shows 121.
        ''' </summary>
        Public ReadOnly Property vPrecio As String
            Get
                If Factura Is Nothing Then
                    Return ""
                Else
                    Dim p As Decimal

                    If Factura.tipo = "A" Then
                        p = neto
                    Else
                        p = neto
                        p += neto * (iva / 100)
                        p += neto * (suntuario / 100)
                    End If
                    Return Math.Round(p, 2)
                End If
            End Get
        End Property
        ''' <summary>
        ''' Formats a nonzero IVA rate in parentheses, so 21 becomes "(21.00)".
        ''' </summary>
        Public ReadOnly Property vIva As String
            Get
                If iva <> 0 Then
                    Return "(" & iva.ToString("0.00") & ")"
                Else
                    Return ""
                End If
            End Get
        End Property

        ''' <summary>
        ''' Called on a throwaway instance. It stores F in Me.Factura so that each new row can copy
        ''' it. lst is untyped, so members such as v_CodigoBarra are resolved at run time.
        ''' </summary>
        Public Function CargarLista(ByVal lst As Object, ByVal F As modEntities.factura) As List(Of linea)
            Me.Factura = F
            Dim lista As New List(Of linea)
            Dim lista_refinanciaciones As New List(Of linea)

            For Each l In lst
                Dim nl As New linea
                With nl
                    .codigo = l.v_CodigoBarra
                    .cantidad = l.cantidad
                    .descripcion = l.descripcion
                    .neto = l.ImporteNeto
                    ' A negative discounted price flips the sign of neto. ImporteNeto 50 with a
                    ' negative v_PrecioBonificado is stored as -50.
                    If l.v_PrecioBonificado < 0 Then
                        .neto *= -1
                    End If
                    .iva = l.iva
                    .suntuario = l.suntuario
                    .Factura = Factura
                End With

                ' A row goes to the refinancing group only when servicio_id is positive and
                ' matches a service whose tipo is REFINANCIACION. AndAlso stops before reading
                ' tipo when Find returns Nothing.
                If l.servicio_id > 0 AndAlso ClsEnumerados.Instancia.lstServicio.Find(Function(x) x.id = l.servicio_id) IsNot Nothing AndAlso ClsEnumerados.Instancia.lstServicio.Find(Function(x) x.id = l.servicio_id).tipo = "REFINANCIACION" Then
                    lista_refinanciaciones.Add(nl)
                Else
                    lista.Add(nl)
                End If
            Next

            ' The merged refinancing row is appended after all other rows, so it prints last.
            If lista_refinanciaciones.Count > 0 Then
                Dim rl As New linea
                ' The first refinancing line itself becomes the merged line, so it keeps that
                ' line's code, IVA and luxury tax; its quantity becomes one and neto is the sum of
                ' each line's quantity times neto. With neto 100 and 50 at quantity one, the merged
                ' line has neto 150.
                rl = lista_refinanciaciones.First
                rl.descripcion = "REFINANCIACION"
                rl.neto = lista_refinanciaciones.Sum(Function(x) x.cantidad * x.neto)
                rl.cantidad = 1
                lista.Add(rl)
            End If

            Return lista
        End Function
    End Class
    Sub New()

        ' This call is required by the Telerik Report Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub


    Public Sub CargarDatos(Fc As factura)
        Me.picLogoEmpresa.Value = Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        ' The report name takes the prefixed number with spaces turned into underscores, so "A
        ' 0001" becomes "CopiaA_0001".
        Me.Name = "Copia" & Fc.v_PrefijoTipoNro.Replace(" ", "_")
        Dim fiscal As New modFiscal.ClsFiscal()
        fiscal.setFactura = Fc
        Dim list_lin As New linea
        Dim lista_lineas As New List(Of linea)
        lista_lineas = list_lin.CargarLista(fiscal.lstLineasFactura, Fc)


        Me.txtImporteTotal.Value = Fc.v_TotalFactura

        ' Type A keeps the net and IVA totals and drops the luxury-tax total only when it is zero.
        ' Every other type drops all three.
        If Fc.tipo = "A" Then
            If Fc.v_TotalSuntuario = 0D Then
                Me.txtTitSunt.Value = ""
                Me.txtImpSuntuario.Value = ""
            End If
        Else
            Me.txtTitNeto.Value = ""
            Me.txtNeto.Value = ""
            Me.txtTitIva.Value = ""
            Me.txtImpIva.Value = ""
            Me.txtTitSunt.Value = ""
            Me.txtImpSuntuario.Value = ""
        End If

        Dim txt_forma As String = ""
        Dim total_formas As Decimal
        ' Each payment method adds a line of description and rounded amount, and its amount is
        ' added to the running total.
        For Each fp In fiscal.lstFormaPago
            txt_forma &= fp.descripcion & " " & Math.Round(fp.total, 2) & vbCrLf
            total_formas += fp.total
        Next

        ' Any part of the total not covered by payments is shown as current account. A total of
        ' 1000 with 600 paid adds "CTA CTE 400".
        If Math.Abs(total_formas) < Math.Abs(Fc.v_TotalFactura) Then txt_forma &= "CTA CTE " & Math.Round(Fc.v_TotalFactura - total_formas, 2) & vbCrLf

        ' Net is recomputed from the printed rows as quantity times neto. The merged refinancing
        ' row, with quantity 1, therefore still counts its full summed neto.
        Dim v_TotalNeto As Decimal = lista_lineas.Sum(Function(li) li.cantidad * li.neto)
        Dim v_TotalFact As Decimal = Fc.v_TotalFactura
        Dim v_TotalBonif As Decimal = Fc.v_TotalBonificacion
        ' The printed IVA excludes the IVA on discounts.
        Dim v_TotIva As Decimal = Fc.v_TotalIva - Fc.v_TotalIvaBonificacion
        Dim v_TotalSunt As Decimal = Fc.v_TotalSuntuario
        ' Groups payments by base currency id and lists one currency name per group, joined by
        ' commas.
        Dim txt_monedas As String = String.Join(", ", Fc.lst_Pago.GroupBy(Function(p) p.Forma_pago.Moneda.v_Base_o_Moneda.id, Function(id, a) New With {.Id = id, .Group = a}).Select(Function(a) a.Group.First.Forma_pago.Moneda.v_Base_o_Moneda.nombre))

        ' Every row carries all header fields, with braces removed from the customer name and
        ' address. An empty IVA condition prints CONSUMIDOR FINAL, and tipo VENTA prints as
        ' "Factura".
        Me.DataSource = (From lin In lista_lineas
                         Select lin.codigo,
                            lin.descripcion,
                            lin.vCantidad,
                            lin.vPrecio,
                            lin.vSubtotal,
                            ayn_cliente = fiscal.getRazonSocial.Replace("{", "").Replace("}", ""),
                            domicilio_cliente = (fiscal.getDomicilio & " " & fiscal.getLocProv).Replace("{", "").Replace("}", ""),
                            iva_cliente = If(String.IsNullOrEmpty(Fc.Entidad.iva), "CONSUMIDOR FINAL", Fc.Entidad.iva.Trim.ToUpper),
                            cuit_cliente = fiscal.getDocumento,
                            vFormaPago = txt_forma,
                            vMonedas = txt_monedas,
                            v_TotalFactura = v_TotalFact, v_TotalBonificacion = v_TotalBonif, v_TotalSuntuario = v_TotalSunt, v_TotalIva = v_TotIva, vNeto = v_TotalNeto,
                            Fc.tipo, vTipoFactura = If(Fc.tipo_factura.Trim.ToUpper = "VENTA", "Factura", Fc.tipo_factura), Fc.nro_factura, Fc.fecha,
                            cuit_empresa = Fc.Sucursal.Empresa.cuit,
                            direccion_sucursal = Fc.Sucursal.direccion,
                            localidad_sucursal = Fc.Sucursal.v_NombreLocalidad,
                            telefono_sucursal = Fc.Sucursal.telefono,
                            condicion_iva_empresa = Fc.Sucursal.Empresa.condicion_iva,
                            Fc.Sucursal.Empresa.ingreso_bruto,
                            Fc.Sucursal.Empresa.inicio_actividades).ToList

    End Sub


End Class
