''' <summary>
''' The plain layout of the subreports that src/ names and lacks: one bold label a column in the report
''' header (lbl1, lbl2, ...), one text box a column in the detail (txt1, txt2, ...), the rows of a list.
''' </summary>
Public Class RptSubListado(Of T)
    Inherits Telerik.Reporting.Report
    Friend WithEvents ReportHeaderSection1 As New Telerik.Reporting.ReportHeaderSection With {.Name = "ReportHeaderSection1"}
    Friend WithEvents detail As New Telerik.Reporting.DetailSection With {.Name = "detail"}

    ''' <summary>Each column is its label and its value ("=field"), AnchoColumna cm wide.</summary>
    Public Sub New(ByVal Nombre As String, ByVal AnchoColumna As Double, ByVal ParamArray Columnas()() As String)
        For i = 0 To Columnas.Length - 1
            Dim Lugar As New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(i * AnchoColumna), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
            Dim Tamano As New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(AnchoColumna), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Dim lbl As New Telerik.Reporting.TextBox With {.Name = "lbl" & (i + 1), .Location = Lugar, .Size = Tamano, .Value = Columnas(i)(0)}
            lbl.Style.Font.Bold = True
            ReportHeaderSection1.Items.Add(lbl)
            detail.Items.Add(New Telerik.Reporting.TextBox With {.Name = "txt" & (i + 1), .Location = Lugar, .Size = Tamano, .Value = Columnas(i)(1)})
        Next
        ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Items.AddRange(New Telerik.Reporting.ReportItemBase() {ReportHeaderSection1, detail})
        Name = Nombre
        Width = Telerik.Reporting.Drawing.Unit.Cm(Math.Round(Columnas.Length * AnchoColumna, 2))
    End Sub

    Public Sub CargarDatos(ByVal lst As List(Of T))
        Me.DataSource = lst
    End Sub
End Class
