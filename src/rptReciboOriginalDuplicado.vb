Option Compare Text

Imports System.Drawing.Printing
Imports modEntities

Partial Public Class rptReciboOriginalDuplicado

    ' Constantes para configuración de A4 Apaisado
    Private Const A4_LANDSCAPE_WIDTH_CM As Double = 29.7
    Private Const A4_LANDSCAPE_HEIGHT_CM As Double = 21.0
    Private Const MARGIN_CM As Double = 0.5
    Private Const SUBREPORT_SPACING_CM As Double = 0.3
    ''' <summary>
    ''' Two copies need 2 × 14.0 + 0.3 = 28.3 cm, which fits inside the 28.7 cm report width.
    ''' </summary>
    Private Const MAX_SUBREPORT_WIDTH_CM As Double = 14.0  ' Ancho máximo para dos copias lado a lado
    Private Const MAX_SUBREPORT_HEIGHT_CM As Double = 19.0

    ' Clase que contiene las dimensiones calculadas para los subreportes
    Private Class SubreporteDimensiones
        Public Property Ancho As Double = 0.0R
        Public Property Alto As Double = 0.0R
        Public Property EspaciadoVertical As Double = 0.0R
        Public Property EspaciadoHorizontal As Double = 0.0R
    End Class

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Configuramos el formato A4 apaisado
        ConfigurarFormatoA4Apaisado()

    End Sub

    Public Sub CargarDatos(Recibo As recibo, formatoAgrupado As Boolean)
        Try
            ' Cargamos el subreportes según la configuración del punto de venta
            CargarSubReports(Recibo, formatoAgrupado)
        Catch ex As Exception
            Throw New Exception("Error al cargar datos del recibo", ex)
        End Try

    End Sub

    Private Sub ConfigurarFormatoA4Apaisado()

        Try

            ' These settings override the designer's 10 mm margins and 27.7 cm width. Both must
            ' change together so that page and report width agree.
            Me.PageSettings.PaperKind = PaperKind.A4
            Me.PageSettings.Landscape = True
            ' Configurar márgenes optimizados para A4 apaisado
            Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(
                    Telerik.Reporting.Drawing.Unit.Cm(MARGIN_CM),
                    Telerik.Reporting.Drawing.Unit.Cm(MARGIN_CM),
                    Telerik.Reporting.Drawing.Unit.Cm(MARGIN_CM),
                    Telerik.Reporting.Drawing.Unit.Cm(MARGIN_CM))

            ' Calcular y establecer dimensiones óptimas del reporte principal
            ' 29.7 - 1.0 = 28.7 ajustamos el ancho del reporte principal
            Me.Width = Telerik.Reporting.Drawing.Unit.Cm(A4_LANDSCAPE_WIDTH_CM - 1.0)

        Catch ex As Exception
            Throw New Exception("Error al configurar formato de página A4 apaisado", ex)
        End Try

    End Sub

    Public Sub CargarSubReports(Recibo As recibo, formatoAgrupado As Boolean)

        Try

            ' Limpiamos el detail antes de agregar nuevos subreportes
            detail.Items.Clear()

            Dim ReciboAdic As String
            Dim Copias As Integer
            ' If the setting is Nothing, Trim throws and the error is rewrapped below. Any value
            ' other than the duplicate text gives a single copy. Under Option Compare Text the
            ' comparison also ignores case.
            ReciboAdic = Recibo.PtoVta.vComprobanteReciboAdic.Trim.ToUpper
            'Establecemos el numero de copias si es duplicado.
            Copias = 1
            If ReciboAdic = "RECIBO ORIGINAL-DUPLICADO" Then
                Copias = 2
            End If

            Dim dimensiones As SubreporteDimensiones = CalcularDimensionesSubreporte(Copias)

            For i As Integer = 0 To Copias - 1
                Me.CrearSubreporte(Recibo, i, dimensiones, Copias, formatoAgrupado)
            Next

            AjustarAlturaSectionDetail(dimensiones, Copias)

        Catch ex As Exception
            Throw New Exception("Error al cargar subreportes", ex)
        End Try

    End Sub

    Private Function CalcularDimensionesSubreporte(nroCopias As Integer) As SubreporteDimensiones

        Try

            ' Dimensiones disponibles para dos subreportes lado a lado
            Dim anchoDisponibleTotal As Double = A4_LANDSCAPE_WIDTH_CM - 1.0 ' Margen  de 0.5cm en cada lado
            ' Printable height is 21.0 minus two 0.5 cm margins.
            Dim altoDisponibleTotal As Double = 20.0

            ' Calculamos el ancho para dos columnas con espaciado
            Dim dimensiones As New SubreporteDimensiones

            ' Para dos copias, dividimos el ancho disponible entre 2 y restamos el espaciado
            Dim anchoCalculado As Double = (anchoDisponibleTotal - SUBREPORT_SPACING_CM) / 2
            ' Worked example: (28.7 − 0.3) / 2 = 14.2, capped to 14.0. The width is the same for
            ' one or two copies, so a single receipt fills only the left half.
            dimensiones.Ancho = Math.Min(anchoCalculado, MAX_SUBREPORT_WIDTH_CM)

            ' Alto fijo para máxima altura
            dimensiones.Alto = Math.Min(altoDisponibleTotal, MAX_SUBREPORT_HEIGHT_CM)

            ' Espaciado entre subreportes
            dimensiones.EspaciadoHorizontal = dimensiones.Ancho + SUBREPORT_SPACING_CM
            dimensiones.EspaciadoVertical = 0.0R ' No hay espaciado vertical para lado a lado

            Return dimensiones

        Catch ex As Exception
            Throw New Exception("Error calculando dimensiones de subreporte", ex)
        End Try

    End Function

    Private Sub CrearSubreporte(Recibo As recibo, indice As Integer, dimensiones As SubreporteDimensiones, totalCopias As Integer, formatoAgrupado As Boolean)

        Try

            ' Crear el subreporte
            Dim subReport As New Telerik.Reporting.SubReport()
            ' Each copy gets its own report instance loaded with the same receipt.
            Dim reporte As New rptSubReciboCopia()

            ' Cargar datos en el subreporte
            reporte.CargarDatos(Recibo, formatoAgrupado)

            ' Asignar el subreporte al control SubReport
            subReport.ReportSource = New Telerik.Reporting.InstanceReportSource() With {
                .ReportDocument = reporte
            }

            Dim posicionX As Double = (indice * dimensiones.EspaciadoHorizontal)
            Dim posicionY As Double = 0 ' Siempre 0 para lado a lado

            ' Configurar posición y tamaño
            subReport.Location = New Telerik.Reporting.Drawing.PointU(
                Telerik.Reporting.Drawing.Unit.Cm(posicionX),
                Telerik.Reporting.Drawing.Unit.Cm(posicionY))

            subReport.Size = New Telerik.Reporting.Drawing.SizeU(
                Telerik.Reporting.Drawing.Unit.Cm(dimensiones.Ancho),
                Telerik.Reporting.Drawing.Unit.Cm(dimensiones.Alto))

            ' Configuraciones adicionales para asegurar que todo el contenido se renderice
            subReport.KeepTogether = True

            ' Establecemos un nombre para el subreporte para facilitar la depuración
            Dim nombreCopia As String = If(totalCopias = 1, "ORIGINAL",
                                  If(indice = 0, "ORIGINAL", "COPIA"))

            subReport.Name = $"subReport_{nombreCopia}"

            ' Añadir el subreporte al reporte principal
            detail.Items.Add(subReport)

        Catch ex As Exception
            Throw New Exception($"Error creando subreporte {indice}", ex)
        End Try

    End Sub

    Private Sub AjustarAlturaSectionDetail(dimensiones As SubreporteDimensiones, nroCopias As Integer)

        Try

            ' Sumamos un margen de seguridad
            Dim alturaNecesaria As Double = dimensiones.Alto + 0.6

            ' Actualizamos la altura de la sección detail
            detail.Height = Telerik.Reporting.Drawing.Unit.Cm(alturaNecesaria)

        Catch ex As Exception

            ' Valor predeterminado seguro en caso de error
            detail.Height = Telerik.Reporting.Drawing.Unit.Cm(20)

        End Try

    End Sub

End Class
