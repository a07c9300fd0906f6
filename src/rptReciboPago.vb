' Fills a printed payment receipt for an expense, using the session's branch and company data for
' the header and the expense's lines as the report rows.
Imports modEntities.ClsVariablesSesion
Imports modFunciones.FuncUtiles
Public Class rptReciboPago

    Public Sub New(ClsVarSes As modEntities.ClsVariablesSesion)
        InitializeComponent()
        Instancia = ClsVarSes
    End Sub

    Public Sub ReportePagoProveedores(Gasto As modEntities.gasto)
        picLogoEmpresa.Value = Bytes2Image(Instancia.Sucursal.pic_header_reporte)
        ' Decimal commas in the total become points before the amount is written out in words.
        txtRecibiConcepto.Value = "Recibi de " & Instancia.Empresa.marca & "  la cantidad de pesos: " & Numero2Letras(Gasto.v_Total.ToString.Replace(",", ".")) & vbNewLine
        txtRecibiConcepto.Value += " en concepto de " & Gasto.descripcion
        txtSucursal.Value = CerosAIzq(Instancia.Sucursal.nro, 4, "0", True)
        ' The expense needs at least one payment order line, since First throws on an empty list.
        txtNroPago.Value = CerosAIzq(Gasto.lst_OrdenPagoLinea.First.Orden_pago.nro_orden, 8, "0", True)
        txtFecha.Value = Gasto.fecha.Date
        txtFecha.Format = "{0:d}"
        Me.DataSource = Gasto.lst_GastoLinea
        txtTotal.Value = Gasto.v_Total
        txtTotal.Format = "{0:C2}"
    End Sub

End Class
