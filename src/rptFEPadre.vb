' Builds a printable electronic invoice that repeats an invoice subreport once per selected copy
' (ORIGINAL, DUPLICADO, TRIPLICADO) and fills the page header with issuer, customer and fiscal
' data. CargarDatos is the entry point: it applies the configured margins, fills the copies list
' and parameter through CargarParametros, binds one data row per copy, picks the subreport class
' from the point of sale, and then fills the header from a factura_electronica built over the
' invoice. The shared getTipoCopia and getNroCopia take the page count, the page number and the
' chosen copies, and map a page to its copy label and to its page within that copy. Option Compare
' Text makes the = string tests below case-insensitive.
Option Compare Text
Imports modEntities
Imports modFiscal
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class rptFEPadre
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Set by CargarDatos to A for comprobante codes 1, 2 or 3 and to O for any other code.
    ''' </summary>
    Dim FacturaTipo As Char = ""
    ''' <summary>
    ''' ReportParameters is indexed by this name, so it must match the copies parameter defined on
    ''' the report.
    ''' </summary>
    Private nombreParCopias As String = "parCopias"
    ''' <summary>
    ''' Filled by CargarParametros, then used both as the parameter's available values and as the
    ''' source of the report's data rows.
    ''' </summary>
    Dim lstCopias As New List(Of modFunciones.FuncUtiles.datoCadena)

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Order matters: CargarParametros must run before the DataSource line because it is what fills
    ''' lstCopias, and the consumer-final block must come after the customer fields it overwrites.
    ''' </summary>
    Public Sub CargarDatos(ByVal Factura As factura, Optional ByVal Reimprimiendo As Boolean = False)

        Me.AplicarMargenesConfigurables()

        'LOGO SIN BORDE
        If parametro.GetValor("LOGO REPORTES SIN BORDE", "0", "1=Se quita el borde a los logos de los reportes. 0=Los logos salen con borde como siempre.", modEntities.ClsEnumerados.Acceso.Administrador, "REPORTES") = "1" Then
            Me.picLogoEmpresa.Style.BorderStyle.Default = BorderType.None
        End If

        Me.CargarParametros(Factura)

        ' One row per candidate copy, ranked 1 for ORIGINAL, 2 for DUPLICADO and 3 for anything
        ' else, so copies can be ordered the same way getTipoCopia orders them.
        Me.DataSource = Me.lstCopias.Select(Function(c) New With {c.id, c.valor, .nroOrden = If(c.id = "ORIGINAL", 1, If(c.id = "DUPLICADO", 2, 3))}).ToList

        'subreport
        Dim subRepFac As New Telerik.Reporting.InstanceReportSource()
        ' Only this exact point-of-sale value, ignoring case, selects the variant with a pickup
        ' stub; any other value uses the standard electronic invoice.
        If Factura.Pto_vta.vComprobanteFacturaAdic = "FE CON TALON RETIRO" Then
            Dim rptFEctro As New rptFacturaElectronicaConTalonRetiro
            rptFEctro.CargarDatos(Factura, True)
            subRepFac.ReportDocument = rptFEctro
        Else
            Dim rptFEctro As New rptFacturaElectronica
            rptFEctro.CargarDatos(Factura, True, Reimprimiendo)
            subRepFac.ReportDocument = rptFEctro
        End If

        Me.SubReport1.ReportSource = subRepFac

        ' Most fe_ values used below come from this wrapper rather than straight from the invoice.
        Dim fact As New factura_electronica(Factura)
        Dim Sucu As sucursal = Factura.Pto_vta.Sucursal


        ' Rnd() adds a random suffix so reports for the same invoice and customer get different
        ' names; commas, from the name or a decimal separator, become periods.
        Me.Name = String.Format("{0}{1} {2} {3}", Factura.tipo, Factura.nro_factura, Factura.Entidad.ApeyNom, Rnd()).Replace(",", ".")

        'FacturaTipo
        If {"1", "2", "3"}.Contains(fact.fe_CodigoTipoComprobante) Then
            ' Codes 1, 2 and 3 are matched as strings against fe_CodigoTipoComprobante.
            Me.FacturaTipo = "A"
        Else
            Me.FacturaTipo = "O"
        End If

        With fact
            'LOGO
            If Not (Sucu.pic_header_reporte Is Nothing) AndAlso Sucu.pic_header_reporte.Length <> 0 Then
                ' A stored header image replaces the text name; with no image, or an empty array,
                ' the brand is shown, falling back to the company name when the brand is blank.
                Me.picLogoEmpresa.Visible = True
                Me.picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(Sucu.pic_header_reporte)
                Me.txtFacNombreFantasia.Visible = False

            Else
                Me.txtFacNombreFantasia.Visible = True
                Dim NombFantasia As String = ""
                If Not String.IsNullOrWhiteSpace(Sucu.marca) Then
                    NombFantasia = Sucu.marca
                Else
                    NombFantasia = Sucu.Empresa.razonsocial
                End If
                Me.txtFacNombreFantasia.Value = NombFantasia
                Me.picLogoEmpresa.Visible = False
            End If

            Me.txtFacTipo.Value = FeTablas.GetLetraTipoComprobante(.Factura, CInt(.fe_CodigoTipoComprobante))
            Me.txtFacTipoCod.Value = modFunciones.FuncUtiles.CerosAIzq(.fe_CodigoTipoComprobante, 3, "0", True)
            Me.txtFacTipoFactura.Value = FeTablas.GetOperacionTipoComprobante(.Factura, CInt(.fe_CodigoTipoComprobante))
            Me.txtFacPtoVta.Value = .fe_NumeroPuntoVenta
            Me.txtFacNro.Value = .fe_NumeroComprobante
            Me.txtFacFecha.Value = .fe_FechaCbte

            ' The due date is shown only when it differs from its type's default value; otherwise
            ' both the date and its title are hidden.
            If Factura.vencimiento <> dbCOLUMNS.getDefaultValue(Factura.vencimiento.GetType()) Then
                Me.txtVencimiento.Value = Factura.vencimiento.ToShortDateString
            Else
                Me.txtTitVencimiento.Visible = False
                Me.txtVencimiento.Visible = False
            End If

            Me.txtFacCuit.Value = Sucu.Empresa.cuit
            Me.txtIngresosBrutos.Value = Sucu.Empresa.ingreso_bruto
            Me.txtInicioActiv.Value = Sucu.Empresa.inicio_actividades
            Me.txtFacCondicionIva.Value = Sucu.Empresa.condicion_iva.ToUpper

            If .fe_TieneFechaDesde Then
                Me.txtFacDesde.Value = .fe_FechaServicioDesde
            Else
                Me.txtFacDesde.Visible = False
                Me.lblFechaDesde.Visible = False
            End If
            If .fe_TieneFechaHasta Then
                Me.txtFacHasta.Value = .fe_FechaServicioHasta
            Else
                Me.txtFacHasta.Visible = False
                Me.lblFechaHasta.Visible = False
            End If
            If .fe_TieneFchVtoPago Then
                Me.txtFacVtoPago.Value = .fe_FchVtoPago
            Else
                Me.txtFacVtoPago.Visible = False
                Me.lblVtoPago.Visible = False
            End If
            ' Relies on the Visible flags just set: only when all three date fields are hidden is
            ' the dates panel dropped.
            If Me.txtFacDesde.Visible = False AndAlso Me.txtFacHasta.Visible = False AndAlso Me.txtFacVtoPago.Visible = False Then
                Me.pnlFechas.Visible = False
                ' The customer panel moves up and the header shrinks by the panel's height so no
                ' blank band is left.
                Me.pnlCliente.Top -= Me.pnlFechas.Height
                Me.PageHeaderSection1.Height -= Me.pnlFechas.Height
            End If

            Me.txtFacRazonSocial.Value = Sucu.Empresa.razonsocial
            ' The mobile number is joined with " - " only when it is not empty.
            Me.txtTelefonoCelular.Value = Sucu.telefono & If(Sucu.celular <> "", " - " + Sucu.celular, "")
            Me.txtMail.Value = Sucu.Entidad.v_FirstMail

            Dim strComp As String = ""
            strComp = Sucu.direccion
            ' Province and country are appended only when the locality has a name and the
            ' configuration flag is on, giving "address, province, country"; the locality name
            ' itself is not added.
            If Sucu.Localidad.nombre <> "" Then
                If cfg_Configuracion.Param_MOSTRAR_PROVINCIA_PAIS_EN_REPORTES Then
                    strComp += String.Format(", {0}, {1}", Sucu.Localidad.Provincia.nombre, Sucu.Localidad.Provincia.Pais.nombre)
                End If
            End If
            Me.txtDireccion.Value = strComp

            Me.txtCliApeYNom.Value = .Factura.Cliente.ApeyNom
            ' The configuration flag chooses between the user's number and the user's full name
            ' for the seller field.
            If cfg_Configuracion.Param_MOSTRAR_NRO_USUARIO_FE Then
                Me.txtNombreVendedor.Value = .Factura.Usuario.vNroUsuarioAdic
            Else
                Me.txtNombreVendedor.Value = .Factura.Usuario.ApeyNom
            End If

            'Teléfonos de los clientes
            Me.txtCliTel.Value = .Factura.Cliente.v_telefonosLinea

            Me.txtCondicionVenta.Value = .Factura.vCondicionVentaAdic
            If String.IsNullOrWhiteSpace(Me.txtCondicionVenta.Value) Then
                Me.txtTitCondicionVenta.Visible = False
            Else
                ' With a sale condition present, the phones box is narrowed so it ends where that
                ' title starts.
                Me.txtCliTel.Width = Me.txtTitCondicionVenta.Left - Me.txtCliTel.Left

            End If

            'Domicilio comercial
            If .Factura.vIdClienteSucAdic > 0 Then
                ' A positive branch id prints the customer branch's address; otherwise the
                ' customer's own address is used. In both cases the same parameter can append
                ' locality and province.
                Me.txtFacDomicilioComercial.Value = .Factura.ClienteSucursal.direccion

                If parametro.GetValor("LOCALIDAD EN FACTURA ELECTRONICA", "0", "1=Se agrega la localidad y provincia en el domicilio del cliente en el comprobante de Factura Electr�nica. 0=No se agrega la localidad.", ClsEnumerados.Acceso.SoloSistema, "VENTA") = "1" Then
                    Me.txtFacDomicilioComercial.Value &= " " & Factura.ClienteSucursal.Localidad.vLocalidadProvincia
                End If
            Else
                Me.txtFacDomicilioComercial.Value = .Factura.Cliente.domicilio

                If parametro.GetValor("LOCALIDAD EN FACTURA ELECTRONICA", "0", "1=Se agrega la localidad y provincia en el domicilio del cliente en el comprobante de Factura Electr�nica. 0=No se agrega la localidad.", ClsEnumerados.Acceso.SoloSistema, "VENTA") = "1" Then
                    Me.txtFacDomicilioComercial.Value &= " " & Factura.Cliente.Localidad.vLocalidadProvincia
                End If
            End If


            Me.lblDocTipo.Value = .DocTipoDescripcion
            ' Falls back to the label DNI: when the wrapper gives no document-type description.
            If String.IsNullOrWhiteSpace(Me.lblDocTipo.Value) Then
                Me.lblDocTipo.Value = "DNI:"
            End If
            Me.txtCliCondIva.Value = .Factura.Entidad.iva.ToUpper
            'Se muestra consumidor final si corresponde
            If Factura.vConsumidorFinal Then
                ' Consumer-final invoices overwrite the name and IVA condition set above and blank
                ' the address; the document number is still printed.
                Me.txtCliApeYNom.Value = "CONSUMIDOR FINAL"
                Me.txtCliCondIva.Value = "CONSUMIDOR FINAL"
                Me.txtFacDomicilioComercial.Value = ""
            End If
            Me.txtCliCuit.Value = .fe_NumeroDocumento

            'Las observaciones se imprimen sólo si la factura lo indica
            If .Factura.hasAdicional("imprimir_observaciones", "1") Then
                ' Notes print only when the invoice carries the imprimir_observaciones flag with
                ' value 1.
                Me.txtObservaciones.Value = .Factura.observacion
            End If

        End With


    End Sub
    ''' <summary>
    ''' Adds the three copy options, binds them as the parameter's choices (id as value, valor as
    ''' text), and sets the default to the point of sale's list of copies or to ORIGINAL when that
    ''' list is Nothing or empty.
    ''' </summary>
    Private Sub CargarParametros(ByVal fac As factura)
        'PArametro COPIAS
        Dim copiasAvailables As ReportParameterAvailableValues = Me.ReportParameters(nombreParCopias).AvailableValues

        Me.lstCopias.Add(New modFunciones.FuncUtiles.datoCadena("ORIGINAL", "ORIGINAL"))
        Me.lstCopias.Add(New modFunciones.FuncUtiles.datoCadena("DUPLICADO", "DUPLICADO"))
        Me.lstCopias.Add(New modFunciones.FuncUtiles.datoCadena("TRIPLICADO", "TRIPLICADO"))
        copiasAvailables.ValueMember = "id"
        copiasAvailables.DisplayMember = "valor"
        copiasAvailables.DataSource = Me.lstCopias

        Dim parValue As List(Of String) = fac.Pto_vta.vCopiasDefectoAdic
        If Not parValue Is Nothing AndAlso parValue.Any Then
            Me.ReportParameters(nombreParCopias).Value = parValue.ToArray
        Else
            Me.ReportParameters(nombreParCopias).Value = "ORIGINAL"
        End If
    End Sub
    ''' <summary>
    ''' Used per page: the total pages are split evenly among the chosen copies. Example: 6 pages
    ''' with three copies gives 2 pages each, so pages 1–2 are ORIGINAL, 3–4 DUPLICADO and 5–6
    ''' TRIPLICADO.
    ''' </summary>
    Public Shared Function getTipoCopia(PageCount As Object, PageNumber As Object, lstCopias As Object) As String
        Dim cantCopias As Integer = CInt(PageCount)
        Dim paginaNro As Integer = CInt(PageNumber)

        Dim lstC As New List(Of String)
        For Each item In lstCopias
            lstC.Add(item.ToString)
        Next
        ' Sorts the chosen copies by the same rank as the data rows, so a selection of TRIPLICADO
        ' and ORIGINAL still gives ORIGINAL first.
        lstC = lstC.Select(Function(c) New With {c, .nroOrden = If(c = "ORIGINAL", 1, If(c = "DUPLICADO", 2, 3))}).OrderBy(Function(a) a.nroOrden).Select(Function(a) a.c).ToList

        ' Double division keeps the block size; an empty copies list would divide by zero.
        Dim vueltas As Double = CDbl(cantCopias) / lstC.Count

        If paginaNro <= vueltas Then
            Return lstC.Item(0)
        ElseIf paginaNro <= vueltas * 2 Then
            Return lstC.Item(1)
        Else
            ' A third block is mapped only when three copies are chosen.
            If lstC.Count = 3 Then
                Return lstC.Item(2)
            End If
        End If
    End Function
    ''' <summary>
    ''' Returns the page within the current copy's block. Example: 6 pages and three copies gives
    ''' blocks of 2; page 3 is in the second block, so 3 − 2 = 1 gives "Pagina 1 de 2".
    ''' </summary>
    Public Shared Function getNroCopia(PageCount As Object, PageNumber As Object, lstCopias As Object) As String

        Dim cantCopias As Integer = CInt(PageCount)
        Dim paginaNro As Integer = CInt(PageNumber)

        Dim lstC As New List(Of String)
        For Each item In lstCopias
            lstC.Add(item.ToString)
        Next
        lstC = lstC.Select(Function(c) New With {c, .nroOrden = If(c = "ORIGINAL", 1, If(c = "DUPLICADO", 2, 3))}).OrderBy(Function(a) a.nroOrden).Select(Function(a) a.c).ToList

        Dim vueltas As Double = CDbl(cantCopias) / lstC.Count

        If paginaNro <= vueltas Then
            ' A block of exactly one page always reads "Pagina 1 de 1".
            If vueltas = 1 Then
                Return "Pagina 1 de 1"
            Else
                Return "Pagina " & String.Format("{0}", paginaNro) & " de " & String.Format("{0}", vueltas)
            End If
        ElseIf paginaNro <= vueltas * 2 Then
            If vueltas = 1 Then
                Return "Pagina 1 de 1"
            Else
                ' Subtracting one block width turns the overall page into its position inside the
                ' second copy.
                Return "Pagina " & String.Format("{0}", paginaNro - vueltas) & " de " & String.Format("{0}", vueltas)
            End If
        Else
            If lstC.Count = 3 Then
                If vueltas = 1 Then
                    Return "Pagina 1 de 1"
                Else
                    Return "Pagina " & String.Format("{0}", paginaNro - vueltas * 2) & " de " & String.Format("{0}", vueltas)
                End If
            End If
        End If
    End Function

    'Cada empresa puede ajustar los márgenes para imprimir las facturas electrónicas
    Private Sub AplicarMargenesConfigurables()
        ' Margins are read in millimetres from configuration and passed in left, right, top,
        ' bottom order.
        Dim margenes As cfg_Configuracion.MargenesHoja = cfg_Configuracion.Param_MARGENES_MM_FE
        Me.PageSettings.Margins = New MarginsU(Unit.Mm(margenes.Izquierdo), Unit.Mm(margenes.Derecho), Unit.Mm(margenes.Superior), Unit.Mm(margenes.Inferior))
    End Sub

End Class
