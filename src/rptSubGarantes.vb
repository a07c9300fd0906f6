' Builds the detail section of a report as a vertical stack of person sub-reports. The holder's
' block comes first, then one block per guarantor in list order. If fewer than two guarantors are
' given, blank guarantor blocks are added to make two. Each block is a rptSubSeccionDatosGarante
' instance filled through its CargarDatos and shown through an InstanceReportSource. Blocks are 15
' × 3 cm, and a running vertical offset places each one directly below the previous block.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities

Partial Public Class rptSubGarantes

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub CargarDatos(Cliente As cliente, lstGarantes As List(Of entidad))
        ProcesarConsulta(Cliente, lstGarantes)
    End Sub

    Private Sub ProcesarConsulta(Cliente As cliente, lstGarantes As List(Of entidad))
        ' Clearing first means a repeated call rebuilds the section instead of adding more blocks
        ' below the old ones.
        detail.Items.Clear()
        'detail sección
        Dim YPos As Double = 0

        'Cargamos los datos del titular del cliente
        Dim subReportDatosClienteTitular As New SubReport()
        Dim rptTitularDatosEntidad As New rptSubSeccionDatosGarante
        rptTitularDatosEntidad.CargarDatos("TITULAR", Cliente.Entidad)
        subReportDatosClienteTitular.ReportSource = New InstanceReportSource() With {
            .ReportDocument = rptTitularDatosEntidad
        }
        subReportDatosClienteTitular.Location = New PointU(Unit.Cm(0), Unit.Cm(YPos))
        subReportDatosClienteTitular.Size = New SizeU(Unit.Cm(15), Unit.Cm(3))
        detail.Items.Add(subReportDatosClienteTitular)
        ' The size was set with Unit.Cm, so Height.Value is 3 and the next block starts 3 cm
        ' lower.
        YPos += subReportDatosClienteTitular.Size.Height.Value

        ' Guarantor blocks continue the same offset: the holder is at 0 cm, the first guarantor at
        ' 3 cm and the second at 6 cm.
        For Each iGarante In lstGarantes

            'Cargamos los datos del garante
            Dim subReportDatosClienteTitularGarante As New SubReport()
            Dim rptTitularDatosEntidadGarante As New rptSubSeccionDatosGarante
            rptTitularDatosEntidadGarante.CargarDatos("GARANTE", iGarante)
            subReportDatosClienteTitularGarante.ReportSource = New InstanceReportSource() With {
                .ReportDocument = rptTitularDatosEntidadGarante
            }
            subReportDatosClienteTitularGarante.Location = New PointU(Unit.Cm(0), Unit.Cm(YPos))
            subReportDatosClienteTitularGarante.Size = New SizeU(Unit.Cm(15), Unit.Cm(3))
            detail.Items.Add(subReportDatosClienteTitularGarante)
            YPos += subReportDatosClienteTitularGarante.Size.Height.Value


        Next

        Dim cantidadGarantes As Integer = 2

        ' Padding fills the form up to two guarantor blocks: with 0 guarantors, blanks go at 3 and
        ' 6 cm; with 1, one blank goes at 6 cm; with 2 or more, nothing is added.
        If lstGarantes.Count < cantidadGarantes Then

            Dim cantidadGarantesFaltantes As Integer = cantidadGarantes - lstGarantes.Count

            For j As Integer = 1 To cantidadGarantesFaltantes
                Dim subReportDatosClienteTitularGaranteFaltante As New SubReport()
                ' A freshly constructed entity stands in for the missing guarantor, and the
                ' section shows dot placeholders for any field whose entity id is not above zero.
                Dim garanteFaltante As New entidad()
                Dim rptTitularDatosEntidadGaranteFaltante As New rptSubSeccionDatosGarante
                rptTitularDatosEntidadGaranteFaltante.CargarDatos("GARANTE", garanteFaltante)
                subReportDatosClienteTitularGaranteFaltante.ReportSource = New InstanceReportSource() With {
                    .ReportDocument = rptTitularDatosEntidadGaranteFaltante
                }
                subReportDatosClienteTitularGaranteFaltante.Location = New PointU(Unit.Cm(0), Unit.Cm(YPos))
                subReportDatosClienteTitularGaranteFaltante.Size = New SizeU(Unit.Cm(15), Unit.Cm(3))
                detail.Items.Add(subReportDatosClienteTitularGaranteFaltante)
                YPos += subReportDatosClienteTitularGaranteFaltante.Size.Height.Value
            Next

        End If


    End Sub

End Class
