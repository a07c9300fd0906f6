' Fills an electronic invoice report from one invoice. CargarDatos reads the invoice through a
' factura_electronica wrapper and the branch's company data, then sets the header, customer block,
' line tables, totals, legends, CAE, QR code and footer. Which tables and columns show depends on
' the invoice letter, on stored parameters and on configuration flags. Column widths are adjusted
' before AcomodarPie and AjustarAltoDetalle run at the end. Option Compare Text makes the string
' comparisons and Like tests below case-insensitive, so "g" matches "G" and "venta" matches
' "VENTA".
Option Compare Text

Imports modEntidad
Imports modEntities
Imports modFiscal
Imports modFunciones
Imports modWebServices

Partial Public Class rptFacturaElectronica
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Esto se llama una vez por instancia de reporte, porque los anchos se suman sobre los valores
    ''' de diseño y las posiciones se desplazan. Una segunda llamada ensancharía de nuevo las
    ''' columnas y volvería a mover los paneles.
    ''' </summary>
    Public Sub CargarDatos(Factura As factura, esSubReporte As Boolean, Optional Reimprimiendo As Boolean = False)
        ' The copy legend shows only when both hold: this is a reprint and the configuration
        ' enables the legend.
        txtEsCopia.Visible = Reimprimiendo AndAlso cfg_Configuracion.Param_MOSTRAR_LEYENDA_COPIA_EN_REIMPRESION_FACTURAS

        ' The parameter defaults to "0", so logos keep their border unless it is set to "1".
        If "1" = parametro.GetValor("LOGO REPORTES SIN BORDE", "0", "1=Se quita el borde a los logos de los reportes. 0=Los logos salen con borde como siempre.", ClsEnumerados.Acceso.Reportes, "REPORTES") Then picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        CargarParametros(Factura)

        ' Both line tables share one vertical position, so whichever one is left visible sits in
        ' the same place.
        crtLineasFac.Top = crtLineasFacA.Top

        ' The report gets one data item per configured copy. With three copies it gets three
        ' items, but as a subreport only the first one is taken.
        Dim copiasACrear As Integer = lstCopias.Count
        If esSubReporte Then copiasACrear = 1
        Me.DataSource = lstCopias.Select(Function(c) New With {Key .tipoCopia = c.valor, Key .idCopia = c.id}).Take(copiasACrear).ToList

        Dim facElec As factura_electronica = New factura_electronica(Factura)
        Dim Sucursal As sucursal = Factura.Pto_vta.Sucursal

        ' Rnd() adds a random number to the name, so each load gets a different name. Commas,
        ' including a decimal comma from Rnd in some cultures, become dots.
        Me.Name = String.Format("{0}{1} {2} {3}", Factura.tipo, Factura.nro_factura, Factura.Entidad.ApeyNom, Rnd()).Replace(",", ".")

        Dim strTitulo As String = FeTablas.GetLetraTipoComprobante(facElec.Factura, CInt(facElec.fe_CodigoTipoComprobante))
        ' A blank letter still counts as "A" when the invoice type contains an A.
        If String.IsNullOrWhiteSpace(strTitulo) AndAlso Factura.tipo.ToUpper.Contains("A") Then
            strTitulo = "A"
        End If
        ' The letter is used as the Like pattern. "A" gives 'A', "M" gives 'M', and any other
        ' letter, such as "B", gives 'O'.
        If "A" Like strTitulo Then
            FacturaTipo = "A"c
        ElseIf "M" Like strTitulo Then
            FacturaTipo = "M"c
        Else
            FacturaTipo = "O"c
        End If
        ' A and M invoices use the tables that show VAT separately. Every other letter uses the
        ' plain line and totals tables.
        If FacturaTipo = "A" Or FacturaTipo = "M" Then
            crtLineasFac.Visible = False
            crtTotalesFac.Visible = False
        Else
            crtLineasFacA.Visible = False
            crtLineasNueva.Visible = False
            crtOtrosTributos.Visible = False
            crtTotalesFacA.Visible = False
            crtTotalesFacADiscr.Visible = False
        End If

        With facElec
            ' A non-empty header image replaces the text name. An empty or missing image shows the
            ' brand name instead, or the company name when the brand is blank.
            If Not Sucursal.pic_header_reporte Is Nothing AndAlso Sucursal.pic_header_reporte.Length() Then
                picLogoEmpresa.Visible = True
                picLogoEmpresa.Value = FuncUtiles.Bytes2Image(Sucursal.pic_header_reporte)
                txtFacNombreFantasia.Visible = False

            Else
                txtFacNombreFantasia.Visible = True
                Dim vNombreFant As String = ""
                If Not String.IsNullOrWhiteSpace(Sucursal.marca) Then
                    vNombreFant = Sucursal.marca
                Else
                    vNombreFant = Sucursal.Empresa.razonsocial
                End If
                txtFacNombreFantasia.Value = vNombreFant
                picLogoEmpresa.Visible = False
            End If

            txtFacTipo.Value = strTitulo
            txtFacTipoCod.Value = FuncUtiles.CerosAIzq(.fe_CodigoTipoComprobante, 3, "0", True)
            txtFacTipoFactura.Value = FeTablas.GetOperacionTipoComprobante(.Factura, CInt(.fe_CodigoTipoComprobante))

            txtFacPtoVta.Value = .fe_NumeroPuntoVenta
            txtFacNro.Value = .fe_NumeroComprobante

            txtFacFecha.Value = .fe_FechaCbte

            Dim vDefault As Object = dbCOLUMNS.getDefaultValue(Factura.vencimiento.GetType())
            ' A due date equal to its type's default value counts as not set, and then both the
            ' label and the value are hidden.
            If Factura.vencimiento <> dbCOLUMNS.getDefaultValue(Factura.vencimiento.GetType()) Then
                txtVencimiento.Value = Factura.vencimiento.ToShortDateString
            Else
                txtTitVencimiento.Visible = False
                txtVencimiento.Visible = False
            End If

            txtFacCuit.Value = Sucursal.Empresa.cuit
            txtIngresosBrutos.Value = Sucursal.Empresa.ingreso_bruto
            txtInicioActiv.Value = Sucursal.Empresa.inicio_actividades
            txtFacCondicionIva.Value = Sucursal.Empresa.condicion_iva.ToUpper

            ' Each of the three service or payment dates shows only when the wrapper reports it is
            ' present. Otherwise its label is hidden too.
            If .fe_TieneFechaDesde Then
                txtFacDesde.Value = .fe_FechaServicioDesde
            Else
                txtFacDesde.Visible = False
                lblFechaDesde.Visible = False
            End If
            If .fe_TieneFechaHasta Then
                txtFacHasta.Value = .fe_FechaServicioHasta
            Else
                txtFacHasta.Visible = False
                lblFechaHasta.Visible = False
            End If

            If .fe_TieneFchVtoPago Then
                txtFacVtoPago.Value = .fe_FchVtoPago
            Else
                txtFacVtoPago.Visible = False
                lblVtoPago.Visible = False
            End If


            ' When all three dates are hidden, the date panel's height is moved out of the page
            ' header and into the detail section, and the customer panel moves up by the same
            ' amount.
            If Not txtFacDesde.Visible AndAlso Not txtFacHasta.Visible AndAlso Not txtFacVtoPago.Visible Then
                pnlFechas.Visible = False
                pnlCliente.Top -= pnlFechas.Height
                PageHeaderSection1.Height -= pnlFechas.Height
                detail.Height += pnlFechas.Height
            End If
            txtFacRazonSocial.Value = Sucursal.Empresa.razonsocial
            ' The mobile number is joined only when it is not empty. A phone "1234" with mobile
            ' "5678" prints as "1234 - 5678".
            txtTelefonoCelular.Value = Sucursal.telefono & If(Sucursal.celular <> "", " - " & Sucursal.celular, "")

            txtMail.Value = Sucursal.Entidad.v_FirstMail

            Dim vDireccionEmp As String = ""
            vDireccionEmp = Sucursal.direccion
            ' Province and country are added only when the locality has a name and the
            ' configuration allows it. The locality name itself is not added here.
            If Sucursal.Localidad.nombre <> "" AndAlso cfg_Configuracion.Param_MOSTRAR_PROVINCIA_PAIS_EN_REPORTES Then
                vDireccionEmp += String.Format(", {0}, {1}", Sucursal.Localidad.Provincia.nombre, Sucursal.Localidad.Provincia.Pais.nombre)
            End If
            txtDireccion.Value = vDireccionEmp

            txtCliApeYNom.Value = .Factura.Cliente.ApeyNom

            ' The configuration decides whether the seller field shows the user's additional
            ' number or the user's name.
            If cfg_Configuracion.Param_MOSTRAR_NRO_USUARIO_FE Then
                txtNombreVendedor.Value = .Factura.Usuario.vNroUsuarioAdic
            Else
                txtNombreVendedor.Value = .Factura.Usuario.ApeyNom
            End If

            txtCliTel.Value = .Factura.Cliente.v_telefonosLinea
            txtCondicionVenta.Value = .Factura.vCondicionVentaAdic
            ' With no sale condition, its title is hidden. Otherwise the phone box is narrowed so
            ' it ends where that title begins.
            If String.IsNullOrWhiteSpace(txtCondicionVenta.Value) Then
                txtTitCondicionVenta.Visible = False
            Else
                txtCliTel.Width = txtTitCondicionVenta.Left - txtCliTel.Left
            End If

            ' A customer branch id above zero takes the address from that branch. Otherwise it
            ' comes from the customer record, and the same parameter decides whether locality and
            ' province follow after a space.
            If .Factura.vIdClienteSucAdic > 0 Then
                txtFacDomicilioComercial.Value = .Factura.ClienteSucursal.direccion

                If "1" = parametro.GetValor("LOCALIDAD EN FACTURA ELECTRONICA", "0", "1=Se agrega la localidad y provincia en el domicilio del cliente en el comprobante de Factura Electrónica. 0=No se agrega la localidad.", ClsEnumerados.Acceso.Composicion_Comprobante, "VENTA") Then
                    txtFacDomicilioComercial.Value += " " & Factura.ClienteSucursal.Localidad.vLocalidadProvincia
                End If
            Else
                txtFacDomicilioComercial.Value = .Factura.Cliente.domicilio
                If "1" = parametro.GetValor("LOCALIDAD EN FACTURA ELECTRONICA", "0", "1=Se agrega la localidad y provincia en el domicilio del cliente en el comprobante de Factura Electrónica. 0=No se agrega la localidad.", ClsEnumerados.Acceso.Composicion_Comprobante, "VENTA") Then
                    txtFacDomicilioComercial.Value += " " & Factura.Cliente.Localidad.vLocalidadProvincia
                End If
            End If

            lblDocTipo.Value = .DocTipoDescripcion

            ' A blank document-type description falls back to the DNI label.
            If String.IsNullOrWhiteSpace(lblDocTipo.Value) Then lblDocTipo.Value = "DNI:"

            ' For a final consumer, the name and VAT condition are replaced and the address is
            ' cleared. The document number is still printed.
            If Factura.vConsumidorFinal Then
                txtCliApeYNom.Value = "CONSUMIDOR FINAL"

                txtCliCondIva.Value = "CONSUMIDOR FINAL"
                txtFacDomicilioComercial.Value = ""
            End If
            txtCliCuit.Value = .fe_NumeroDocumento
            If Not Factura.vConsumidorFinal Then txtCliCondIva.Value = .Factura.Entidad.iva.ToUpper

            Dim lstFacturaLinea As List(Of factura_electronica_linea) = LineasFactura(facElec, strTitulo)
            ' Bonification shows unless the parameter is set to something other than "1".
            Dim tieneBonificacion As Boolean = "1" = parametro.GetValor("BONIFICACION EN FACTURA ELECTRONICA", "1", "1=Se muestra la bonificación en el comprobante de Factura Electrónica. 0=No sale la columna bonificación, y el precio unitario es igual al subtotal dividido la cantidad.", ClsEnumerados.Acceso.Composicion_Comprobante, "VENTA")


            ' The parameter holds property names separated by commas.
            Dim propiedadBulto As String = parametro.GetValor("PROPIEDAD BULTO", "m2 por CAJA,UNIDAD POR CAJA", "Indicar, separadas por coma, los nombres de las propiedades que permiten indicar la cantidad unitaria por cada bulto. Ej: m2 por CAJA,Metros por Rollo, etc.")

            Dim tieneBultos As Boolean = False
            If Not String.IsNullOrWhiteSpace(propiedadBulto) Then
                ' Bundles count as present when any known property matches one of the names after
                ' trimming. With "m2 por CAJA, UNIDAD POR CAJA", both trimmed names are checked.
                If ClsEnumerados.Instancia.lst_Propiedad.Exists(Function(p) propiedadBulto.Split(","c).Any(Function(n) n.Trim = p.v_Nombre)) Then tieneBultos = True
            End If

            '--> Si no tiene bultos, modifico el ancho de Descripcion y el lugar de Tit. Bonif.
            If Not tieneBultos Then
                ' Only the title cells are widened here, each by the width of the bundles column.
                txtTitDescripcionFacA.Width += txtTitBultosA.Width
                txtTitDescripcionFac.Width += txtTitBultos.Width
                txtTitDescripcionFacANueva.Width += txtTitBultosA.Width

            End If

            Dim tieneIvaMixto As Boolean = True
            ' The flag is True only when every invoice line has VAT type "G", and also when there
            ' are no lines. A single non-"G" line makes it False, and then the description title
            ' takes over the VAT-subtotal column's width.
            tieneIvaMixto = Not Factura.lst_FacturaLinea.Exists(Function(x) x.vTipoIvaAdic <> "G")

            If Not tieneIvaMixto Then
                txtTitDescripcionFacANueva.Width += txtSubtotIvaNueva.Width
            End If

            ' Each row is flattened into an anonymous record that the report expressions bind to
            ' by name. The three display flags are repeated on every row so those expressions can
            ' read them.
            Dim ltrLineas = (From l In lstFacturaLinea
                             Select precioUnitarioSinIva = l.precio_unitario,
                                    l.bonificacion,
                                    l.cantidad,
                                    l.descripcion,
                                    l.detalle,
                                    l.subtotal,
                                    l.codigo,
                                    l.total_con_iva,
                                    l.total_sin_iva,
                                    l.unidad_medida,
                                    l.cant_bultos,
                                    l.tipo_iva,
                                    ix = l.pos,
                                    l.subtotal_neto,
                                    l.subtotal_iva,
                                    l.cantidad_unxbulto,
                                    l.bonifica_en_precio,
                                    l.precio_bruto_unitario,
                                    vIva = l.iva,
                                    l.precio,
                                    l.interes,
                                    mostrarCantBultos = tieneBultos,
                                    mostrarBonificacion = tieneBonificacion,
                                    soloIvaGravado = tieneIvaMixto,
                                    vSubtotalIvaGravado = l.subtotal_con_iva).ToList

            ' First needs at least one invoice line and throws on an empty list.
            Dim vCodBarra As String = Factura.lst_FacturaLinea.First.v_CodigoBarra

            ' Si se indico en el CONFIGURAR que no se desea la bonificacion en el
            ' reporte de Factura Electronica, seteo la formula para calcular el precio
            ' unitario, de forma que el precio unitario sea igual al precio final dividido
            ' la cantidad de items.
            If Not tieneBonificacion Then
                ' The price becomes a per-row report expression. A subtotal of 150 over a quantity
                ' of 3 prints 50. The description title and cell then take over the bonification
                ' column's width in all three tables.
                txtPrecioFacA.Value = "=CDbl(subtotal) / CDbl(cantidad)"
                txtTitDescripcionFacA.Width += txtTitBonificacionFacA.Width
                txtDescripcionFacA.Width += txtTitBonificacionFacA.Width

                txtPrecioFac.Value = "=CDbl(subtotal) / CDbl(cantidad)"
                txtTitDescripcionFac.Width += txtBonificacionFac.Width
                txtDescripcionFac.Width += txtBonificacionFac.Width

                txtTitDescripcionFacANueva.Width += txtTitBonifFac.Width
                txtDescripcionFacANueva.Width += txtTitBonifFac.Width

            End If
            ' The A totals table gets its data but stays hidden. For A and M the visible totals
            ' come from the VAT breakdown table bound further down.
            If FacturaTipo = "A" Or FacturaTipo = "M" Then
                crtTotalesFacA.DataSource = facElec
                crtTotalesFacA.Visible = False
            Else
                crtTotalesFac.DataSource = facElec
            End If
            txtLeyendaArca.Visible = True

            Dim vLeyendaImp As String = ""
            ' The VAT content shown is the VAT of the lines at every rate. Under "$#,##0.00", an
            ' amount of 1234.5 prints as $1,234.50 where the culture groups with commas and uses a
            ' dot for decimals.
            vLeyendaImp &= String.Format("Régimen de Transparencia Fiscal al Consumidor (Ley 27.743)" & vbNewLine &
                            "IVA Contenido: {0}", Format(facElec.Factura.lst_FacturaLinea.Sum(Function(l) l.TotIvaPeso), "$#,##0.00")) & vbNewLine &
                            String.Format("Otros Impuestos Nacionales Indirectos: {0}", Format(facElec.fe_ImporteOtrosTributos, "$#,##0.00"))

            txtLeyendaArca.Value = vLeyendaImp

            ' The legend for an A invoice to a monotributista shows only when that check passes
            ' and the configured text is not blank.
            Dim LEYENDA_FACTURA_A_MONOTRIBUTISTA As String = cfg_Configuracion.Param_LEYENDA_FACTURA_A_MONOTRIBUTISTA
            If EsFacturaAParaMonotributista(Factura, Sucursal.Empresa) AndAlso Not String.IsNullOrWhiteSpace(LEYENDA_FACTURA_A_MONOTRIBUTISTA) Then
                txtLeyendaFacAMonotributo.Value = LEYENDA_FACTURA_A_MONOTRIBUTISTA
                txtLeyendaFacAMonotributo.Visible = True
            Else
                txtLeyendaFacAMonotributo.Visible = False
            End If

            ' Each group is passed to facElec.cargarIvaLinea, and the results become the rows of the
            ' VAT breakdown table.
            crtTotalesFacADiscr.DataSource = lstFacturaLinea.GroupBy(Function(l) (New With {Key l.iva, Key l.tipo_iva}), Function(k, a) (New With {k.iva, k.tipo_iva, a})).Select(AddressOf facElec.cargarIvaLinea)

            crtLineasFacA.DataSource = ltrLineas
            crtLineasFac.DataSource = ltrLineas

            If Not .fe_Tributos Is Nothing Then
                ' Tributes with the same Id become one row. That row takes the description and
                ' rate of its first entry and the sum of all amounts, so amounts 10 and 5 under
                ' one Id print 15. With no tributes, the table's data source is left unchanged.
                Me.crtOtrosTributos.DataSource = (From g In .fe_Tributos
                                                     Group By g.Id Into a = Group
                                            Select (New With {.detalleIIBB = getDescAfipTablas(a.First.Id, a.First.Desc), .descripcionIIBB = a.First.Desc, .porcentajeIIBB = a.First.Alic, .importeIIBB = a.Sum(Function(g) g.Importe)})).ToList()

            End If

            ' The new line table reuses the same rows and takes the old A table's position. The
            ' old A table is then hidden for every invoice letter.
            crtLineasNueva.DataSource = ltrLineas
            crtLineasNueva.Top = crtLineasFacA.Top

            crtLineasFacA.Visible = False

            txtPieCAE.Value = .fe_CAE
            txtPieVtoCAE.Value = .fe_CAEVto

            ' Observations print only when the invoice's imprimir_observaciones additional value
            ' checks as "1".
            If .Factura.hasAdicional("imprimir_observaciones", "1") Then
                txtObservaciones.Value = .Factura.observacion
            End If

            txtPieFactura.Value = Factura.vPieAdic.Trim

            txtPieDePagina.Value = modEntities.parametro.GetValor("LEYENDA PIE DE PAGINA COMPROBANTES",
                                                                  "",
                                                                  "Leyenda de pie de pagina para los diferenes " & vbCrLf &
                                                                  "                                                        comprobantes (prefactura/presupuesto/factura)")

            ' An empty footer legend also hides its separator line.
            If txtPieDePagina.Value.Length <= 0 Then
                txtLineaPie.Visible = False
            End If

            ' Only sales with at least one current-account payment show the due-date legend. The
            ' current-account legend is added when configured; otherwise its panel is hidden.
            If Factura.tipo_factura = "VENTA" Then
                If Factura.lst_Pago.Exists(Function(x) x.Forma_pago.tipo = "CTA CTE") Then
                    If Not String.IsNullOrWhiteSpace(cfg_Configuracion.Param_LEYENDA_FACTURA_CTA_CTE) Then
                        txtLeyendaClienteCtaCte.Value = cfg_Configuracion.Param_LEYENDA_FACTURA_CTA_CTE
                        txtLeyendaClienteCtaCte.Visible = True
                    Else
                        pnlLeyendaCtaCte.Visible = False
                    End If

                    txtLeyendaVencimiento.Value = Factura.getLeyendaVencimiento()
                    txtLeyendaVencimiento.Visible = True
                Else
                    txtLeyendaClienteCtaCte.Visible = False
                    txtLeyendaVencimiento.Visible = False
                    pnlLeyendaCtaCte.Visible = False
                End If
            Else
                txtLeyendaClienteCtaCte.Visible = False
                txtLeyendaVencimiento.Visible = False
                pnlLeyendaCtaCte.Visible = False
            End If

            ' Payment detail prints only when the parameter is "1". Bank account data is read only
            ' for current-account sales. When the bank text is blank, the payments box widens into
            ' the bank box's space.
            If "1" = parametro.GetValor("PAGOS EN FACTURA ELECTRONICA", "0", "1=Se imprime el detalle de las formas de pago en el comprobante de Factura Electronica. 0=No se imprime.", 0, ClsEnumerados.Acceso.Composicion_Comprobante, "VENTAS") Then
                Dim ClsF As New ClsFiscal
                ClsF.setFactura = Factura
                txtPagos.Value = ClsF.vStrFormaPagoInfoCuotas(Nothing)

                If Factura.lst_Pago.Exists(Function(x) x.Forma_pago.tipo = "CTA CTE") Then
                    txtCuentaBancaria.Value = parametro.GetValor("DATOS CUENTA BANCARIA", "", "Datos de la cuenta bancaria para informar a los clientes. Hoy se imprime en la factura cuando la forma de pago es Cta Cte.", ClsEnumerados.Acceso.Composicion_Comprobante, "VENTA")
                End If
                If String.IsNullOrWhiteSpace(txtCuentaBancaria.Value) Then
                    txtPagos.Width += txtCuentaBancaria.Width
                End If
            End If

            Dim URL As String = "https://www.afip.gob.ar/fe/qr/?p="
            ' The QR payload is a JSON object built from the invoice date as yyyy-MM-dd, the
            ' session company's CUIT with its dashes removed, and the voucher, amount, currency,
            ' customer document and CAE data.
            Dim datos As String = Newtonsoft.Json.JsonConvert.SerializeObject(New afip_qr_ver1 With {.ver = "1",
                                                                              .fecha = Factura.fecha.ToString("yyyy-MM-dd"),
                                                                              .cuit = ClsVariablesSesion.Instancia.Empresa.cuit.Replace("-", ""),
                                                                              .ptoVta = Factura.Pto_vta.nro,
                                                                              .tipoCmp = facElec.fe_CodigoTipoComprobante,
                                                                              .nroCmp = facElec.fe_NumeroComprobante,
                                                                              .importe = facElec.fe_ImporteTotal,
                                                                              .moneda = facElec.fe_Mon,
                                                                              .ctz = facElec.fe_MonCtz,
                                                                              .tipoDocRec = facElec.DocTipoCodigo,
                                                                              .nroDocRec = facElec.fe_NumeroDocumento,
                                                                              .tipoCodAut = "E",
                                                                              .codAut = facElec.fe_CAE})
            ' The JSON is converted to ASCII bytes, encoded as Base64 and appended to the
            ' verification URL, which becomes the barcode value.
            Dim plainTextBytes As Byte() = System.Text.Encoding.ASCII.GetBytes(datos)
            URL += System.Convert.ToBase64String(plainTextBytes)
            codigoBarra.Value = URL

            imgFirma.Value = Factura.vFirma
            txtNAclaracion.Value = Factura.vAclaracion

            Dim tituloColumnaDescripcion As String = cfg_Configuracion.Param_TITULO_COLUMNA_DESCRIPCION_FE
            ' A configured description title replaces the header of all three line tables. A blank
            ' one keeps the design text.
            If Not String.IsNullOrWhiteSpace(tituloColumnaDescripcion) Then
                txtTitDescripcionFac.Value = tituloColumnaDescripcion
                txtTitDescripcionFacA.Value = tituloColumnaDescripcion
                txtTitDescripcionFacANueva.Value = tituloColumnaDescripcion
            End If

            ' The footer is arranged only after every footer field and its visibility have been
            ' set.
            AcomodarPie()


            ' Taxed lines are counted by rate and all other lines by VAT type. Lines G at 21, G at
            ' 10.5 and one exempt line count as 3.
            Dim CantTiposIva As Integer = lstFacturaLinea.Select(Function(l) If(l.tipo_iva = "G", l.iva, l.tipo_iva)).Distinct.Count()

            Dim lstDtoPie As List(Of String) = lstFacturaLinea.Select(Function(l) l.descripcion).ToList()

            ' The detail height is adjusted last, using the line descriptions, the VAT kind count
            ' and the subreport flag.
            AjustarAltoDetalle(lstDtoPie, CantTiposIva, esSubReporte)
        End With
    End Sub

End Class
