' Builds the printable detailed receipt from a recibo. It fills the header from the session's
' branch and company, picks the print currency from the client's categories, and writes the body
' text and totals. It then binds the line, invoice, contract and payment tables. CargarDatos must
' set the visibility of ctbFacturas before it calls MostrarSeccionContratos, because that method
' places the contract tables according to it. With Option Compare Text, every string comparison
' here ignores case, including the "1"/"0" parameter checks and tipo = "EFECTIVO".
Option Compare Text

Imports System.Windows.Forms
Imports modEntities.ClsEnumerados
Imports modEntities.cfg_Configuracion
Imports modEntities.ClsVariablesSesion
Imports modFunciones.FuncUtiles
Imports modEntities
Imports MySql.Data.MySqlClient

Partial Public Class rptReciboDetallado
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Fills every report field from Recibo. A Nothing receipt still gets the header, then empties
    ''' the line and payment tables and shows a warning. formatoAgrupado switches between the
    ''' grouped layout (invoice names, Confeccionó and Sello blocks) and the per-user layout.
    ''' </summary>
    Public Sub CargarDatos(Recibo As recibo, Optional formatoAgrupado As Boolean = False)
        Me.pblogo1.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        ' An empty company setting falls back to the standard tax-id label.
        Dim NombreCampoCuit As String = ClsVariablesSesion.Instancia.Empresa.getAdicional("nombre_campo_cuit")
        If NombreCampoCuit = "" Then
            NombreCampoCuit = "C.U.I.T."
        End If

        ' The Rnd() suffix makes two names built for the same receipt differ. Commas are turned
        ' into dots, including any decimal comma in the random number. With a Nothing receipt, the
        ' null-conditional chain leaves the first three parts empty.
        Me.Name = String.Format("{0}{1} {2} {3}", Recibo?.tipo, Recibo?.nro_recibo, Recibo?.Cliente.ApeyNom, Rnd()).Replace(",", ".")

        Me.txtCUIT.Value = NombreCampoCuit & ":" & ClsVariablesSesion.Instancia.Empresa.cuit & vbCrLf
        Me.txtCUIT.Value += ClsVariablesSesion.Instancia.Empresa.condicion_iva


        ' Only non-empty branch data is appended, each entry followed by a line break except the
        ' mail, which ends the block.
        With ClsVariablesSesion.Instancia.Sucursal
            Dim strDato As String = ""
            If .v_EmpresaNombre <> "" Then
                strDato += .v_EmpresaNombre & vbCrLf
            End If
            If .direccion <> "" Then
                strDato += .direccion & vbCrLf
            End If
            If .telefono <> "" Then
                strDato += .telefono & vbCrLf
            End If
            If .celular <> "" Then
                strDato += .celular & vbCrLf
            End If
            If .Entidad.v_FirstMail <> "" Then
                strDato += .Entidad.v_FirstMail
            End If

            Me.txtDatos.Value = strDato
        End With


        Dim moneda_reporte As New moneda()
        Dim cliente_cat As New cliente_cliente_cat

        ' Takes the first category link whose category has vEsMayoristaAdic set, or one of whose
        ' vLstPadres has it set. The whole chain yields Nothing when Recibo is Nothing.
        cliente_cat = Recibo?.Cliente.lst_ClienteClienteCat.Find(Function(x)
                                                                     If Not x.Cliente_categoria.vEsMayoristaAdic Then
                                                                         Return x.Cliente_categoria.vLstPadres.Exists(Function(y) y.vEsMayoristaAdic)
                                                                     End If
                                                                     Return True
                                                                 End Function)

        ' A non-zero Length of vMonedaImpresionAdic counts as set. If no currency matches, Find
        ' returns Nothing and the next check takes over.
        If Not cliente_cat Is Nothing AndAlso cliente_cat.Cliente_categoria.vMonedaImpresionAdic.Length Then
            moneda_reporte = ClsEnumerados.Instancia.lst_Moneda.Find(Function(m) m.id.Equals(cliente_cat.Cliente_categoria.vMonedaImpresionAdic))
        End If
        ' The default moneda built above has id 0, so a client without a matching category also
        ' gets the first currency in the list.
        If moneda_reporte Is Nothing OrElse moneda_reporte.id = 0 Then
            moneda_reporte = ClsEnumerados.Instancia.lst_Moneda.First
        End If

        ' If the legend is blank, both legend boxes keep their designed visibility.
        Dim leyendaPieRecibo As String = Param_LEYENDA_PIE_RECIBO
        If Not String.IsNullOrWhiteSpace(leyendaPieRecibo) Then
            txtLeyenda.Visible = True
            txtLeyenda2.Visible = True
            Me.txtLeyenda.Value = leyendaPieRecibo
        End If

        If Not Recibo Is Nothing Then
            ' A receipt without lines still prints, with an empty line table, after the warning.
            If Recibo.lst_ReciboLinea Is Nothing OrElse Recibo.lst_ReciboLinea.Count = 0 Then
                Recibo.lst_ReciboLinea = New List(Of recibo_linea)
                MessageBox.Show("El Recibo no tiene líneas.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            Dim recReporte As recibo = Recibo

            Me.txtFecha.Value = recReporte.fechahora
            Me.txtNroRecibo.Value = recReporte.nro_recibo

            'Arma cuerpo....
            With recReporte
                ' The legajo in parentheses is appended only when Param_USA_LEGAJO_CLIENTE is on.
                Dim strCuerpo As String = "Recibí de " & DirectCast(.Cliente, entidad).AyN & IIf(Param_USA_LEGAJO_CLIENTE, String.Format(" ({0})", .Cliente.legajo), "") & "  " & DirectCast(.Cliente, entidad).cuitOdni & " la cantidad de " & moneda_reporte.nombre & " "
                ' The converted total is written in words after its decimal comma is swapped for a
                ' dot, so 1234,5 is passed as "1234.5". The next line repeats it in currency
                ' format for the current culture.
                strCuerpo += Numero2Letras(moneda_reporte.CotizarDePeso(recReporte.v_total).ToString.Replace(",", ".")) & " ("
                strCuerpo += moneda_reporte.CotizarDePeso(recReporte.v_total).ToString("C2")
                ' "en concepto de" is added only when observaciones is non-blank after trimming.
                strCuerpo += ") " & IIf(.observaciones.Trim.Length > 0, "en concepto de " & .observaciones, "") & "."
                Me.txtCuerpo.Value = strCuerpo

                Me.txtUsuario.Value = DirectCast(.Proceso.Usuario, entidad).AyN

                'Total
                Me.txtTotal.Value = $"{moneda_reporte.CotizarDePeso(recReporte.v_total):C2}"

                ' The balance line stays empty unless the receipt has the saldo additional and the
                ' parameter holds 0 or 1.
                Me.txtSaldoCtaCte.Value = ""
                If recReporte.vLstNombresAdicionales().Exists(Function(x) x.Trim.ToLower = modEntities.recibo.vNombreAdicSaldoCC.Trim.ToLower) Then
                    Dim SaldoCtaCteEnRecibo = parametro.GetValor("SALDO CTA CTE EN RECIBO", "", "Indica de qué color se va a mostrar (en la pantalla) e imprimir (en el comprobante) el saldo de Cta Cte en un Recibo. 1=Del mismo color que el Recibo. 0=Sin discriminar color, o sea el saldo total. Vacío: No se muestra ni imprime el saldo.", Acceso.Acceso_Restringuido, "COBRANZA")
                    ' Non-numeric or empty values, and numbers other than 0 and 1 such as "2",
                    ' leave the balance empty. With vSaldoCCAdic 100 and vSaldoPruebaCCAdic 50,
                    ' "1" shows 100 when conciliado and 50 otherwise, while "0" shows 150, each
                    ' converted to the print currency.
                    If IsNumeric(SaldoCtaCteEnRecibo) Then
                        If "1" = SaldoCtaCteEnRecibo Then
                            Me.txtSaldoCtaCte.Value = String.Format("Saldo Cta Cte: {0}", String.Format("{0:C2}", If(recReporte.conciliado, moneda_reporte.CotizarDePeso(recReporte.vSaldoCCAdic), moneda_reporte.CotizarDePeso(recReporte.vSaldoPruebaCCAdic))))
                        ElseIf "0" = SaldoCtaCteEnRecibo Then
                            Me.txtSaldoCtaCte.Value = String.Format("Saldo Cta Cte: {0}", String.Format("{0:C2}", moneda_reporte.CotizarDePeso(recReporte.vSaldoCCAdic + recReporte.vSaldoPruebaCCAdic)))
                        End If
                    End If
                End If

                ' Both layouts bind rows with the same fields and differ only in descripcion: the
                ' trimmed invoice name here, the factura_id below.
                If formatoAgrupado Then 'Versión AGRUPADA
                    ' vSubtotal is the line amount minus the change returned for this receipt's
                    ' process.
                    Dim lstLinCtbLineas = (From l In Recibo.lst_ReciboLinea
                                           Select descripcion = l.Factura.nombre.Trim, Suc = l.factura_sucursal_id, v_FacturaFecha = l.Factura.emision,
                                                  Usu = l.Proceso.Usuario.AyN, Cli = $"{l.Cliente.ApeyNom.Trim}{IIf(Param_USA_LEGAJO_CLIENTE, $" ({l.Cliente.legajo})", "")}",
                                                  Proc = l.Proceso.id, fecha = Recibo.fechahora,
                                                  vSubtotal = l.Monto - l.Vuelto(Recibo.Proceso.id), l.id, remito_linea_id = l.id).ToList

                    Me.ctbLineas.DataSource = lstLinCtbLineas

                    Me.txtUsuario.Visible = False
                    Me.txtUsuario2.Visible = False

                    ' The grouped layout signs with the receipt's own Usuario, while txtUsuario
                    ' above shows the process user.
                    Me.txtConfecciono.Value = DirectCast(Recibo.Usuario, entidad).AyN & vbCrLf & "Confeccionó"
                    Me.txtConfecciono.Visible = True
                    Me.txtConfecciono1.Visible = True
                    Me.txtSello.Visible = True
                    Me.txtSello1.Visible = True
                Else 'Versión ANTERIOR
                    Dim lstLinCtbLineas = (From l In Recibo.lst_ReciboLinea
                                           Select descripcion = l.factura_id, Suc = l.factura_sucursal_id, v_FacturaFecha = l.Factura.emision,
                                                  Usu = l.Proceso.Usuario.AyN, Cli = $"{l.Cliente.ApeyNom.Trim}{IIf(Param_USA_LEGAJO_CLIENTE, $" ({l.Cliente.legajo})", "")}",
                                                  Proc = l.Proceso.id, fecha = Recibo.fechahora,
                                                  vSubtotal = l.Monto - l.Vuelto(Recibo.Proceso.id), l.id, remito_linea_id = l.id).ToList


                    Me.ctbLineas.DataSource = lstLinCtbLineas

                    Me.txtUsuario.Visible = True
                    Me.txtUsuario2.Visible = True

                    Me.txtConfecciono.Visible = False
                    Me.txtConfecciono1.Visible = False
                    Me.txtSello.Visible = False
                    Me.txtSello1.Visible = False
                End If
                ' The default "0" keeps the invoice section off until the parameter is set to 1.
                If CBool(parametro.GetValor("DETALLE FACTURAS EN RECIBO", "0",
                              "1=Muestra en el comprobante de recibo una sección con el detalle y saldo de las facturas y su saldo. 0=No muestra la sección de Facturas.",
                              Acceso.Acceso_Restringuido,
                              "RECIBO, REPORTES")) Then
                    ' Only receipt lines tied to an invoice (factura_id > 0) feed the invoice and
                    ' invoice-line lookups, which use the session connection.
                    Dim lstFacturaIds As List(Of Integer) = Recibo.lst_ReciboLinea.FindAll(Function(x) x.factura_id > 0).Select(Function(x) x.factura_id).ToList

                    Dim ListaFacturas As List(Of factura) = factura.FillListByIds(lstFacturaIds, ClsVariablesSesion.Instancia.getConn)

                    Dim ListaFacturasLineas As List(Of factura_linea) = factura_linea.FillListByFacturaIDS(lstFacturaIds, ClsVariablesSesion.Instancia.getConn)

                    ' Without invoice lines, the due-date box loses its action.
                    If ListaFacturasLineas.Count = 0 Then Me.txtVencimiento.Action = Nothing

                    ' The join yields one row per invoice line, so an invoice with three lines
                    ' appears three times. rl3 is the first receipt line paying that invoice and
                    ' supplies Monto and the branch. The balance text is empty unless that line
                    ' reports a saldo.
                    Me.ctbFacturas.DataSource = (From f In ListaFacturas
                                                 Join fl In ListaFacturasLineas On f.id Equals fl.factura_id
                                                 Let rl3 = Recibo.lst_ReciboLinea.Find(Function(x) x.factura_id = f.id)
                                         Select factura_id = f.id, vNroFactura = f.nombre, Sucursal = f.Sucursal.nombre, rl3.factura_sucursal_id, rl3.Monto, f.emision,
                                                        factura_linea_descripcion = fl.descripcion, factura_linea_cant = fl.cantidad,
                                                        strSaldoFactura = If(rl3.vTieneSaldoFactura, String.Format("{0:N2}", moneda_reporte.CotizarDePeso(rl3.vSaldoFacturaAdic)), "")).ToList
                Else
                    ' Hiding the invoice tables also shrinks both sections by their height, so the
                    ' contract tables that follow leave no blank gap.
                    With separadorDetail
                        .Height -= ctbFacturas.Height
                    End With
                    With detail
                        .Height -= ctbFacturas.Height
                    End With

                    Me.ctbFacturas.Visible = False
                    Me.ctbFacturas2.Visible = False
                End If
                ' Must run after the invoice visibility above is settled.
                MostrarSeccionContratos(Recibo)


                Dim lstBilletes As New List(Of billete)

                ' Collects the Billete of each cash movement in the receipt's process, in movement
                ' order.
                For Each bill_mov As billete_movimiento In recReporte.Proceso.lstBilleteMovimiento
                    lstBilletes.Add(bill_mov.Billete)
                Next

                ' Looks for a form of payment for PROVEEDOR of tipo EFECTIVO in moneda 1. If none
                ' exists, a stand-alone one is built with only moneda_id and nombre set, so its
                ' tipo keeps the default of forma_pago.
                Dim fp_EfectivoPesos = ClsEnumerados.Instancia.Formas_Pago.Find(Function(x) x.aplicable.ToUpper.Contains("PROVEEDOR") _
                                                                                And x.tipo = "EFECTIVO" _
                                                                                And x.moneda_id = 1)

                If fp_EfectivoPesos Is Nothing Then
                    fp_EfectivoPesos = New forma_pago
                    fp_EfectivoPesos.moneda_id = 1
                    fp_EfectivoPesos.nombre = "EFECTIVO"
                End If

                ' Each payment is paired with the first form of payment whose id matches. First
                ' throws if a payment's forma_pago_id is not in Formas_Pago, so every payment
                ' needs a known form.
                Me.ctbPagos.DataSource = (From p1 In (From p As pago In recReporte.lst_Pago
                                                      Select p, fp = ClsEnumerados.Instancia.Formas_Pago.Where(Function(f) f.id = p.forma_pago_id).First)
                                          Select p1.p.id, p1.p.vuelto, NombreFormaPago = p1.fp.tipo, p1.p.forma_pago_id,
                                          importe = p1.p.Monto,
                                          v_importe = p1.p.Monto, v_Detalle = p1.p.nro_cupon).ToList


                ' Cash notes are added as extra rows with an empty v_Detalle and vuelto False. Their
                ' importe adds the note amount to payments whose forma_pago_id is 1 and
                ' equals the note's nro_cupon. A note of 1000 with matching payments of 500 and
                ' 200 gives 1700, and with no match it gives 1000.
                Me.ctbPagos2.DataSource = (From p As pago In recReporte.lst_Pago
                                           Select p.id, p.vuelto, NombreFormaPago = ClsEnumerados.Instancia.Formas_Pago.Where(Function(f) f.id = p.forma_pago_id).First.tipo,
                                          importe = p.Monto,
                                          v_importe = p.Monto, v_Detalle = p.nro_cupon).ToList.Union(From bt In lstBilletes
                                                                                             Select id = bt.id, vuelto = False, NombreFormaPago = fp_EfectivoPesos.tipo,
                                                                                             importe = (From pag In recReporte.lst_Pago Where pag.forma_pago_id = bt.nro_cupon And pag.forma_pago_id = 1 Select pag.Monto).Sum + bt.Monto,
                                                                                             v_importe = bt.Monto, v_Detalle = "").ToList

            End With

        Else
            ' Only the line and payment tables are cleared here. The other tables keep their
            ' designed data sources.
            Me.ctbLineas.DataSource = Nothing
            Me.ctbPagos.DataSource = Nothing
            MessageBox.Show("No se encontró el Recibo.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        ' Runs for found and missing receipts alike, after all fields are set.
        Me.Copia()
    End Sub

    ''' <summary>
    ''' Shows the contract table only when the parameter is on and some paid invoice has lines with
    ''' a contrato_id. Otherwise it hides both contract tables and shrinks the sections by their
    ''' height, as is done for invoices.
    ''' </summary>
    Private Sub MostrarSeccionContratos(Recibo As recibo)
        Dim liContratos As Boolean = False
        'contratos
        If CBool(parametro.GetValor("DETALLE CONTRATOS EN RECIBO", "0",
                                    "1=Muestra en el comprobante de recibo una sección con la información de los Contratos del recibo, si hubieran. 0=No muestra la sección de Contratos.",
                                    Acceso.Acceso_Restringuido,
                                    "RECIBO, REPORTES")) Then
            ' Keeps receipt lines whose invoice has at least one line with a contract, then
            ' gathers all contract lines of those invoices, in receipt-line order.
            Dim lstRLin As List(Of recibo_linea) = Recibo.lst_ReciboLinea.FindAll(Function(x) x.factura_id > 0 AndAlso x.Factura.lst_FacturaLinea.Exists(Function(l) l.contrato_id > 0))
            If lstRLin IsNot Nothing AndAlso lstRLin.Any Then
                Dim lstFaLin As New List(Of factura_linea)
                For Each rl As recibo_linea In lstRLin
                    lstFaLin.AddRange(rl.Factura.lst_FacturaLinea.FindAll(Function(x) x.contrato_id > 0))
                Next
                If lstFaLin IsNot Nothing Then
                    liContratos = True
                    ' When the invoice tables were hidden, the contract tables move up into their
                    ' place.
                    If Not Me.ctbFacturas.Visible Then
                        Me.ctbContratos.Top = Me.ctbFacturas.Top
                        Me.ctbContratos2.Top = Me.ctbFacturas2.Top
                    End If
                    ' Groups by contrato_id and takes the Contrato of the first line in each
                    ' group, giving one row per distinct contract.
                    Dim lstContratos As List(Of contrato) = (From fl In lstFaLin
                                                             Group By fl.contrato_id Into Group
                                                             Select Group.First.Contrato).ToList

                    ' The same flag goes on every row as tieneEntidades, so the whole table
                    ' switches its entities column together.
                    Dim HayEntidadesSinTitular As Boolean = lstContratos.Exists(Function(x) Not String.IsNullOrWhiteSpace(x.vEntidadesSinTitularStr))

                    Me.ctbContratos.DataSource = (From c In lstContratos
                                                        Select c.id, c.contrato_id, c.numero, c.vServiciosStr, c.vEntidadTitularAdic.AyN, c.descripcion, c.vEntidadesSinTitularStr, c.vEsTitularAdh, fecha_inicio = c.vFechaInicioSegunTipo, tieneEntidades = HayEntidadesSinTitular).ToList

                    ' With no contract listing entities without a titular, the width of the
                    ' titular/adherent column is added to the neighbouring text boxes. The layout
                    ' then fills the space left by that column.
                    If Not lstContratos.Exists(Function(x) Not String.IsNullOrWhiteSpace(x.vEntidadesSinTitularStr)) Then
                        Dim wColum = Me.txtContrTitAdh.Width
                        Me.txtAux.Width += wColum
                        Me.txtContrServ.Width += wColum
                        Me.txtContrTitServ2.Width += wColum
                        Me.txtContrServ2.Width += wColum
                    End If
                End If

            End If
        End If
        If Not liContratos Then
            Me.ctbContratos.Visible = False
            Me.ctbContratos2.Visible = False
            With separadorDetail
                .Height -= ctbContratos.Height
            End With
            With detail
                .Height -= ctbContratos.Height
            End With
        End If
    End Sub

End Class
