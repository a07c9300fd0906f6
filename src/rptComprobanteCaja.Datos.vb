' Builds a cash-box voucher report from one payment line (caja_forma_pago) by reading the whole
' cash operation it belongs to. CargarDatos filters the operation's lines into
' lstCajaFormaPagoResumen and lstCajaFormaPago and derives lstTransferencia, one entry per saved
' transfer. It writes the header and then a declaration sentence chosen by the voucher kind:
' closing, transfer, arqueo or opening. It then runs the loaders for each table and closes the
' gaps left by empty tables. Option Compare Text makes every tipo comparison here
' case-insensitive.
Option Compare Text

Imports modEntities
Imports modEntidad
Imports modFunciones
Imports MySql.Data.MySqlClient
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Partial Public Class rptComprobanteCaja
    Inherits Telerik.Reporting.Report

    Public Sub CargarDatos(cfp As modEntities.caja_forma_pago)
        ' The summary list drops ARQUEO lines and keeps a TRANSFERENCIA line only when its
        ' transfer line is cash; all other kinds are kept.
        lstCajaFormaPagoResumen = cfp.CajaOperacion.lstCajaFormaPago.FindAll(Function(x) x.tipo <> "ARQUEO" AndAlso (x.tipo <> "TRANSFERENCIA" OrElse x.TransferenciaLinea.vEsEfectivo))
        ' Lines with no transfer are kept; lines with a transfer are kept only when it is loaded,
        ' because the grouping below reads TransferenciaLinea.Transferencia.
        lstCajaFormaPago = cfp.CajaOperacion.lstCajaFormaPago.FindAll(Function(tl) tl.transferencia_linea_id <= 0 OrElse (tl.TransferenciaLinea IsNot Nothing AndAlso tl.TransferenciaLinea.Transferencia IsNot Nothing))
        ' A closing voucher for an operation that is still open also takes pending
        ' closing-transfer lines, so the grouping that follows yields their transfers. That
        ' grouping turns lines with transferencia_linea_id > 0 into one transfer per
        ' transferencia_id.
        If cfp.tipo = "CIERRE" AndAlso Not cfp.CajaOperacion.vCerrada Then
            lstCajaFormaPago.AddRange(cfp.CajaOperacion.lstCajaFormaPago.FindAll(Function(x) x.tipo = "TRANSFERENCIA" AndAlso x.vEsTransferenciaDeCierre AndAlso x.vPendiente))
        End If


        'Cargamos los datos de las formas de pago previo a cargar los transferencia, 
        lstTransferencia = (From tl In lstCajaFormaPago
                            Where tl.transferencia_linea_id > 0
                            Group By transferencia_id = tl.TransferenciaLinea.transferencia_id Into Group
                            Select t = Group.First.TransferenciaLinea.Transferencia).ToList
        ' Header data comes from the operation's branch and does not depend on the filtered lists.
        CargarCabecera()

        ' Distinct destination branch names of saved transfers (id > 0), for example "Centro,
        ' Norte" when three transfers go to two branches.
        Dim stSucursal = ""
        If lstTransferencia.Exists(Function(x) x.id > 0) Then
            stSucursal = String.Join(", ", (From tr In lstTransferencia
                   Where tr.id > 0
                   Group By sucursal_destino = tr.sucursal_destino Into Group
                   Select Group.First.SucursalDestino.nombre))
        End If
        Dim lstTrfCierre As List(Of caja_forma_pago)
        Dim transferencia As modEntities.transferencia

        ' With no lines, the number and declaration stay unset; only the loaders and the layout
        ' pass below run.
        If lstCajaFormaPago.Any() Then
            txtNumero.Value = "Nro: " & CajaOperacion.nro_caja_operacion

            If esCierreDeCaja Then
                ' When an extra closing user exists and is not the operation's owner, the sentence
                ' names both the closer and the owner.
                If CajaOperacion.vUsuarioCierreIdAdic > 0 AndAlso CajaOperacion.vUsuarioCierreIdAdic <> CajaOperacion.usuario_id Then
                    txtDeclaracion.Value = String.Format("Yo {0} realizo el cierre de la caja {1} de {2} - Sucursal {3}.",
                                                  CajaOperacion.vUsuarioCierreAdic.ApeyNom, CajaOperacion.Caja.nombre,
                                                  CajaOperacion.Usuario.ApeyNom, CajaOperacion.Caja.Sucursal.nombre)
                Else
                    txtDeclaracion.Value = String.Format("Yo {0} realizo el cierre de la caja {1} - Sucursal {2}.", CajaOperacion.Usuario.ApeyNom, CajaOperacion.Caja.nombre, CajaOperacion.Caja.Sucursal.nombre)
                End If

                txtFechaCierre.Value = CajaOperacion.cierre
                CargarResumen()
                ctbRes.Visible = True

                cargarLotesFiscales(CajaOperacion)
                ctbLoteFiscal.Visible = True

                cargarLotesPosnet(CajaOperacion)
                ctbPosnet.Visible = True

                ' The transfer sentence is appended to the closing declaration, not put in its
                ' place.
                If lstTransferencia.Exists(Function(x) x.id > 0) Then
                    'Si solo tiene una transferencia mostramos el número
                    transferencia = lstTransferencia.Find(Function(x) x.id > 0)
                    txtDeclaracion.Value &= String.Format("Transfiero en concepto de TRANSFERENCIA DE CAJA dirigido a {0}.", stSucursal)
                    ' The transfer number is shown only for a single transfer; otherwise both the
                    ' number box and its label are hidden after CargarCuentas.
                    If EsTransferenciaUnica Then
                        txtTransfNro.Value = transferencia.v_nro_transferencia
                    End If
                End If

                ' CIERRE lines are bundled into one in-memory transfer. It is added after
                ' stSucursal was built, so it adds no destination name.
                lstTrfCierre = lstCajaFormaPago.FindAll(Function(x) x.tipo = "CIERRE")
                If lstTrfCierre.Any Then
                    Dim transferenciaCierre = CrearTransferenciaFromCFP(lstTrfCierre)
                    lstTransferencia.Add(transferenciaCierre)
                End If
                CargarOtrasCuentas()
            Else
                'Es por transferencia de caja, mostramos el numero y el destino
                If lstCajaFormaPago.Exists(Function(x) x.tipo = "TRANSFERENCIA") Then
                    ' The first saved transfer supplies the origin user and branch for the
                    ' sentence.
                    Dim trf = lstTransferencia.Find(Function(x) x.id > 0)
                    txtDeclaracion.Value = String.Format("Yo {0} transfiero desde {1} en concepto de TRANSFERENCIA DE CAJA dirigido a {2}.",
                                                  trf.vUsuarioOrigenAyN, trf.v_SucursalOrigen, stSucursal)
                    If EsTransferenciaUnica Then
                        txtTransfNro.Value = trf.v_nro_transferencia
                    End If
                ElseIf lstCajaFormaPago.Exists(Function(x) x.tipo = "ARQUEO") Then
                    ' Called with no argument, so the built transfer holds every line in
                    ' lstCajaFormaPago.
                    Dim trfArqueo = CrearTransferenciaFromCFP()
                    lstTransferencia.Add(trfArqueo)
                    txtDeclaracion.Value = String.Format("Yo {0} desde {1} realizo un ARQUEO DE CAJA.", CajaOperacion.Usuario.nombre,
                                                  CajaOperacion.Caja.Sucursal.nombre)
                ElseIf lstCajaFormaPago.Exists(Function(x) x.tipo = "APERTURA") Then
                    Dim trfApertura = CrearTransferenciaFromCFP()
                    lstTransferencia.Add(trfApertura)
                    txtDeclaracion.Value = String.Format("Yo {0} desde {1} realizo la APERTURA de la Caja {2}.", CajaOperacion.Usuario.nombre,
                                                  CajaOperacion.Caja.Sucursal.nombre, CajaOperacion.Caja.nombre)
                End If


            End If
        End If

        ' CargarCuentas runs for every voucher kind, after the synthetic transfers have been added
        ' to lstTransferencia.
        CargarCuentas()
        If Not EsTransferenciaUnica Then
            txtTransf.Visible = False
            txtTransfNro.Visible = False
        End If

        ' Bill counts load for every kind of voucher.
        cargarBilletes()

        'Acomodamos cada ctb si corresponde...
        If Not (ctbRes.DataSource IsNot Nothing AndAlso ctbRes.DataSource.count > 0) Then
            ' An empty summary table lifts every table below it by its height. Shifts add up: if
            ' the summary (height 2) and the fiscal-lot table (height 1) are both empty, the POS
            ' table moves up by 3.
            ctbLoteFiscal.Top -= ctbRes.Height
            ctbPosnet.Top -= ctbRes.Height
            ctbCuentas.Top -= ctbRes.Height
            ctbBilletes.Top -= ctbRes.Height
            ctbRes.Visible = False
        End If
        ' Same collapse for the fiscal-lot table, which moves only the tables below it.
        If Not (ctbLoteFiscal.DataSource IsNot Nothing AndAlso ctbLoteFiscal.DataSource.count > 0) Then
            ctbPosnet.Top -= ctbLoteFiscal.Height
            ctbCuentas.Top -= ctbLoteFiscal.Height
            ctbBilletes.Top -= ctbLoteFiscal.Height
            ctbLoteFiscal.Visible = False
        End If
        ' Same collapse for the POS batch table.
        If Not (ctbPosnet.DataSource IsNot Nothing AndAlso ctbPosnet.DataSource.count > 0) Then
            ctbCuentas.Top -= ctbPosnet.Height
            ctbBilletes.Top -= ctbPosnet.Height
            ctbPosnet.Visible = False
        End If
        ' Same collapse for the accounts table, which only moves the bills table.
        If Not (ctbCuentas.DataSource IsNot Nothing AndAlso ctbCuentas.DataSource.count > 0) Then
            ctbBilletes.Top -= ctbCuentas.Height
            ctbCuentas.Visible = False
        End If
        ' The bills table is last, so nothing needs to move.
        If Not (ctbBilletes.DataSource IsNot Nothing AndAlso ctbBilletes.DataSource.count > 0) Then
            ctbBilletes.Visible = False
        End If
        ' The closing label and date show only for a closed operation, even on a closing voucher
        ' of an open one.
        txtCierre.Visible = CajaOperacion.vCerrada
        txtFechaCierre.Visible = CajaOperacion.vCerrada
    End Sub
    ''' <summary>
    ''' Clears the text boxes, unbinds and hides the summary, fiscal-lot and POS tables, then loads
    ''' the header.
    ''' </summary>
    <Obsolete("Laura 2018-11-11 Considero que no es necesario limpiar los valores. Invocar directamente a CargarCabecera.")>
    Private Sub iniciarValores(ByVal transferencia As modEntities.transferencia)

        txtApertura.Value = ""
        txtCierre.Value = ""
        txtDeclaracion.Value = ""
        txtNumero.Value = ""
        txtFechaApertura.Value = ""
        txtFechaCierre.Value = ""
        ctbRes.DataSource = Nothing
        ctbLoteFiscal.DataSource = Nothing
        ctbPosnet.DataSource = Nothing
        ctbRes.Visible = False
        ctbLoteFiscal.Visible = False
        ctbPosnet.Visible = False

        CargarCabecera()
    End Sub
    ''' <summary>
    ''' Fills the header with the branch logo, address, phone, locality and province, and binds the
    ''' report to the operation.
    ''' </summary>
    Private Sub CargarCabecera()
        Dim suc = CajaOperacion.Caja.Sucursal
        ' The stored logo bytes are turned into an image for the picture box.
        pblogo1.Value = FuncUtiles.Bytes2Image(suc.pic_header_reporte)
        txtDatos.Value = suc.direccion & " Tel.: " & suc.telefono & vbCrLf
        txtDatos.Value &= suc.Entidad.Localidad.nombre & " - " & suc.Entidad.Localidad.Provincia.nombre

        DataSource = CajaOperacion
        suc = Nothing

        ' Format "g" prints the short date and short time in the current culture.
        txtFechaImpresion.Value = ClsMain.FechaHora.ToString("g")
    End Sub
    ''' <summary>
    ''' Builds an unsaved transfer with one line per payment line. Each line copies the payment
    ''' method's account and the amount; an empty list gives a transfer with no lines.
    ''' </summary>
    Private Function CrearTransferenciaFromCFP(Optional lstCFP As List(Of modEntities.caja_forma_pago) = Nothing) As modEntities.transferencia
        If lstCFP Is Nothing Then
            lstCFP = lstCajaFormaPago
        End If
        Dim transferencia = New modEntities.transferencia
        For Each cfp In lstCFP
            Dim trfl As New modEntities.transferencia_linea
            trfl.cuenta_id = cfp.FormaPago.cuenta_id
            trfl.importe = cfp.importe
            trfl.CajaFormaPago = cfp
            transferencia.lst_TransferenciaLinea.Add(trfl)
            ' The two-way link lets code reach the transfer from any of its lines.
            trfl.Transferencia = transferencia
        Next
        Return transferencia
    End Function

End Class
