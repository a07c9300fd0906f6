' Builds a pre-printed invoice printout by stacking copies of another invoice report as subreports
' down the detail section. Each copy spans the page width, takes the height of the designer's
' SubReport1, and sits below the previous one through a running vertical offset. If the point of
' sale's "tipo_impresion" extra equals "ASUNCION", three copies of the Py variant are made;
' otherwise two of the standard variant. The constructor sets the shared session whose company
' name titles the report.
Option Compare Text

Imports modEntities
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class rptFacturaPreImpresoZenriLinBelvitix

    Public Sub New(VariableSesion As ClsVariablesSesion)
        InitializeComponent()
        ' Replaces the shared session instance, which both CargarDatos overloads read for the
        ' company name.
        ClsVariablesSesion.Instancia = VariableSesion
    End Sub


    Public Sub CargarDatos(ByVal Fc As factura)
        Me.Name = "Pre Impreso Factura " + ClsVariablesSesion.Instancia.Empresa.razonsocial.ToUpper
        Dim LstFc As New List(Of factura)
        LstFc.Add(Fc)
        ' Wraps the single invoice in a list so the layout logic lives only in the list overload.
        CargarDatos(LstFc)
    End Sub

    Public Sub CargarDatos(ByVal lstFc As List(Of factura))
        Me.Name = "Pre Impreso Factura " + ClsVariablesSesion.Instancia.Empresa.razonsocial.ToUpper
        Dim posY As New Unit(0, UnitType.Cm)
        Dim sizer As Unit = New Unit(0, UnitType.Cm)
        ' Every copy reuses this height. With 9 cm, an invoice's copies sit at 0 and 9 cm, plus 18
        ' cm in the ASUNCION case.
        sizer = SubReport1.Size.Height

        ' Clearing the detail section keeps repeated calls from stacking new copies on earlier
        ' ones.
        detail.Items.Clear()
        For Each Fc As factura In lstFc
            Dim SubR As New SubReport
            SubR.Width = Report.PageSettings.PaperSize.Width
            SubR.Height = sizer
            SubR.Location = New Telerik.Reporting.Drawing.PointU(New Unit(0, UnitType.Cm), posY)

            posY += sizer

            Dim subC As New SubReport
            subC.Width = Report.PageSettings.PaperSize.Width
            subC.Height = sizer
            subC.Location = New Telerik.Reporting.Drawing.PointU(New Unit(0), posY)

            Dim subT As New SubReport

            If Fc.Pto_vta.getAdicional("tipo_impresion") = "ASUNCION" Then
                posY += sizer
                subT.Width = Report.PageSettings.PaperSize.Width
                subT.Height = sizer
                subT.Location = New Telerik.Reporting.Drawing.PointU(New Unit(0), posY)

                Dim rptR As New rptFacturaPreImpresoBelvitixPy
                Dim rptC As New rptFacturaPreImpresoBelvitixPy
                Dim rptT As New rptFacturaPreImpresoBelvitixPy
                rptR.CargarDatos(Fc)
                SubR.ReportSource = rptR
                detail.Items.Add(SubR)
                rptC.CargarDatos(Fc)
                subC.ReportSource = rptC
                detail.Items.Add(subC)
                If Not rptT Is Nothing Then
                    rptT.CargarDatos(Fc)
                    subT.ReportSource = rptT
                    detail.Items.Add(subT)
                End If
            Else


                Dim rptR As New rptFacturaPreImpresoBelvitix
                Dim rptC As New rptFacturaPreImpresoBelvitix
                Dim rptT = Nothing
                rptR.CargarDatos(Fc)
                SubR.ReportSource = rptR
                detail.Items.Add(SubR)
                rptC.CargarDatos(Fc)
                subC.ReportSource = rptC
                detail.Items.Add(subC)
                If Not rptT Is Nothing Then
                    rptT.CargarDatos(Fc)
                    subT.ReportSource = rptT
                    detail.Items.Add(subT)
                End If

            End If

            ' Moves past the last copy, so with 9 cm the next invoice starts at 18 cm, or at 27 cm
            ' after three copies.
            posY += sizer
        Next
    End Sub
End Class
