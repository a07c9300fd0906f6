' Lays out a printable report with one embedded sub-report per order or, if there are no orders,
' one per invoice. CargarDatos must be called before rendering: it sets orientation and width,
' then adds SubReport items to the detail section. Each item is stacked below the previous one
' using a running top offset that starts at the designer-placed srIzq. In duplicate mode a second
' item, aligned with srDer and sharing the same sub-report, puts an identical copy beside each one
' on a landscape page.
Imports System.ComponentModel
Imports modEntities
Imports Telerik.Reporting.Drawing

Public Class rptPedidoDuplicado

    ''' <summary>
    ''' The lists and the duplicate flag keep what CargarDatos received. Nothing else in this class
    ''' reads them.
    ''' </summary>
    Private lstPed As List(Of modEntities.pedido)
    Private lstFact As List(Of modEntities.factura)
    Private PorDuplicado As Boolean

    Public Sub New()
        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Orders take precedence: invoices are laid out only when the order list is Nothing or empty.
    ''' If both are empty, no sub-reports are added and the report name is left unchanged.
    ''' </summary>
    Public Sub CargarDatos(ByVal lstPedido As List(Of modEntities.pedido), ByVal lstFactura As List(Of modEntities.factura), Optional ByVal duplicado As Boolean = True, Optional ByVal Reimprimiendo As Boolean = False)
        lstPed = lstPedido
        lstFact = lstFactura
        PorDuplicado = duplicado
        If PorDuplicado Then
            tbxSeparador.Visible = True
            ' The separator spans every document. With A4 the paper width is 21 cm, the height of
            ' a landscape page, so 3 documents give (21 - 0.8 - 0.8) * 3 = 58.2 cm. It counts the
            ' orders when there are any, as only they are printed then, else the invoices.
            tbxSeparador.Height = (Me.PageSettings.PaperSize.Width - Me.PageHeaderSection1.Height - Me.PageFooterSection1.Height) * If(lstPed IsNot Nothing AndAlso lstPed.Any, lstPed.Count, If(lstFact IsNot Nothing, lstFact.Count, 0))
            ' In landscape, 29.7 cm is the paper's long side, which leaves room for the two
            ' side-by-side copies.
            Me.PageSettings.Landscape = True
            Me.Width = New Telerik.Reporting.Drawing.Unit(29.7, Telerik.Reporting.Drawing.UnitType.Cm)
        Else
            tbxSeparador.Visible = False
            Me.PageSettings.Landscape = False
            Me.Width = New Telerik.Reporting.Drawing.Unit(21, Telerik.Reporting.Drawing.UnitType.Cm)
        End If

        ' Running vertical position; each added sub-report starts here and then advances it.
        Dim topExistente As Telerik.Reporting.Drawing.Unit = srIzq.Top
        If lstPed IsNot Nothing AndAlso lstPed.Any Then
            Me.Name = "Pedidos " & Format(ClsVariablesSesion.Instancia.FechaHora, "dd-MM-yyyy HH-mm") & "hs"
            For Each miPed As pedido In lstPed
                If lstPed.IndexOf(miPed) <> lstPed.Count - 1 Then
                    Me.detail.PageBreak = Telerik.Reporting.PageBreak.After
                Else
                    Me.detail.PageBreak = Telerik.Reporting.PageBreak.None
                End If
                Dim sr As New Telerik.Reporting.SubReport
                Me.detail.Items.Add(sr)
                'instantiate the InnerReport class
                'set the subreport properties
                sr.Size = srIzq.Size
                ' Height, Top and Left are overwritten below, so only the width is really kept
                ' from the srIzq template.
                sr.Location = srIzq.Location
                ' In landscape, the paper width is the page height, so each order fills one
                ' page-tall slot.
                sr.Height = Me.PageSettings.PaperSize.Width
                sr.Top = topExistente
                topExistente += sr.Height
                ' Each order gets its own instance, loaded with the order only, so it prints no
                ' invoice.
                Dim subPedido1 As New subReportePedidoPribeVex
                subPedido1.CargarDatos(miPed, Nothing, , Reimprimiendo)
                'assign the InnerReport definition
                sr.ReportSource = subPedido1
                If PorDuplicado Then
                    If lstPed.IndexOf(miPed) <> lstPed.Count - 1 Then
                        Me.detail.PageBreak = Telerik.Reporting.PageBreak.After
                    Else
                        Me.detail.PageBreak = Telerik.Reporting.PageBreak.None
                    End If
                    Dim srDup As New Telerik.Reporting.SubReport
                    Me.detail.Items.Add(srDup)
                    srDup.Size = srDer.Size
                    srDup.Location = srDer.Location
                    srDup.Height = sr.Height
                    srDup.Top = sr.Top
                    ' Both copies point to the same sub-report instance, so they always show
                    ' identical data.
                    srDup.ReportSource = subPedido1
                    ' With a copy on the right, the original shifts to 0.5 cm to make room.
                    ' Without one, it sits at 2 cm on the portrait page.
                    sr.Left = New Unit(0.5, UnitType.Cm)
                Else
                    sr.Left = New Unit(2, UnitType.Cm)
                End If
            Next
        ElseIf lstFact IsNot Nothing AndAlso lstFact.Any Then
            Me.Name = "Facturas " & Format(ClsVariablesSesion.Instancia.FechaHora, "dd-MM-yyyy HH-mm") & "hs"
            For Each miFact As factura In lstFact
                If lstFact.IndexOf(miFact) <> lstFact.Count - 1 Then
                    Me.detail.PageBreak = Telerik.Reporting.PageBreak.After
                Else
                    Me.detail.PageBreak = Telerik.Reporting.PageBreak.None
                End If
                Dim sr As New Telerik.Reporting.SubReport
                Me.detail.Items.Add(sr)
                'instantiate the InnerReport class
                'set the subreport properties
                sr.Size = srIzq.Size
                sr.Location = srIzq.Location
                ' Invoices keep the designer height of srIzq instead of a full page height.
                sr.Height = srIzq.Height
                sr.Top = topExistente
                ' The slot also adds srIzq.Top as a gap. With Top 0.5 cm and Height 10 cm, the
                ' invoices start at 0.5, 11 and 21.5 cm.
                topExistente += sr.Height + srIzq.Top
                Dim subFactura1 As New subReportePedidoPribeVex
                subFactura1.CargarDatos(Nothing, miFact, , Reimprimiendo)
                'assign the InnerReport definition
                sr.ReportSource = subFactura1
                If PorDuplicado Then
                    If lstFact.IndexOf(miFact) <> lstFact.Count - 1 Then
                        Me.detail.PageBreak = Telerik.Reporting.PageBreak.After
                    Else
                        Me.detail.PageBreak = Telerik.Reporting.PageBreak.None
                    End If
                    Dim srDup As New Telerik.Reporting.SubReport
                    Me.detail.Items.Add(srDup)
                    srDup.Size = srDer.Size
                    srDup.Location = srDer.Location
                    srDup.Height = sr.Height
                    srDup.Top = sr.Top
                    ' As with orders, the right-hand copy renders the same invoice instance as the
                    ' left one.
                    srDup.ReportSource = subFactura1
                    sr.Left = New Unit(0.5, UnitType.Cm)
                Else
                    sr.Left = New Unit(2, UnitType.Cm)
                End If
            Next
        End If
    End Sub

End Class
