' Fills a Telerik report with a batch of payment receipts. CargarDatos stores the receipt list and
' print options in fields, sets the header and footer, then builds a Collection of
' FilaReciboMasivo rows as the report's DataSource: any blank rows first, then one row per
' receipt. The ItemDataBinding handler calls CargarDatos again with those stored fields and the
' DiasCarencia value from the report run. This means the data must be loaded once beforehand, and
' binding rebuilds the header, the rows and the box visibility.
Imports modEntities
Imports modFunciones

Partial Public Class rptRecibosMasivosSyribex

    ''' <summary>
    ''' Starts as an empty list, so a binding run before any load produces only the optional blank
    ''' rows.
    ''' </summary>
    Private lstRecibos As New List(Of recibo)

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' These four options are kept so the ItemDataBinding handler can repeat the same load.
    ''' </summary>
    Private espaciosBlanco As Integer
    Private conLogoEmpresa As Boolean
    Private mostrarObser As Boolean
    Private ReciboDirecto As Boolean
    Sub CargarDatos(lstRec As List(Of recibo), espaciosEnBlanco As Integer, Optional LogoEmpresa As Boolean = False, Optional mostrarObserv As Boolean = False, Optional esReciboDirecto As Boolean = False, Optional diasCarencia As Integer = 0)
        lstRecibos = lstRec
        espaciosBlanco = espaciosEnBlanco
        conLogoEmpresa = LogoEmpresa
        mostrarObser = mostrarObserv
        ReciboDirecto = esReciboDirecto
        ' The parameter is only hidden here, so its value is still read and passed on at binding
        ' time.
        If Not ReciboDirecto Then
            CType(Me.ReportParameters.Item("DiasCarencia"), Telerik.Reporting.ReportParameter).Visible = False
        End If
        If conLogoEmpresa Then
            ' The header combines the session branch's stored image and its contact data with the
            ' session company's CUIT.
            Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
            Me.txtInfoEmpresa.Value = ClsVariablesSesion.Instancia.Sucursal.direccion
            Me.txtInfoEmpresa.Value += " Tel. " & ClsVariablesSesion.Instancia.Sucursal.telefono
            Me.txtInfoEmpresa.Value += " Atención las 24hs." & vbNewLine
            Me.txtInfoEmpresa.Value += ClsVariablesSesion.Instancia.Sucursal.Entidad.vProvincia
            Me.txtInfoEmpresa.Value += " E-mail " & ClsVariablesSesion.Instancia.Sucursal.Entidad.v_FirstMail
            Me.txtInfoEmpresa.Value += " CUIT " & ClsVariablesSesion.Instancia.Empresa.cuit

        Else
            'Para imprimir recibos en blanco
            Me.picLogoEmpresa.Value = My.Resources.Resources.vacio
            ' With no logo, the info box is also cleared, which leaves the header empty.
            Me.txtInfoEmpresa.Value = ""
        End If

        'Leyenda al pie de Recibo
        If ReciboDirecto Then
            Dim vLeyendaRecibo = cfg_Configuracion.Param_LEYENDA_PIE_RECIBO
            If Not String.IsNullOrWhiteSpace(vLeyendaRecibo) Then
                Me.txtLeyenda.Visible = True
                Me.txtLeyenda.Value = vLeyendaRecibo
            End If
        End If

        Dim coleccionList As New Microsoft.VisualBasic.Collection
        ' Blank rows go in before the receipts and push them down. For example, 2 adds two empty
        ' rows, so the first receipt prints in the third slot. Values of 0 and 4 add no rows.
        If espaciosBlanco <> 0 AndAlso espaciosBlanco <> 4 Then
            For index = 1 To espaciosBlanco
                Dim objLinea = New FilaReciboMasivo(Of String, String, String, String, String, String, String, String, String, String, String, String, String, String)("", "", "", "", "", "", "", "", "", "", "", "", "", "")
                coleccionList.Add(objLinea)
            Next
        End If

        Dim vMsjCarencia As String = ""
        If ReciboDirecto Then
            ' The message is used only for direct receipts with a nonzero count, and every row
            ' gets the same text. For example, 30 gives "*30 días de carencia a partir de la
            ' fecha".
            If diasCarencia <> 0 Then
                vMsjCarencia = String.Format("*{0} días de carencia a partir de la fecha", diasCarencia)
            End If
        End If
        For Each recStd In lstRecibos
            Dim vAdherentesStr As String = ""
            ' Above ten contract entities, only ten are named and the rest are counted. For
            ' example, 13 entities print ten names and "(Faltan listar 3 adherentes)".
            If recStd.vContrato.lstContratoEntidad.Count > 10 Then
                vAdherentesStr = String.Format("{0} {1} (Faltan listar {2} adherentes)", recStd.vContrato.vEntidadesSinTitularStr(10), vbNewLine, recStd.vContrato.lstContratoEntidad.Count - 10)
            Else
                ' A contract id of 0 is treated as no contract, so the adherent text stays empty.
                ' The service and contract number fields below follow the same rule.
                vAdherentesStr = If(recStd.vContrato.id <> 0, recStd.vContrato.vEntidadesSinTitularStr, "")
            End If

            'Datos para imprimir recibo
            Dim ApeYNomStr As String = String.Format("{0}", CType(recStd.Cliente, entidad).ApeyNomDireccLocalidadTel)
            ' The first line with factura_id > 0 gives the zone through its client branch.
            ' No such line, or a zona_id of 0 or less, prints "-".
            Dim lineaFactura = recStd.lst_ReciboLinea.Find(Function(x) x.factura_id > 0)
            Dim ZonaStr As String = String.Format("{0}", If(lineaFactura Is Nothing OrElse lineaFactura.Factura.ClienteSucursal.zona_id <= 0, "-", lineaFactura.Factura.ClienteSucursal.vZonaNombre))
            Dim NroAfiliadoStr As String = String.Format("{0}", recStd.Cliente.legajo)
            Dim NroReciboStr As String = String.Format("{0}", recStd.nro_recibo)

            Dim TipoServicioStr As String = String.Format("{0}", If(recStd.vContrato.id <> 0, recStd.vContrato.vServiciosStr, ""))
            Dim NroContratoStr As String = String.Format("{0}", If(recStd.vContrato.id <> 0, recStd.vContrato.numero, ""))
            ' The total is rounded to two decimals before the default conversion to text.
            Dim PrecioStr As String = String.Format("{0}", Math.Round(recStd.v_total, 2))
            Dim MesPagoStr As String = String.Format("{0}", recStd.vMesesCobrados)
            Dim CobradorStr As String = String.Format("{0}", recStd.Usuario.usuario)
            Dim AdherentesStr As String = String.Format("{0}", vAdherentesStr)

            Dim ObservaionesStr As String = String.Format("Observaciones: {0}", recStd.observaciones)
            Dim FechaPagoStr As String = String.Format("{0}", Format(recStd.fechahora, "dd/MM/yyyy"))

            ' The argument order must match the row's fields bound by the report. The receipt
            ' number fills both the 4th and the 11th positions.
            Dim objLinea = New FilaReciboMasivo(Of String, String, String, String, String, String, String, String, String, String, String, String, String, String)(ApeYNomStr, ZonaStr, NroAfiliadoStr, NroReciboStr,
                                                            TipoServicioStr, NroContratoStr, PrecioStr, MesPagoStr, CobradorStr, AdherentesStr, NroReciboStr, ObservaionesStr, FechaPagoStr, vMsjCarencia)
            coleccionList.Add(objLinea)
        Next

        Me.DataSource = coleccionList

        Me.txtObserv.Visible = mostrarObser
        ' The barcode and the observation boxes switch together: exactly one of the two is shown.
        Me.txtCodBarRecibo.Visible = Not mostrarObser
        Me.txtFechaPago.Visible = mostrarObser
        Me.txtFechaPagoInf.Visible = mostrarObser

        Me.txtFechaPago2.Visible = mostrarObser
        Me.txtFechaPagoInfo2.Visible = mostrarObser
    End Sub

    Private Sub rptRecibosMasivosSyribex_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        ' The value comes from the processing report's runtime parameters, not from the definition
        ' hidden in CargarDatos.
        Dim auxDiasCarencia = CType(sender, Telerik.Reporting.Processing.Report).Parameters("DiasCarencia").Value
        CargarDatos(lstRecibos, espaciosBlanco, conLogoEmpresa, mostrarObser, ReciboDirecto, CInt(auxDiasCarencia))
    End Sub
End Class
