Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class rptHojaComprobantes
    Inherits Telerik.Reporting.Report

    Private Shared Function getTextoSaldoCliente(dicTotal As Dictionary(Of Integer, Decimal), dicVencido As Dictionary(Of Integer, Decimal), entidadId As Integer) As String
        If dicTotal Is Nothing OrElse dicTotal.Count = 0 Then Return ""

        Dim saldo As Decimal = 0
        Dim venc As Decimal = 0
        dicTotal.TryGetValue(entidadId, saldo)
        If dicVencido IsNot Nothing Then dicVencido.TryGetValue(entidadId, venc)

        Return String.Format("Saldo anterior (no incluye esta hoja): {0:C2}     Vencido: {1:C2}", saldo, venc)
    End Function

#Region "SALDO CLIENTE - PIE"

    Private Sub AgregarPieDeSaldoPorCliente()
        Dim txtSaldo As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        txtSaldo.Name = "txtSaldoCliente"
        txtSaldo.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(0), Unit.Cm(0.05))
        txtSaldo.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(14.4), Unit.Cm(0.45))
        txtSaldo.Style.Font.Name = "Courier New"
        txtSaldo.Style.Font.Size = Unit.Point(8)
        txtSaldo.Style.Font.Bold = True
        txtSaldo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        txtSaldo.Value = "=First(saldoTexto)"

        Dim txtLeyenda As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        txtLeyenda.Name = "txtSaldoClienteLeyenda"
        txtLeyenda.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(14.6), Unit.Cm(0.05))
        txtLeyenda.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(5.37), Unit.Cm(0.45))
        txtLeyenda.Style.Font.Name = "Courier New"
        txtLeyenda.Style.Font.Size = Unit.Point(7)
        txtLeyenda.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        txtLeyenda.Value = "=First(saldoLeyenda)"

        Dim gfSaldo As Telerik.Reporting.GroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        gfSaldo.Name = "GroupFooterSaldoCliente"
        gfSaldo.Height = Unit.Cm(0.55)
        gfSaldo.PageBreak = Telerik.Reporting.PageBreak.None
        gfSaldo.PrintOnEveryPage = False
        gfSaldo.Items.AddRange(New Telerik.Reporting.ReportItemBase() {txtSaldo, txtLeyenda})

        Dim grpSaldo As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        grpSaldo.Name = "grpSaldoCliente"
        grpSaldo.GroupFooter = gfSaldo
        grpSaldo.Groupings.Add(New Telerik.Reporting.Grouping("=entidad_id"))
        Me.Groups.Add(grpSaldo)
        Me.Items.Add(gfSaldo)
    End Sub

#End Region

End Class
