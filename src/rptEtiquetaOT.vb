Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities

Partial Public Class rptEtiquetaOT
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Fills the label's text boxes from OT; both OT and its Cliente must be non-null.
    ''' </summary>
    Public Sub CargarDatos(OT As orden)
        With OT
            ' "g" formats short date and short time in the current culture.
            txtfechaOT.Value = .fecha_hora.ToString("g")
            txtNroOT.Value = .nro_orden
            txtCliente.Value = .Cliente.ApeyNom
        End With
    End Sub

End Class
