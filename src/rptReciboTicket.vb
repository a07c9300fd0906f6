' Fills a ticket-style receipt report from a receipt entity, combined with the session's company
' and branch data. CargarDatos must be called after construction and before the report is
' rendered. It sets the report name and the header, date and customer text boxes, binds the line
' and payment tables, and writes the total in words and in figures.
Option Compare Text

Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modFunciones
Imports modEntities

Public Class rptReciboTicket
    Sub New()
        Me.InitializeComponent()
    End Sub

    Public Sub CargarDatos(ByVal Recibo As modEntities.recibo)
        Dim propietario As String = String.Format("{0} {1}", Recibo.Cliente.apellido, Recibo.Cliente.nombre)
        ' The report name joins the receipt number and the customer's name, with the characters
        ' Windows forbids in file names removed, so the name can serve as a file name.
        Me.Name = String.Format("Rec {0} {1}", Recibo.nro_recibo, FuncUtiles.SinCaracteresInvalidos(propietario, """\/:*?<>|"))

        Me.txtRazonSocial.Value = String.Format("{0}", ClsVariablesSesion.Instancia.Empresa.razonsocial.ToUpper)
        Me.txtNroCuit.Value = String.Format("{0}", ClsVariablesSesion.Instancia.Empresa.cuit)
        Me.txtCodLocacidadSuc.Value = String.Format("{0} - {1} - {2}",
            ClsVariablesSesion.Instancia.Sucursal.Localidad.cp,
            ClsVariablesSesion.Instancia.Sucursal.Localidad.nombre,
            ClsVariablesSesion.Instancia.Sucursal.Localidad.v_provincia)
        Me.txtMarcaEmpresa.Value = String.Format("{0}", ClsVariablesSesion.Instancia.Empresa.marca.ToUpper)
        Me.txtCopiaComprobante.Value = "ORIGINAL"

        Me.txtNroRecibo.Value = String.Format("NRO: {0}", Recibo.nro_recibo)
        Me.txtFecha.Value = String.Format("FECHA: {0:d}", Recibo.fechahora)

        Dim hora As String
        Dim fechahora As Date
        fechahora = Recibo.fechahora
        hora = fechahora.ToString("HH:mm")
        ' A time of exactly midnight is taken to mean the receipt carries no time, so the hour
        ' comes from the related process timestamp instead; for example, a receipt stamped 00:00
        ' shows the process's 14:30.
        If (hora = "00:00" OrElse hora = "0:00") Then
            fechahora = Recibo.Proceso.fechahora
            hora = fechahora.ToString("HH:mm")
        End If

        Me.txtHora.Value = String.Format("HORA: {0}", hora)

        With Recibo.Cliente
            Me.txtNombreCliente.Value = String.Format("Sr/a: {0} {1}", .apellido.ToUpper, .nombre.ToUpper)
            Me.txtLegajo.Value = String.Format("({0})", .legajo)
            Me.txtDireccionCliente.Value = String.Format("{0}", .domicilio)
            Me.txtLocalidad.Value = String.Format("{0}", .Localidad.nombre)
            Me.txtCodPostalCliente.Value = String.Format("{0}", .Localidad.cp)
        End With

        ' A configuration flag chooses between the grouped lines and the raw line list; both feed
        ' the same table.
        If (cfg_Configuracion.Param_RECIBO_FORMATO_AGRUPADO) Then
            Me.ctbLineas.DataSource = Recibo.getLineasAgrupadas
        Else
            Me.ctbLineas.DataSource = Recibo.lst_ReciboLinea
        End If

        ' The comma is replaced with a dot so that a comma-decimal culture's "1234,50" reaches
        ' Numero2Letras as "1234.50".
        Me.txtImporteLetras.Value = String.Format("SON: {0}", FuncUtiles.Numero2Letras(Recibo.v_total.ToString.Replace(",", ".")).ToUpper)

        ' Each payment becomes a row of id, a "TOTAL <payment method>" label and the amount in
        ' pesos; the query runs only when enumerated.
        Me.ctbPagos.DataSource = From p In Recibo.lst_Pago
                                 Select New FilaPagoRecibo(Of Integer, String, Decimal)(
                                     p.id,
                                     String.Format("TOTAL {0}", p.Forma_pago.nombre),
                                     p.ImportePesos)

        Dim linea = ""
        ' The total is formatted as currency with two decimals in the current culture.
        linea += String.Format("{0}", String.Format("{0:C2}", Recibo.v_total))
        Me.txtImporteTotal.Value = linea
    End Sub
End Class
