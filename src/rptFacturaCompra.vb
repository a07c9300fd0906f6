' Fills a purchase-invoice report from a factura entity. CargarDatos sets header fields from the
' supplier and invoice, reads configuration parameters that decide column widths and visibility,
' then binds a projection of the invoice lines to the lines table. Two private helpers format each
' line's quantity and discount text while that projection is built. With Option Compare Text,
' string "=" comparisons ignore case.
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities

Partial Public Class rptFacturaCompra
    Public Sub New()
        ' This call is required by the Telerik Reporting Designer.
        InitializeComponent()
    End Sub

    Public Sub CargarDatos(ByVal Factura As modEntities.factura)
        ' Rnd() makes the report name differ on each call for the same invoice, and every comma in
        ' the result is turned into a dot.
        Me.Name = String.Format("{0} {1} {2}", Factura.nro_factura, Factura.Entidad.ApeyNom, Rnd()).Replace(",", ".")

        ' The default title stays unless the supplier has a non-blank fnombre.
        If Not String.IsNullOrWhiteSpace(Factura.Proveedor.fnombre) Then
            Me.txtTituloComprobante.Value = Factura.Proveedor.fnombre
            Me.txtTituloComprobante.Style.Font.Size = Unit.Point(18)
        End If

        With Me
            .txtProveedor.Value = Factura.Proveedor.razon_social
            .txtTitular.Value = Factura.Proveedor.Entidad.AyN
            .txtCuiODni.Value = Factura.Proveedor.Entidad.cuil
            .txtLegajo.Value = Factura.Proveedor.legajo
        End With

        With Factura
            Me.txtFechaImpresion.Value = "Impreso: " & modEntities.ClsVariablesSesion.Instancia.FechaHora
            Me.txtFechaImpresion.Visible = Not cfg_Configuracion.Param_OCULTAR_FECHA_IMPRESION_FACTURA
            Me.txtNroPresupuesto.Value = .nro_factura
            Me.txtFechaCreacion.Value = .fecha.ToString("dd/MM/yyyy")

            ' GetValor gets a default and a description. The flag is true only when the stored
            ' value is exactly "1".
            Dim param_ValoresBonifEnFactPrueba As Boolean = modEntities.parametro.GetValor("BONIFICACION EN FACTURA PRUEBA", "1", "1=Se muestra la bonificación en el comprobante de Factura Prueba. 0=No sale la columna bonificación, y el precio unitario es igual al subtotal dividido la cantidad.", ClsEnumerados.Acceso.Solo_Lectura, "VENTA") = "1"
            Dim param_PropiedadCantintidadPorBulto As String = modEntities.parametro.GetValor("PROPIEDAD BULTO", "m2 por CAJA,UNIDAD POR CAJA", "Indicar, separadas por coma, los nombres de las propiedades que permiten indicar la cantidad unitaria por cada bulto. Ej: m2 por CAJA,Metros por Rollo, etc.")
            Dim hayBultosPeroSinCantidad As Boolean = False

            If Not String.IsNullOrWhiteSpace(param_PropiedadCantintidadPorBulto) Then
                ' True when any known property name matches any comma-separated entry of the
                ' parameter, after trimming.
                Dim exists As Boolean = modEntities.ClsEnumerados.Instancia.lst_Propiedad.Exists(Function(x) param_PropiedadCantintidadPorBulto.ToLower.Split(","c).Any(Function(n) n.Trim = x.nombre.ToLower))
                If exists Then hayBultosPeroSinCantidad = True
            End If

            ' With no bundle property, the description header takes over the bundles column's
            ' width.
            If Not hayBultosPeroSinCantidad Then
                txtTitDescripcion.Width = (txtTitDescripcion.Width) + Me.txtTitBultos.Width
            End If

            Dim fuente = From ln In Factura.getSourceLineas
                         Select id = ln.factura_linea_id,
                                cantidad = Me.cantConSinDecimales(ln.cant),
                                descripcion = ln.descripcion,
                                precio = ln.precio,
                                v_Subtotal = ln.v_Subtotal,
                                cant_bultos = ln.vCantBultos,
                                codigo = ln.cod_bar,
                                bonificacion = getImporteOrPorcentaje(ln),
                                v_unidad = ln.vUnidad,
                                mostrarCantBultos = hayBultosPeroSinCantidad,
                                mostrarBonificacion = param_ValoresBonifEnFactPrueba

            ' cantidad is the formatted string, converted for the > 0 test. So a 0.5 quantity
            ' truncated to "0" drops its line.
            Me.ctbLineasPresup.DataSource = fuente.Where(Function(lin) lin.cantidad > 0).ToList

            ' The sum covers every line in lst_FacturaLinea, including lines filtered out of the
            ' table above.
            txtTotal.Value = String.Format("{0:C2}", .lst_FacturaLinea.Sum(Function(x) x.v_Subtotal))


            Me.txtObservaciones.Value = .observacion.Replace("{", "").Replace("}", "")
        End With

    End Sub

    ''' <summary>
    ''' Percentage is bonificacion*100/(precio*cant). For example, precio 50, cant 4 and
    ''' bonificacion 20 give 2000/200 = "10%". A zero denominator falls back to vAdicPorcPromocion.
    ''' </summary>
    Private Function getImporteOrPorcentaje(ln) As String
        Dim resultado As String

        If cfg_Configuracion.Param_MOSTRAR_BONIFICACION_EN_PORCENTAJE Then
            Dim den As Object = ln.precio * ln.cant
            If den <> 0 Then
                resultado = Math.Round((ln.bonificacion * 100) / den, 2) & "%"
            Else
                resultado = ln.vAdicPorcPromocion & "%"
            End If

        Else
            resultado = "$ " & Math.Round(ln.bonificacion, 2)
        End If

        Return resultado
    End Function

    ''' <summary>
    ''' Unless the setting is "SI", decimals are truncated toward zero, so 2.9 gives "2" and -1.5
    ''' gives "-1".
    ''' </summary>
    Private Function cantConSinDecimales(cantidad) As String
        Dim valor As String = ""
        If cfg_Configuracion.Param_PRODUCTO_CANTIDAD_CON_DECIMALES <> "SI" Then
            valor = Convert.ToInt32(Math.Truncate(CDec(cantidad)))
        Else
            valor = cantidad
        End If
        Return valor
    End Function

End Class
