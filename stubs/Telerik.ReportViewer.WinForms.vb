' Stands in for the Telerik Reporting WinForms viewer (Telerik.ReportViewer.WinForms): a control that
' processes the report it holds through the Telerik Reporting stand-in and shows its plain text listing
' (or the error that stopped the processing) in a read-only text box. Its Print and Export buttons raise
' the Print and Export events, which a handler may cancel; otherwise Export writes the rendered file where
' the user picks and Print prints the listing.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing

Namespace Telerik.ReportViewer.WinForms

    Public Enum ProcessingState
        Ready
        Processing
    End Enum

    ''' <summary>The export a user asked for: the format, its device settings and whether to go on.</summary>
    Public Class ExportEventArgs
        Inherits CancelEventArgs

        Public ReadOnly Property RenderingExtension As String
        Public ReadOnly Property DeviceInfo As Hashtable

        Public Sub New(renderingExtension As String, deviceInfo As Hashtable)
            Me.RenderingExtension = renderingExtension
            Me.DeviceInfo = deviceInfo
        End Sub
    End Class

    ''' <summary>What every viewer shares: the report it holds and its processing state.</summary>
    Public MustInherit Class ReportViewerBase
        Inherits UserControl

        Public Property Report As IReportDocument
        Public Property ProcessingState As ProcessingState = ProcessingState.Ready
        Public Property AccessibilityKeyMap As Object

        Public Property ReportSource As ReportSource
            Get
                Return If(Report Is Nothing, Nothing, New InstanceReportSource With {.ReportDocument = Report})
            End Get
            Set(value As ReportSource)
                Report = If(value Is Nothing, Nothing, value.Documento)
            End Set
        End Property

        Public MustOverride Sub RefreshReport()
    End Class

    ''' <summary>The viewer: a toolbar with Print and Export, and the report's listing.</summary>
    Public Class ReportViewer
        Inherits ReportViewerBase

        Public Event Print As CancelEventHandler
        Public Event Export As EventHandler(Of ExportEventArgs)

        Private ReadOnly txtListado As New System.Windows.Forms.TextBox With {
            .ReadOnly = True, .Multiline = True, .ScrollBars = ScrollBars.Both, .WordWrap = False,
            .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9)}
        Private ReadOnly btnImprimir As New ToolStripButton("Imprimir")
        Private ReadOnly btnExportar As New ToolStripButton("Exportar")

        Public Sub New()
            Dim barra As New ToolStrip With {.Dock = DockStyle.Top}
            barra.Items.AddRange(New ToolStripItem() {btnImprimir, btnExportar})
            AddHandler btnImprimir.Click, Sub() PrintReport()
            AddHandler btnExportar.Click, Sub() ExportReport("PDF")
            Controls.Add(txtListado)
            Controls.Add(barra)
        End Sub

        ''' <summary>The listing shown.</summary>
        Public ReadOnly Property Listado As String
            Get
                Return txtListado.Text
            End Get
        End Property

        Public Property ShowPrintButton As Boolean
            Get
                Return btnImprimir.Visible
            End Get
            Set(value As Boolean)
                btnImprimir.Visible = value
            End Set
        End Property

        Public Property ShowExportButton As Boolean
            Get
                Return btnExportar.Visible
            End Get
            Set(value As Boolean)
                btnExportar.Visible = value
            End Set
        End Property

        ''' <summary>Processes the report and shows its listing.</summary>
        Public Overrides Sub RefreshReport()
            ProcessingState = ProcessingState.Processing
            Try
                txtListado.Text = If(Report Is Nothing, "", ReportProcessor.Listar(Report).Replace(vbLf, vbCrLf).Replace(vbCr & vbCrLf, vbCrLf))
            Catch ex As Exception
                txtListado.Text = "Error al procesar el reporte: " & ex.ToString()
            Finally
                ProcessingState = ProcessingState.Ready
            End Try
        End Sub

        ''' <summary>Raises Print; unless cancelled, prints the listing on the printer the user picks.</summary>
        Public Sub PrintReport()
            Dim e As New CancelEventArgs
            RaiseEvent Print(Me, e)
            If e.Cancel Then Return
            Dim lineas = txtListado.Lines
            Dim siguiente = 0
            Using doc As New PrintDocument, dlg As New PrintDialog With {.Document = doc}
                AddHandler doc.PrintPage,
                    Sub(s, pe)
                        Dim y As Single = pe.MarginBounds.Top
                        While siguiente < lineas.Length AndAlso y < pe.MarginBounds.Bottom
                            pe.Graphics.DrawString(lineas(siguiente), txtListado.Font, Brushes.Black, pe.MarginBounds.Left, y)
                            y += txtListado.Font.GetHeight(pe.Graphics)
                            siguiente += 1
                        End While
                        pe.HasMorePages = siguiente < lineas.Length
                    End Sub
                If dlg.ShowDialog(Me) = DialogResult.OK Then doc.Print()
            End Using
        End Sub

        ''' <summary>Raises Export; unless cancelled, writes the rendered report where the user picks.</summary>
        Public Sub ExportReport(format As String)
            Dim e As New ExportEventArgs(format, New Hashtable)
            RaiseEvent Export(Me, e)
            If e.Cancel OrElse Report Is Nothing Then Return
            Dim resultado = New ReportProcessor().RenderReport(e.RenderingExtension, New InstanceReportSource With {.ReportDocument = Report}, e.DeviceInfo)
            Using dlg As New SaveFileDialog With {.DefaultExt = resultado.Extension, .FileName = "Reporte." & resultado.Extension}
                If dlg.ShowDialog(Me) = DialogResult.OK Then IO.File.WriteAllBytes(dlg.FileName, resultado.DocumentBytes)
            End Using
        End Sub
    End Class

End Namespace
