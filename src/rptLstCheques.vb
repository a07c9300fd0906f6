''' <summary>Subreport: the cheques of a supplier payment (rptPagoProveedores).</summary>
Public Class rptLstCheques
    Inherits RptSubListado(Of modEntities.cheque)

    Public Sub New()
        MyBase.New("rptLstCheques", 2.5R, {"Nro", "=nro_cheque"}, {"Banco", "=v_Banco"}, {"Vencimiento", "=vencimiento"}, {"Importe", "=importe"})
    End Sub
End Class
