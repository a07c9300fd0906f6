Imports modEntities
Imports modFunciones
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class rptReciboCobro
    Inherits Telerik.Reporting.Report

    'Por el momento no lo implementare asi, porque el dataset no permite una referencia de este tipo. Pero la logica de fondo implementare sobre lista.

    Public Sub New()

        InitializeComponent()
    End Sub
    Public Sub New(ClsVarSes As ClsVariablesSesion)

        InitializeComponent()
        ' ReportePagoProveedores reads the logo from this shared session instance.
        ClsVariablesSesion.Instancia = ClsVarSes
        'Add any initialization after InitializeComponent().

    End Sub

    Public Sub ReportePagoProveedores(Recibo As recibo)
        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        'Sustituye la imagen de dentro del reporte por la de POS_Sucursal
        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        ' Commas become dots before the total is written out in words.
        Me.txtRecibiConcepto.Value = "Recibi de " & Recibo.Cliente.AyN & "  la cantidad de pesos: " & FuncUtiles.Numero2Letras(Recibo.v_total.ToString.Replace(",", ".")) & vbCrLf
        ' Observaciones is read directly, so it must not be Nothing.
        If Recibo.observaciones.Length > 0 Then
            Me.txtRecibiConcepto.Value += "En concepto de: " & Recibo.observaciones
        End If
        Me.txtNroPago.Value = Recibo.nro_recibo
        Me.txtFecha.Value = String.Format("{0:d}", Recibo.fechahora.Date)
        Dim lstFacturas = New List(Of Object)

        For Each ReciboLinea In Recibo.lst_ReciboLinea
            If ReciboLinea.factura_id > 0 Then
                ' The property names cant, descripcion and importe must match the detail
                ' expressions =cant, =descripcion and =importe.
                lstFacturas.AddRange(ReciboLinea.Factura.lst_FacturaLinea.Select(Function(fl) New With {Key .cant = fl.cantidad, Key .descripcion = fl.descripcion, Key .importe = fl.PrecioPeso}))
            End If
        Next

        ' Account lines without an invoice go after all invoice items, each counted as quantity 1.
        lstFacturas.AddRange(Recibo.lst_ReciboLinea.Where(Function(rl) rl.factura_id = 0).Select(Function(rl) New With {Key .cant = 1, Key .descripcion = rl.vDescripcionCuenta, Key .importe = rl.importe}))

        Me.DataSource = lstFacturas

        Me.txtTotal.Value = String.Format("{0:C2}", Recibo.v_total)

    End Sub

End Class
