' Fills a proforma invoice report from one factura: the title, branch contact block, customer
' data, line-item table, an optional contracts table, totals, payment and footer texts. A
' constructor must run first, since it builds the layout and loads the branch header logo from the
' session singleton, and CargarDatos is then called once to bind the data. CargarDatos reads
' system parameters and configuration flags, then calls MostrarSeccionContratos and the two
' per-line formatting helpers. Several steps resize or move layout items, so they depend on the
' designer's starting sizes. Option Compare Text makes string equality tests here
' case-insensitive.
Option Compare Text
Imports System.Linq
Imports modEntities
Imports modFunciones
Public Class rptFacturaPrueba

    Public Sub New()
        Me.InitializeComponent()
        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
    End Sub

    ''' <summary>
    ''' Replaces the session singleton before reading the logo, so the logo and the later print
    ''' timestamp in CargarDatos both come from the passed session.
    ''' </summary>
    Public Sub New(ByVal ClsVarSesion As ClsVariablesSesion)
        Me.InitializeComponent()
        ClsVariablesSesion.Instancia = ClsVarSesion
        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
    End Sub

    Public Sub CargarDatos(ByVal Factura As factura, Optional ByVal tituloComprobante As String = "")
        If cfg_Configuracion.Param_LOGO_REPORTES_SIN_BORDE Then
            Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        End If
        'Esto se hace porque la cache de los reportes depende del nombre del reporte, en el caso de los reportes de facturas, si existe 2 facturas c/u de cada cliente y se llaman iguales, se toma pribevex que esta en el cache que pertece al cliente1 para emitir el reporte del cliente 2.
        Me.Name = $"{Factura.nro_factura} {Factura.Entidad.ApeyNom} {Rnd()}".Replace(",", ".") 'Esta logica es porque el cache y la asignación "ApeyNom" est amarrada al nombre del reporte.

        ' The title is picked in order: the point of sale's "proforma_nombre" extra value, then
        ' the tituloComprobante argument, then the literal "Proforma".
        Dim titulo As String = ""
        If Factura IsNot Nothing Then
            titulo = Factura.Pto_vta.getAdicional("proforma_nombre")
        End If

        If String.IsNullOrWhiteSpace(titulo) AndAlso Not String.IsNullOrWhiteSpace(tituloComprobante) Then
            titulo = tituloComprobante
        End If

        If String.IsNullOrWhiteSpace(titulo) Then
            titulo = "Proforma"
        End If

        Me.txtTituloProforma.Value = titulo


        ' Builds the branch contact text, adding only non-empty parts. For example, direccion
        ' "Calle 1" and locality "X" with the province flag off give "Calle 1", a line break, "X"
        ' and a line break; with the flag on they give "Calle 1,  X", then "Provincia,  Pais" on
        ' the next line.
        Dim strdatosEmpesa As String = ""
        If Factura.Sucursal.direccion <> "" Then
            strdatosEmpesa &= Factura.Sucursal.direccion
        End If
        If (Factura.Sucursal.Localidad.nombre <> "") Then
            If cfg_Configuracion.Param_MOSTRAR_PROVINCIA_PAIS_EN_REPORTES Then
                strdatosEmpesa &= $"{IIf(Factura.Sucursal.direccion <> "", ", ", "")} {Factura.Sucursal.Localidad.nombre}{vbNewLine}{Factura.Sucursal.Localidad.Provincia.nombre},  {Factura.Sucursal.Localidad.Provincia.Pais.nombre}{vbNewLine}"
            Else
                strdatosEmpesa &= $"{vbNewLine}{Factura.Sucursal.Localidad.nombre}{vbNewLine}"
            End If

        ElseIf Factura.Sucursal.direccion <> "" Then
            strdatosEmpesa &= vbNewLine
        End If

        If Factura.Sucursal.telefono <> "" Then
            strdatosEmpesa &= Factura.Sucursal.telefono & vbNewLine
        End If
        If Factura.Sucursal.celular <> "" Then
            strdatosEmpesa &= Factura.Sucursal.celular & vbNewLine
        End If
        If Factura.Sucursal.Entidad.v_FirstMail <> "" Then
            strdatosEmpesa &= Factura.Sucursal.Entidad.v_FirstMail
        End If
        Me.txtDatosEmpresa.Value = strdatosEmpesa

        With Factura
            'Datos del Factura...
            Me.txtFechaImpresion.Value = "Impreso: " & ClsVariablesSesion.Instancia.FechaHora
            ' The timestamp is always set, but the parameter can hide it.
            Me.txtFechaImpresion.Visible = Not cfg_Configuracion.Param_OCULTAR_FECHA_IMPRESION_FACTURA

            Me.txtNroPresupuesto.Value = .nro_factura
            Me.txtFechaCreacion.Value = Format(.fecha, "dd/MM/yyyy")

            Me.txtCliente.Value = .Cliente.ApeyNom
            ' The label follows the cuil check, while the value shown is cuitOdni, so a customer
            ' without a valid CUIT is labelled as DNI.
            If (FuncUtiles.CuitValido(.Cliente.cuil)) Then
                Me.txtTitDni.Value = "CUIT/CUIL:"
            Else
                Me.txtTitDni.Value = "DNI:"
            End If

            Me.txtCuiODni.Value = .Cliente.cuitOdni
            Me.txtDomicilio.Value = .Cliente.domicilio.Trim

            'fsh-282: Primero busco el Teléfono de contacto, que no es obligatorio, luego busco el mail, que si es obligatorio.
            If (.Cliente.lst_Telefono.Any) Then
                Me.txtDomicilio.Value &= " | Tel: " & .Cliente.v_telefonos
            End If
            If (.Cliente.lstMail.Any) Then
                Me.txtDomicilio.Value &= " | Email: " & .Cliente.v_FirstMail
            End If

            'task_id=480
            Dim MostarBonificacion As Boolean = "1" = parametro.GetValor("BONIFICACION EN FACTURA PRUEBA", "1", "1=Se muestra la bonificación en el comprobante de Factura Prueba. 0=No sale la columna bonificación, y el precio unitario es igual al subtotal dividido la cantidad.", ClsEnumerados.Acceso.Equipo, "VENTA")
            'task_id=938
            Dim propiedadesBulto As String = parametro.GetValor("PROPIEDAD BULTO", "m2 por CAJA,UNIDAD POR CAJA", "Indicar, separadas por coma, los nombres de las propiedades que permiten indicar la cantidad unitaria por cada bulto. Ej: m2 por CAJA,Metros por Rollo, etc.")
            Dim mostrarCantBultos As Boolean = False
            ' Names are lowercased, split on commas and trimmed, so a space after a comma is
            ' ignored.
            If (Not String.IsNullOrWhiteSpace(propiedadesBulto)) AndAlso ClsEnumerados.Instancia.lst_Propiedad.Exists(Function(x) (propiedadesBulto.ToLower).Split(",").Any(Function(n) n.Trim = x.nombre.ToLower)) Then
                mostrarCantBultos = True
            End If

            ' When the bulk column is hidden, the description column takes over its width so the
            ' table keeps its total width.
            If Not mostrarCantBultos Then
                With Me.txtTitDescripcion
                    .Width = .Width + Me.txtTitBultos.Width
                End With
            End If

            ' Lines are read late-bound as Object from getSourceLineas, so each property name is
            ' resolved at run time. Each row also carries the two display flags so the table can
            ' show or hide the bulk and discount cells row by row.
            Dim lstLiq = CType(Factura.getSourceLineas, IList).Cast(Of Object).Select(Function(linea As Object) New With {.id = linea.factura_linea_id,
                                                                                                                       .cantidad = cantConSinDecimales(linea.cant),
                                                                                                                       .descripcion = linea.descripcion,
                                                                                                                       .precio = linea.precio,
                                                                                                                       .v_Subtotal = linea.v_Subtotal,
                                                                                                                       .cant_bultos = linea.vCantBultos,
                                                                                                                       .codigo = linea.cod_bar,
                                                                                                                       .bonificacion = getImporteOrPorcentaje(linea),
                                                                                                                       .v_unidad = linea.vUnidad,
                                                                                                                       .mostrarCantBultos = mostrarCantBultos,
                                                                                                                       .mostrarBonificacion = MostarBonificacion})
            ' cantidad is the formatted string, converted back to a number for this test. Without
            ' decimal quantities, 0.5 is truncated to "0", so that line is left out of the table.
            Me.ctbLineasPresup.DataSource = lstLiq.Where(Function(x) x.cantidad > 0).ToList()

            MostrarSeccionContratos(Factura) 'task_id=3159

            ' The total sums v_Subtotal over lst_FacturaLinea, not over the filtered table rows.
            Me.txtTotal.Value = String.Format("{0:C2}", .lst_FacturaLinea.Sum(Function(x) x.v_Subtotal))

            Dim lPrecios = .vListaPrecio
            Me.tbxListaPrecios.Value = lPrecios.nombre & " - " & lPrecios.descripcion
            Me.txtFormasPago.Value = .vDetalleFormaPago

            ' Braces are removed from the observation text before it is shown.
            Me.txtObservaciones.Value = .observacion.Replace("{", "").Replace("}", "")
            ' The integer length converts to Boolean, so any non-empty benefits text makes the box
            ' visible.
            Me.txtBeneficios.Visible = Me.txtBeneficios.Value.Length
            If Not Me.txtBeneficios.Visible Then
                'Si el beneficio no se visualiza
                'Se da vuelta el pie del comprobante y el de la página, y se recortan en el tamaño de los beneficios, puesto que estos son los qeu estaban ocultando a los otros 2
                Me.txtPieDePagina.Top = Me.txtPieFactura.Top
                Me.txtPieFactura.Top = Me.txtBeneficios.Top
                Me.ReportFooterSection1.Height = Me.ReportFooterSection1.Height - Me.txtBeneficios.Height
            End If
            Me.txtPieFactura.Value = .vPieAdic

            ' With an empty parameter, the page footer stays blank.
            Me.txtPieDePagina.Value = parametro.GetValor("LEYENDA PIE DE PAGINA COMPROBANTES", "", "Leyenda de pie de pagina para los diferenes comprobantes (prefactura/presupuesto/factura)")
        End With
    End Sub

    'task_id=3159
    'Si el comprobante es distinto a Factura (sin fiscales), y el comprobante tiene vinculación con contratos, mostramos una tabla con la
    'información de los contratos asociados con el comprobante actual.
    Private Sub MostrarSeccionContratos(ByVal Factura As factura)
        Dim seMuestraSeccion As Boolean = False

        ' The string parameter converts to Boolean, so "0" skips the section and "1" shows it.
        If parametro.GetValor("DETALLE CONTRATOS EN PROFORMA", "0", "1=Muestra en el comprobante de Factura Prueba una sección con la información de los Contratos asociados al comprobante, si hubieran. 0=No muestra la sección de Contratos.", ClsEnumerados.Acceso.Equipo, "FACTURA, REPORTES") Then
            Dim lstFLsinFiscales As New List(Of factura_linea)
            lstFLsinFiscales.AddRange(Factura.lst_FacturaLinea.FindAll(Function(x) x.contrato_id > 0))
            If lstFLsinFiscales IsNot Nothing AndAlso lstFLsinFiscales.Any Then
                ' Grouping by contrato_id keeps one Contrato per distinct contract, taken from the
                ' first line of each group. Lines with contrato_id 0 or less were already dropped.
                Dim lstContratos = lstFLsinFiscales.GroupBy(Function(fl) fl.contrato_id, Function(contrato_id, lst_fl) New With {.contrato_id = contrato_id, .Group = lst_fl}).Select(Function(z) z.Group.First.Contrato).ToList
                seMuestraSeccion = True
                ' One flag for the whole list: if any contract has non-titular entities, every row
                ' marks tieneEntidades.
                Dim sePuedoIdentificarAdherentes As Boolean = lstContratos.Exists(Function(x) Not String.IsNullOrWhiteSpace(x.vEntidadesSinTitularStr))

                Me.ctbContratos.DataSource = lstContratos.Select(Function(c) New With {.id = c.id,
                                                                                   .numero = c.numero,
                                                                                   .vServiciosStr = c.vServiciosStr,
                                                                                   .vEntidadesSinTitularStr = c.vEntidadesSinTitularStr,
                                                                                   .tieneEntidades = sePuedoIdentificarAdherentes,
                                                                                   .fecha_inicio = c.fecha_inicio}).ToList()

                'Si no se puede identificar los adherentes de los contratos, eliminamos ese campo de la crosstab.
                If Not lstContratos.Exists(Function(x) Not String.IsNullOrWhiteSpace(x.vEntidadesSinTitularStr)) Then
                    ' The adherents column's width is split between the auxiliary column and the
                    ' services column. Each one grows by the full column width.
                    Dim anchoCol As Telerik.Reporting.Drawing.Unit = Me.txtContrTitAdh.Width

                    'Pasamos el ancho de esta columna a la columna auxiliar y a la columna de servicios, que están en la tabla padre.
                    With Me.txtAux
                        .Width = Me.txtAux.Width + anchoCol
                    End With
                    With Me.txtContrServ
                        .Width = Me.txtContrServ.Width + anchoCol
                    End With
                End If

            End If

        End If

        ' When the section is not shown, the detail band shrinks by the table's height so no blank
        ' gap remains.
        If Not seMuestraSeccion Then
            Me.ctbContratos.Visible = False
            Me.detail.Height = Me.detail.Height - Me.ctbContratos.Height
        End If

    End Sub


    ''' <summary>
    ''' Returns the discount either as a percentage of the line's gross amount or as a currency
    ''' amount. For example, precio 100, cant 2 and bonificacion 20 give 20*100/200 = "10%", or "$
    ''' 20" when the percentage flag is off.
    ''' </summary>
    Private Function getImporteOrPorcentaje(ByVal ln As Object) As String
        If (cfg_Configuracion.Param_MOSTRAR_BONIFICACION_EN_PORCENTAJE) Then
            Dim divisor = (ln.precio * ln.cant)
            If (divisor <> 0) Then
                Return Math.Round(((ln.bonificacion * 100) / divisor), 2) & "%"
            Else
                Return ln.vAdicPorcPromocion & "%"
            End If
        Else
            Return "$ " & Math.Round(ln.bonificacion, 2)
        End If
    End Function

    ''' <summary>
    ''' Without decimal quantities, the value is truncated toward zero, so 2.75 becomes "2". With
    ''' them, up to four decimals and thousands grouping are kept, so 1234.5 becomes "1,234.5" with
    ''' the current culture's separators.
    ''' </summary>
    Private Function cantConSinDecimales(ByVal cantidad As Object) As String
        Dim cant As String = ""
        ' Under Option Compare Text, "si" or "Si" also count as "SI".
        If cfg_Configuracion.Param_PRODUCTO_CANTIDAD_CON_DECIMALES <> "SI" Then
            cant = Convert.ToInt32(Math.Truncate(CDec(cantidad)))
        Else
            cant = (CDec(cantidad)).ToString("#,##0.####")
        End If
        Return cant
    End Function
End Class
