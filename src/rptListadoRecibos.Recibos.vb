' When the report binds its data, reads whether details are requested and builds the data source
' for the ctbRecibos table. Each row is one payment, taken from joining receipt lines, receipts,
' invoices, payments, entities and clients. The lists lst, lstReciboLinea, lstRecibos,
' lstPagosRecibos, lstEnti and lstClientes must be filled before binding starts. A small nested
' class pairs a Boolean with a text value.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports Telerik.Reporting.Processing
Imports modEntidad
Imports modEntities

Partial Public Class rptListadoRecibos
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' The sender is the processing instance of the report, which holds the runtime parameter
    ''' values rather than their definitions.
    ''' </summary>
    Private Sub rptListadoRecibos_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        Dim processingReport = DirectCast(sender, Telerik.Reporting.Processing.Report)
        ' The flag is stored so the query below can copy it into every row as the mostrarDetalles
        ' column.
        mostrarDetalles = CBool(processingReport.Parameters("parVerDetalles").Value)

        ' When lst has no invoices, the DataSource is left as it was and no query runs.
        If lst.Count > 0 Then
            ' The joins are inner joins, so a receipt line with no matching receipt, invoice,
            ' payment, entity or client is dropped. Grouping by payment id keeps only the first
            ' joined row of each payment. For example, a receipt with lines A and B and one
            ' payment P joins as A-P and B-P, and the group for P shows only A's invoice and
            ' importe. PagoRetencion holds the retention date and number on two lines when its id
            ' is above zero, and an empty string otherwise.
            ctbRecibos.DataSource = (From rl In lstReciboLinea
                                           Join re In lstRecibos On rl.recibo_id Equals re.id
                                           Join f In lst On rl.factura_id Equals f.id
                                           Join p In lstPagosRecibos On rl.recibo_id Equals p.recibo_id
                                           Join ent In lstEnti On f.entidad_id Equals ent.id
                                           Join c In lstClientes On ent.id Equals c.entidad_id
                                           Group By p.id Into Group
                                           Select New With {Group.First.f.pto_vta_id,
                                                            Key .Num = Group.First.re.nro_recibo,
                                                            Group.First.re.fechahora,
                                                            Group.First.rl.recibo_id,
                                                            Group.First.rl.id,
                                                            .nro_factura = Group.First.f.nro_factura,
                                                            .factura_id = Group.First.rl.factura_id,
                                                            .importe = Group.First.rl.importe,
                                                            .cliente_id = Group.First.f.entidad_id,
                                                            Group.First.f.Sucursal.empresa_id,
                                                            Group.First.f.Entidad.ApeyNom,
                                                            Group.First.f.Entidad.cuitOdni,
                                                            .cliente_categoria_id = Group.First.c.vPrimerCliCategoria.cliente_categoria_id,
                                                            Group.First.rl.descripcion,
                                                            Group.First.p.forma_pago_id,
                                                            Key .usuario_id = Group.First.re.usuario_id,
                                                            Key .vUsuarioNombre = Group.First.re.vUsuarioNombre,
                                                            Key .forma_pago = Group.First.p.Forma_pago.nombre,
                                                            Key .v_total = Group.First.f.v_TotalFactura,
                                                            .v_total_pago = Group.First.p.v_total,
                                                            .pagoRetencion_id = Group.First.p.PagoRetencion.id,
                                                            Key .PagoRetencion = If(Group.First.p.PagoRetencion.id > 0, Group.First.p.PagoRetencion.fecha & vbNewLine & Group.First.p.PagoRetencion.nro_retencion, ""),
                                                            Key .mostrarDetalles = mostrarDetalles,
                                                            Key .usuarioAlta_id = Group.First.f.usuario_id,
                                                            Key .usuarioAlta_nombre = Group.First.f.Usuario.AyN}).ToList()
        End If
    End Sub

    ''' <summary>
    ''' Holds a Boolean id with a text value, both set through the constructor.
    ''' </summary>
    Private Class Booleano
        Public Property id As Boolean
        Public Property valor As String

        Public Sub New(i As Boolean, val As String)
            id = i
            valor = val
        End Sub
    End Class
End Class
