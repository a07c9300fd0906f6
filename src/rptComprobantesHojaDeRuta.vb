' Fills a Telerik report for one route sheet (hoja_ruta). CargarDatos writes the header boxes,
' then projects each of the sheet's comprobantes into a row for Crosstab1, sorted by zone and then
' by remito number. For a liquidated sheet it also binds Crosstab3 to remito rows, and binds
' Crosstab2 to the distinct marked invoices that CargarFacturasEnCtaCte collects.
' CargarFacturasEnCtaCte reads the HojaDeRuta field that CargarDatos stores, and it fills
' lstFacturasEnCtaCte, which CargarDatos then reads. CargarDatos sets Crosstab2 and Crosstab3
' visible only when it binds them to rows.
Imports modEntities
Partial Public Class rptComprobantesHojaDeRuta
    Inherits Telerik.Reporting.Report

    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents txtNroHojaDeRuta As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaDeDespacho As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaImpresion As Telerik.Reporting.TextBox
    Friend WithEvents txtChofer As Telerik.Reporting.TextBox
    Friend WithEvents txtVehiculo As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Crosstab1 is bound for every sheet; Crosstab2 and Crosstab3 are bound and made visible only
    ''' inside the liquidated branch of CargarDatos.
    ''' </summary>
    Friend WithEvents Crosstab2 As Telerik.Reporting.Crosstab
    Friend WithEvents Crosstab1 As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox77 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox74 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox75 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox82 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox91 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox83 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox84 As Telerik.Reporting.TextBox
    Friend WithEvents Crosstab3 As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox85 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox97 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox93 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox99 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox92 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox95 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox109 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox96 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox81 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox98 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox94 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox100 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox102 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox103 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox105 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox107 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox108 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox111 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox101 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox104 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox106 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox110 As Telerik.Reporting.TextBox

    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Stays Nothing until CargarFacturasEnCtaCte runs, which happens only for a liquidated sheet.
    ''' </summary>
    Private lstFacturasEnCtaCte As List(Of factura)
    ''' <summary>
    ''' Kept so CargarFacturasEnCtaCte can walk the same comprobantes; the CargarDatos parameter has
    ''' the same name, so the field is reached through Me.
    ''' </summary>
    Dim HojaDeRuta As hoja_ruta
    Public Sub CargarDatos(HojaDeRuta As hoja_ruta)
        ' Only liquidated sheets change the title; otherwise txtTitulo keeps whatever value it
        ' already had.
        If HojaDeRuta.v_liquidada Then
            txtTitulo.Value = "Liquidación de Hoja de Ruta"
        End If
        ' Must be stored before CargarFacturasEnCtaCte is called below, because that method reads
        ' this field rather than taking a parameter.
        Me.HojaDeRuta = HojaDeRuta
        txtNroHojaDeRuta.Value = HojaDeRuta.nro
        txtFechaDeDespacho.Value = HojaDeRuta.v_fechaDespachada
        txtFechaImpresion.Value = ClsVariablesSesion.Instancia.FechaHora
        ' Chofer is cast to entidad to reach ApeyNom.
        txtChofer.Value = CType(HojaDeRuta.Chofer, entidad).ApeyNom
        txtVehiculo.Value = HojaDeRuta.Vehiculo.descripcion
        ' Builds one anonymous row per comprobante. hrc.Factura is read only when factura_id is
        ' positive; otherwise the row gets factura_id 0, an empty nro_factura and a MontoACobrar
        ' of 0. For example, factura_id 12 on an invoice that is not marked still gives a
        ' nro_factura, but getMontoACobrar returns 0.
        Dim Datos = From hrc In HojaDeRuta.lstHojaRutaComprobante
                    Select New With {
                           .zona_id = hrc.Cliente_sucursal.zona_id,
                           .zona = hrc.Cliente_sucursal.vZonaNombre,
                           .hoja_ruta_comprobante_id = hrc.id,
                           .comprobante = hrc.Remito.num_remito,
                           .cliente = hrc.Remito.EntidadDestino.ApeyNom,
                           .destino = hrc.v_DestinoYObservaciones & " " & hrc.v_Telefonos,
                           .factura_id = If(hrc.factura_id > 0, hrc.factura_id, 0),
                           .nro_factura = If(hrc.factura_id > 0, hrc.Factura.nro_factura, ""),
                           .MontoACobrar = If(hrc.factura_id > 0, getMontoACobrar(hrc.Factura), 0)}
        ' Sorts by zone name, then by num_remito. Rows (zone "B", remito 2) and (zone "A", remito
        ' 9) come out with "A" first.
        Crosstab1.DataSource = Datos.OrderBy(Function(a) a.zona).ThenBy(Function(a) a.comprobante)

        If HojaDeRuta.v_liquidada Then
            ' Has no filter, so it yields one row per comprobante, ordered by the origin branch
            ' name. The query is deferred, so it is enumerated both by Count and by the crosstab.
            Dim DatosComprobantesEntregadosAfuera = (From HRC In HojaDeRuta.lstHojaRutaComprobante
                                                     Select New With {
                                                                    .sucursal_origen_id = HRC.Remito.sucursal_origen_id,
                                                                    .v_SucursalEmpresaOrigen = HRC.Remito.v_SucursalEmpresaOrigen,
                                                                    .remito_id = HRC.remito_id,
                                                                    .num_remito = HRC.Remito.num_remito,
                                                                    .v_NroOrdenEntrega = HRC.Remito.v_NroOrdenEntrega,
                                                                    .v_EntidadDestino_AyN = HRC.Remito.v_EntidadDestino_AyN}).OrderBy(Function(a) a.v_SucursalEmpresaOrigen)
            ' Is true whenever the sheet has at least one comprobante.
            If DatosComprobantesEntregadosAfuera.Count > 0 Then
                Crosstab3.DataSource = DatosComprobantesEntregadosAfuera
                Crosstab3.Visible = True
            End If

            'MUESTRA LAS FACTURAS QUE QUEDARON EN CTA CTE
            CargarFacturasEnCtaCte()
            ' The list exists at this point because CargarFacturasEnCtaCte, called just above,
            ' creates it.
            If lstFacturasEnCtaCte.Count > 0 Then
                Dim Datos2 = From f As factura In lstFacturasEnCtaCte
                             Select New With {
                             .sucursal_id = f.sucursal_id,
                             .v_SucursalNombreSimple = f.v_SucursalNombreSimple,
                             .factura_id = f.id,
                             .nro_factura = f.nro_factura,
                             .v_NroDeOrdenDeEntrega = f.v_NroDeOrdenDeEntrega,
                             .ApeyNom = f.Cliente.ApeyNom,
                             .observacion = f.observacion,
                             .v_TotalEnCtaCte = f.v_TotalEnCtaCte}
                ' Sorts by branch name and then by client name. ToList fixes the rows before they
                ' are bound.
                Crosstab2.DataSource = Datos2.OrderBy(Function(a) a.v_SucursalNombreSimple).ThenBy(Function(a) a.ApeyNom).ToList
                Crosstab2.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns the invoice's v_TotalEnCtaCte only when its id is positive and it is marcado, and 0
    ''' otherwise. For example, id 15 with marcado False gives 0, and id 15 with marcado True gives
    ''' its v_TotalEnCtaCte.
    ''' </summary>
    Private Function getMontoACobrar(Factura As factura) As Decimal
        getMontoACobrar = 0
        If Factura.id > 0 Then
            If Factura.marcado Then
                getMontoACobrar = Factura.v_TotalEnCtaCte
            End If
        End If
    End Function
    ''' <summary>
    ''' Replaces the list on each call, then adds each marked invoice found on the sheet's
    ''' comprobantes. Find compares ids so an invoice is added once: two comprobantes that both
    ''' carry factura_id 7 produce a single entry, in the order it is first seen.
    ''' </summary>
    Private Sub CargarFacturasEnCtaCte()
        lstFacturasEnCtaCte = New List(Of factura)
        For Each HRC In HojaDeRuta.lstHojaRutaComprobante
            If HRC.factura_id > 0 Then
                If HRC.Factura.marcado Then
                    If lstFacturasEnCtaCte.Find(Function(f) f.id = HRC.factura_id) Is Nothing Then
                        lstFacturasEnCtaCte.Add(HRC.Factura)
                    End If
                End If
            End If
        Next
    End Sub

End Class
