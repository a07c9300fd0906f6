Option Compare Text

Imports modFiscal
Imports modFunciones
Imports Newtonsoft.Json

Partial Public Class rptFacturaElectronicaConTalonRetiro
    Inherits Telerik.Reporting.Report

    Public Sub CargarDatos(Factura As modEntities.factura, Optional esSubReporte As Boolean = False)
        If "1" = modEntities.parametro.GetValor("LOGO REPORTES SIN BORDE", "0", "1=Se quita el borde a los logos de los reportes. 0=Los logos salen con borde como siempre.", modEntities.ClsEnumerados.Acceso.REPORTES, "REPORTES") Then
            picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        End If

        CargarParametros(Factura)
        crtLineasFac.Top = crtLineasFacA.Top

        Dim cantCopiasGenerar As Integer = lstCopias.Count
        If esSubReporte Then
            'Si es Sub-Reporte solo genera una vez con el Total General
            cantCopiasGenerar = 1
        End If

        Me.DataSource = (From c As FuncUtiles.datoCadena In lstCopias
                        Select New With {.tipoCopia = c.valor, .idCopia = c.id}).Take(cantCopiasGenerar).ToList

        Dim facElec As New factura_electronica(Factura)

        Dim sucursal As modEntities.sucursal = Factura.Pto_vta.Sucursal

        Me.Name = $"{Factura.tipo}{Factura.nro_factura} {Factura.Entidad.ApeyNom} {Rnd()}".Replace(",", ".")

        Dim letraFacElec As String = FeTablas.GetLetraTipoComprobante(facElec.Factura, facElec.fe_CodigoTipoComprobante)

        'Verificar que la variable letraFactura venga con valor. Si no tiene datos la obtenemos y si no tiene datos 
        'es que la Factura Electronica es una FCE.
        If String.IsNullOrWhiteSpace(letraFacElec) AndAlso Factura.tipo.ToUpper.Contains("A") Then
            letraFacElec = "A"
        End If

        If "A" Like letraFacElec Then
            FacturaTipo = "A"
        ElseIf "M" Like letraFacElec
            FacturaTipo = "M"
        Else
            FacturaTipo = "O"
        End If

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

            If sucursal.pic_header_reporte IsNot Nothing AndAlso sucursal.pic_header_reporte.Length <> 0 Then
                picLogoEmpresa.Visible = True
                picLogoEmpresa.Value = FuncUtiles.Bytes2Image(sucursal.pic_header_reporte)
                txtFacNombreFantasia.Visible = False
            Else
                txtFacNombreFantasia.Visible = True
                Dim facMarca As String = ""
                If Not String.IsNullOrWhiteSpace(sucursal.marca) Then
                    facMarca = sucursal.marca
                Else
                    facMarca = sucursal.Empresa.razonsocial
                End If
                txtFacNombreFantasia.Value = facMarca
                picLogoEmpresa.Visible = False
            End If

            txtFacTipo.Value = letraFacElec
            txtFacTipoCod.Value = FuncUtiles.CerosAIzq(.fe_CodigoTipoComprobante, 3, "0", True)
            txtFacTipoFactura.Value = FeTablas.GetOperacionTipoComprobante(.Factura, .fe_CodigoTipoComprobante)
            txtFacPtoVta.Value = .fe_NumeroPuntoVenta
            txtFacNro.Value = .fe_NumeroComprobante
            txtFacFecha.Value = .fe_FechaCbte

            If Factura.vencimiento <> modEntities.dbCOLUMNS.getDefaultValue(Factura.vencimiento.GetType) Then
                txtVencimiento.Value = Factura.vencimiento.ToShortDateString
            Else
                txtTitVencimiento.Visible = False
                txtVencimiento.Visible = False
            End If

            txtFacCuit.Value = sucursal.Empresa.cuit
            txtIngresosBrutos.Value = sucursal.Empresa.ingreso_bruto
            txtInicioActiv.Value = sucursal.Empresa.inicio_actividades
            txtFacCondicionIva.Value = sucursal.Empresa.condicion_iva.ToUpper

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

            If Not txtFacDesde.Visible AndAlso Not txtFacHasta.Visible AndAlso Not txtFacVtoPago.Visible Then
                pnlFechas.Visible = False
                pnlCliente.Top -= pnlFechas.Height
                PageHeaderSection1.Height -= pnlFechas.Height
                detail.Height += pnlFechas.Height
            End If

            txtFacRazonSocial.Value = sucursal.Empresa.razonsocial
            txtTelefonoCelular.Value = sucursal.telefono & If(sucursal.celular <> "", " - " & sucursal.celular, "")
            txtMail.Value = sucursal.Entidad.v_FirstMail

            Dim direccionSucursal As String = ""
            direccionSucursal = sucursal.direccion
            If sucursal.Localidad.nombre <> "" AndAlso modEntities.cfg_Configuracion.Param_MOSTRAR_PROVINCIA_PAIS_EN_REPORTES Then
                direccionSucursal &= $", {sucursal.Localidad.Provincia.nombre}, {sucursal.Localidad.Provincia.Pais.nombre}"
            End If
            txtDireccion.Value = direccionSucursal
            txtCliApeYNom.Value = .Factura.Cliente.ApeyNom

            If modEntities.cfg_Configuracion.Param_MOSTRAR_NRO_USUARIO_FE Then
                txtNombreVendedor.Value = .Factura.Usuario.vNroUsuarioAdic
            Else
                txtNombreVendedor.Value = .Factura.Usuario.ApeyNom
            End If

            txtCliTel.Value = .Factura.Cliente.v_telefonosLinea
            txtCondicionVenta.Value = .Factura.vCondicionVentaAdic

            If String.IsNullOrWhiteSpace(txtCondicionVenta.Value) Then
                txtTitCondicionVenta.Visible = False
            Else
                txtCliTel.Width = txtTitCondicionVenta.Left - txtCliTel.Left
            End If

            If .Factura.vIdClienteSucAdic > 0 Then
                Me.txtFacDomicilioComercial.Value = .Factura.ClienteSucursal.direccion
                If "1" = modEntities.parametro.GetValor("LOCALIDAD EN FACTURA ELECTRONICA", "0", "1=Se agrega la localidad y provincia en el domicilio del cliente en el comprobante de Factura Electr�nica. 0=No se agrega la localidad.", modEntities.ClsEnumerados.Acceso.VENTA, "VENTA") Then
                    txtFacDomicilioComercial.Value &= " " & Factura.ClienteSucursal.Localidad.vLocalidadProvincia
                End If
            Else
                txtFacDomicilioComercial.Value = .Factura.Cliente.domicilio
                If "1" = modEntities.parametro.GetValor("LOCALIDAD EN FACTURA ELECTRONICA", "0", "1=Se agrega la localidad y provincia en el domicilio del cliente en el comprobante de Factura Electr�nica. 0=No se agrega la localidad.", modEntities.ClsEnumerados.Acceso.VENTA, "VENTA") Then
                    txtFacDomicilioComercial.Value &= " " & Factura.Cliente.Localidad.vLocalidadProvincia
                End If
            End If

            lblDocTipo.Value = .DocTipoDescripcion
            If String.IsNullOrWhiteSpace(lblDocTipo.Value) Then lblDocTipo.Value = "DNI:"

            If Factura.vConsumidorFinal Then
                txtCliApeYNom.Value = "CONSUMIDOR FINAL"
                txtCliCondIva.Value = "CONSUMIDOR FINAL"
                txtFacDomicilioComercial.Value = ""
            End If
            txtCliCuit.Value = .fe_NumeroDocumento

            If Not Factura.vConsumidorFinal Then txtCliCondIva.Value = .Factura.Entidad.iva.ToUpper

            Dim lineasFac As List(Of factura_electronica_linea) = LineasFactura(facElec, letraFacElec)
            Dim mostrarBonificacion As Boolean = "1" = modEntities.parametro.GetValor("BONIFICACION EN FACTURA ELECTRONICA", "1", "1=Se muestra la bonificaci�n en el comprobante de Factura Electr�nica. 0=No sale la columna bonificaci�n, y el precio unitario es igual al subtotal dividido la cantidad.", modEntities.ClsEnumerados.Acceso.VENTA, "VENTA")
            Dim propiedadBulto As String = modEntities.parametro.GetValor("PROPIEDAD BULTO", "m2 por CAJA,UNIDAD POR CAJA", "Indicar, separadas por coma, los nombres de las propiedades que permiten indicar la cantidad unitaria por cada bulto. Ej: m2 por CAJA,Metros por Rollo, etc.")
            Dim tieneBultos As Boolean = False
            If Not String.IsNullOrWhiteSpace(propiedadBulto) Then
                If modEntities.ClsEnumerados.Instancia.lst_Propiedad.Exists(Function(x) propiedadBulto.Split(","c).Any(Function(p) p.Trim.ToUpper = x.nombre.Trim.ToUpper)) Then
                    tieneBultos = True
                End If
            End If

            If Not tieneBultos Then
                txtTitDescripcionFacA.Width += txtTitBultosA.Width
                txtTitDescripcionFac.Width += txtTitBultos.Width
                txtTitDescripcionFacANueva.Width += txtTitBultosA.Width
            End If

            'Validamos si todos los items son EXCENTOS para no mostrar las columnas Descuento y Subtotal IVA
            Dim soloGravados As Boolean = True
            soloGravados = Not Factura.lst_FacturaLinea.Exists(Function(x) x.vTipoIvaAdic <> "G")
            If Not soloGravados Then
                txtTitDescripcionFacANueva.Width += txtSubtotIvaNueva.Width
            End If
            Dim lstLineas = (From l In lineasFac
                    Select New FilaLineaFacturaElectronica(Of Integer, Integer, Boolean, String, String,
                                        String, String, String, String, String, String, Decimal, String, String, String, String, Boolean, Decimal, Boolean)(l)).ToList

            Dim codigoBarraPrimeraLinea = Factura.lst_FacturaLinea.First.v_CodigoBarra

            If Not mostrarBonificacion Then
                txtPrecioFacA.Value = "=CDbl(subtotal) / CDbl(cantidad)"

                txtTitDescripcionFacA.Width += txtTitBonificacionFacA.Width
                txtDescripcionFacA.Width += txtTitBonificacionFacA.Width

                txtPrecioFac.Value = "=CDbl(subtotal) / CDbl(cantidad)"

                txtTitDescripcionFac.Width += txtBonificacionFac.Width
                txtDescripcionFac.Width += txtBonificacionFac.Width

                txtTitDescripcionFacANueva.Width += txtTitBonifFac.Width
                txtDescripcionFacANueva.Width += txtTitBonifFac.Width
            End If

            If FacturaTipo = "A" Or FacturaTipo = "M" Then
                crtTotalesFacA.DataSource = facElec
                crtTotalesFacA.Visible = False
            Else
                crtTotalesFac.DataSource = facElec
            End If

            '****************************************************
            '*                Legeda IVA ARCA                    *
            '****************************************************
            txtLeyendaArca.Visible = True
            txtLeyendaArca.Value = "Régimen de Transparencia Fiscal al Consumidor (Ley 27.743)" & vbCrLf &
                $"IVA Contenido: {Format(facElec.Factura.lst_FacturaLinea.Sum(Function(x) x.TotIvaPeso), "$#,##0.00")}" & vbCrLf &
                $"Otros Impuestos Nacionales Indirectos: {Format(facElec.fe_ImporteOtrosTributos, "$#,##0.00")}"

            Dim leyendaMonotrib As String = modEntities.cfg_Configuracion.Param_LEYENDA_FACTURA_A_MONOTRIBUTISTA

            If EsFacturaAParaMonotributista(Factura, sucursal.Empresa) AndAlso Not String.IsNullOrWhiteSpace(leyendaMonotrib) Then
                txtLeyendaFacAMonotributo.Value = leyendaMonotrib
                txtLeyendaFacAMonotributo.Visible = True
            Else
                txtLeyendaFacAMonotributo.Visible = False
            End If

            'Control de BREAK para el control Cross-Tab de Totales Factura A DISCRIMINADO.
            crtTotalesFacADiscr.DataSource = (From l In lineasFac
                                   Group By l.iva, l.tipo_iva
                                   Into lineas = Group
                                   Select New With {
                                             .grav_neto = lineas.Sum(Function(x)
                                                                         If x.tipo_iva = "G" Then Return CDec(x.importeNeto)
                                                                         Return CDec(x.pagSubTotal)
                                                                     End Function),
                                             .grav_iva = lineas.Sum(Function(x)
                                                                        If x.tipo_iva = "G" Then Return CDec(x.importeIva)
                                                                        Return 0
                                                                    End Function),
                                             .grav_total = lineas.Sum(
                                                 Function(x)
                                                     If x.tipo_iva = "G" Then Return CDec(x.pagSubTotal)
                                                     Return CDec(x.pagSubTotal)
                                                 End Function),
                                             .grav_descuento = lineas.Sum(Function(x) x.bonificacion),
                                             .grav_descripcion = FuncUtiles.SoloNumeros(iva) & "%",
                                             .monotrib_descripcion = iva
                                         })

            crtLineasFacA.DataSource = lstLineas
            crtLineasFac.DataSource = lstLineas

            '****************************************************
            '*          Tributos Adicionales o Adicionales      *
            '****************************************************
            If .fe_Tributos IsNot Nothing Then
                crtOtrosTributos.DataSource = (From t In .fe_Tributos
                                               Group By id = t.Id
                                                   Into Group
                                               Select New With {.detalleIIBB = getDescAfipTablas(CStr(Group.First.Id), Group.First.Desc),
                                                                .descripcionIIBB = Group.First.Desc,
                                                                .porcentajeIIBB = Group.First.Alic,
                                                                .importeIIBB = Group.Sum(Function(g) g.Importe)}).ToList
            End If

            '****************************************************
            '*          FACTURA ELECTRONICA NUEVO FORMATO       *
            '****************************************************
            crtLineasNueva.DataSource = lstLineas
            crtLineasNueva.Top = crtLineasFacA.Top
            crtLineasFacA.Visible = False

            txtPieCAE.Value = .fe_CAE
            txtPieVtoCAE.Value = .fe_CAEVto

            If .Factura.hasAdicional("imprimir_observaciones", "1") Then
                txtObservaciones.Value = .Factura.observacion
            End If

            txtPieFactura.Value = Factura.vPieAdic.Trim 'Pie direccion y telefonos de la factura (sucursal)
            txtPieDePagina.Value = modEntities.parametro.GetValor("LEYENDA PIE DE PAGINA COMPROBANTES", "", "Leyenda de pie de pagina para los diferenes " & vbCrLf & "                                                        comprobantes (prefactura/presupuesto/factura)") 'Pie DE PAGINA en la ultima linea

            If txtPieDePagina.Value.Length <= 0 Then txtLineaPie.Visible = False

            If "1" = modEntities.parametro.GetValor("PAGOS EN FACTURA ELECTRONICA", "0", "1=Se imprime el detalle de las formas de pago en el comprobante de Factura Electronica. 0=No se imprime.", 0, modEntities.ClsEnumerados.Acceso.VENTA, "VENTAS") Then
                Dim fiscal As New modFiscal.ClsFiscal

                fiscal.setFactura = Factura

                txtPagos.Value = fiscal.vStrFormaPagoInfoCuotas(Nothing)

                If Factura.lst_Pago.Exists(Function(x) x.Forma_pago.tipo = "CTA CTE") Then
                    txtCuentaBancaria.Value = modEntities.parametro.GetValor("DATOS CUENTA BANCARIA", "", "Datos de la cuenta bancaria para informar a los clientes. Hoy se imprime en la factura cuando la forma de pago es Cta Cte.", modEntities.ClsEnumerados.Acceso.VENTA, "VENTA")
                End If

                If String.IsNullOrWhiteSpace(txtCuentaBancaria.Value) Then
                    txtPagos.Width += txtCuentaBancaria.Width
                End If
            End If

            '  Variables para el código QR - AFIP
            Dim url As String = "https://www.afip.gob.ar/fe/qr/?p="
            Dim QrStringJson As String = JsonConvert.SerializeObject(New afip_qr_ver1 With {
                .ver = "1",
                .fecha = Factura.fecha.ToString("yyyy-MM-dd"),
                .cuit = modEntities.ClsVariablesSesion.Instancia.Empresa.cuit.Replace("-", ""),
                .ptoVta = Factura.Pto_vta.nro,
                .tipoCmp = facElec.fe_CodigoTipoComprobante,
                .nroCmp = facElec.fe_NumeroComprobante,
                .importe = facElec.fe_ImporteTotal,
                .moneda = facElec.fe_Mon,
                .ctz = facElec.fe_MonCtz,
                .tipoDocRec = facElec.DocTipoCodigo,
                .nroDocRec = facElec.fe_NumeroDocumento,
                .tipoCodAut = "E",
                .codAut = facElec.fe_CAE
            })
            Dim plaintextBytes As Byte() = System.Text.Encoding.ASCII.GetBytes(QrStringJson)
            url &= Convert.ToBase64String(plaintextBytes)
            codigoBarra.Value = url

            imgFirma.Value = Factura.vFirma
            txtNAclaracion.Value = Factura.vAclaracion

            Dim tituloColumnaDesc As String = modEntities.cfg_Configuracion.Param_TITULO_COLUMNA_DESCRIPCION_FE

            If Not String.IsNullOrWhiteSpace(tituloColumnaDesc) Then
                txtTitDescripcionFac.Value = tituloColumnaDesc
                txtTitDescripcionFacA.Value = tituloColumnaDesc
                txtTitDescripcionFacANueva.Value = tituloColumnaDesc
            End If

            '                            *************************
            '                            ****** TALON RETIRO ****
            '                            *************************
            txtNroComprobante.Value = $"{txtFacPtoVta.Value}-{txtFacNro.Value}"
            txtFechaTalon.Value = txtFacFecha.Value
            txtNombreClienteTalon.Value = txtCliApeYNom.Value
            lblDniTalon.Value = lblDocTipo.Value
            txtNroDniTalon.Value = txtCliCuit.Value

            'Acomodamos el pie de la factura si tiene talon retiro y pagos el layout.
            AcomodarPie()

            Dim cant_ivas_distintas As Integer = (From l In lineasFac
                            Select If(l.tipo_iva = "G", l.iva, l.tipo_iva)).Distinct.Count

            Dim description_list As List(Of String) = (From l In lineasFac
                                                  Select l.descripcion).ToList()

            AjustarAltoDetalle(description_list, cant_ivas_distintas, esSubReporte)
        End With
    End Sub

End Class
