' Stands in for the Telerik Reporting WinForms viewer (Telerik.ReportViewer.WinForms): a control that
' processes the report it holds through the Telerik Reporting stand-in and shows its plain text listing
' (or the error that stopped the processing) in a read-only text box. Its Print and Export buttons raise
' the Print and Export events, which a handler may cancel; otherwise Export writes the rendered file where
' the user picks and Print prints the listing. Above the listing, a parameter area holds a label and an
' editor for each visible parameter of the report, and Vista previa renders it again with the values chosen.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Globalization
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

    ''' <summary>The viewer: a toolbar with Print and Export, the report's parameter area and its listing.</summary>
    Public Class ReportViewer
        Inherits ReportViewerBase

        Public Event Print As CancelEventHandler
        Public Event Export As EventHandler(Of ExportEventArgs)

        Private ReadOnly txtListado As New System.Windows.Forms.TextBox With {
            .ReadOnly = True, .Multiline = True, .ScrollBars = ScrollBars.Both, .WordWrap = False,
            .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9)}
        Private ReadOnly btnImprimir As New ToolStripButton("Imprimir")
        Private ReadOnly btnExportar As New ToolStripButton("Exportar")
        Private ReadOnly pnlParametros As New FlowLayoutPanel With {.Dock = DockStyle.Top, .AutoSize = True, .Visible = False}
        Private ReadOnly btnVistaPrevia As New Button With {.Name = "btnVistaPrevia", .Text = "Vista previa", .AutoSize = True}
        Private ReadOnly editores As New Dictionary(Of ReportParameter, Control)

        Public Sub New()
            Dim barra As New ToolStrip With {.Dock = DockStyle.Top}
            barra.Items.AddRange(New ToolStripItem() {btnImprimir, btnExportar})
            AddHandler btnImprimir.Click, Sub() PrintReport()
            AddHandler btnExportar.Click, Sub() ExportReport("PDF")
            AddHandler btnVistaPrevia.Click, Sub() VistaPrevia()
            Controls.Add(txtListado)
            Controls.Add(pnlParametros)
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

        ''' <summary>Processes the report, shows its listing and builds its parameter area.</summary>
        Public Overrides Sub RefreshReport()
            ProcessingState = ProcessingState.Processing
            Try
                txtListado.Text = If(Report Is Nothing, "", ReportProcessor.Listar(Report).Replace(vbLf, vbCrLf).Replace(vbCr & vbCrLf, vbCrLf))
                ArmarParametros()
            Catch ex As Exception
                txtListado.Text = "Error al procesar el reporte: " & ex.ToString()
            Finally
                ProcessingState = ProcessingState.Ready
            End Try
        End Sub

        ''' <summary>
        ''' A label (its Text, else its Name) and an editor for each visible parameter, with the value that processing
        ''' read: a list of its available values (checked for MultiValue), else a check box, a date or a text box.
        ''' </summary>
        Private Sub ArmarParametros()
            pnlParametros.Controls.Clear()
            editores.Clear()
            Dim rpt = TryCast(Report, Telerik.Reporting.Report)
            If rpt IsNot Nothing Then
                Dim actuales = New Telerik.Reporting.Processing.Report(rpt).Parameters
                For Each p In rpt.ReportParameters.Where(Function(x) x.Visible)
                    Dim valor = actuales(p.Name).Value
                    Dim lista = TryCast(p.AvailableValues.DataSource, IEnumerable)
                    Dim editor As Control
                    If lista IsNot Nothing Then
                        Dim items = lista.Cast(Of Object)().ToList()
                        Dim valores = items.Select(Function(o) Miembro(o, p.AvailableValues.ValueMember)).ToList()
                        Dim textos = items.Select(Function(o) ReportProcessor.Texto(Miembro(o, p.AvailableValues.DisplayMember))).ToArray()
                        If p.MultiValue Then
                            Dim elegidos = If(TryCast(valor, IEnumerable), New Object() {}).Cast(Of Object)().Select(AddressOf ReportProcessor.Texto).ToList()
                            Dim clb As New CheckedListBox With {.CheckOnClick = True, .Height = 64, .Tag = valores}
                            clb.Items.AddRange(textos)
                            For i = 0 To valores.Count - 1
                                clb.SetItemChecked(i, elegidos.Contains(ReportProcessor.Texto(valores(i))))
                            Next
                            editor = clb
                        Else
                            Dim cbo As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Tag = valores}
                            cbo.Items.AddRange(textos)
                            cbo.SelectedIndex = valores.FindIndex(Function(v) ReportProcessor.Texto(v) = ReportProcessor.Texto(valor))
                            editor = cbo
                        End If
                    ElseIf p.Type = ReportParameterType.Boolean Then
                        editor = New System.Windows.Forms.CheckBox With {.Checked = valor IsNot Nothing AndAlso CBool(valor)}
                    ElseIf p.Type = ReportParameterType.DateTime Then
                        editor = New DateTimePicker With {.Value = If(TypeOf valor Is Date, CDate(valor), Date.Today)}
                    Else
                        editor = New System.Windows.Forms.TextBox With {.Text = ReportProcessor.Texto(valor)}
                    End If
                    editor.Name = p.Name
                    Dim par As New FlowLayoutPanel With {.AutoSize = True, .WrapContents = False}
                    par.Controls.Add(New Label With {.Text = If(p.Text = "", p.Name, p.Text), .AutoSize = True, .Margin = New Padding(3, 6, 0, 0)})
                    par.Controls.Add(editor)
                    pnlParametros.Controls.Add(par)
                    editores(p) = editor
                Next
            End If
            pnlParametros.Controls.Add(btnVistaPrevia)
            pnlParametros.Visible = editores.Count > 0
        End Sub

        ''' <summary>
        ''' Writes the choices into the parameters, a MultiValue one's as an array of its type, and renders the report
        ''' again; a text that is no value of its type shows a message and renders nothing.
        ''' </summary>
        Private Sub VistaPrevia()
            Dim nuevos As New Dictionary(Of ReportParameter, Object)
            For Each par In editores
                Dim p = par.Key, editor = par.Value
                Dim tipo = {GetType(String), GetType(Integer), GetType(Double), GetType(Date), GetType(Boolean)}(p.Type)
                If TypeOf editor Is CheckedListBox Then
                    Dim clb = DirectCast(editor, CheckedListBox)
                    Dim elegidos = Array.CreateInstance(tipo, clb.CheckedIndices.Count)
                    For i = 0 To elegidos.Length - 1
                        elegidos.SetValue(Convert.ChangeType(DirectCast(clb.Tag, List(Of Object))(clb.CheckedIndices(i)), tipo), i)
                    Next
                    nuevos(p) = elegidos
                ElseIf TypeOf editor Is ComboBox Then
                    Dim cbo = DirectCast(editor, ComboBox)
                    nuevos(p) = If(cbo.SelectedIndex < 0, Nothing, Convert.ChangeType(DirectCast(cbo.Tag, List(Of Object))(cbo.SelectedIndex), tipo))
                ElseIf TypeOf editor Is System.Windows.Forms.CheckBox Then
                    nuevos(p) = DirectCast(editor, System.Windows.Forms.CheckBox).Checked
                ElseIf TypeOf editor Is DateTimePicker Then
                    nuevos(p) = DirectCast(editor, DateTimePicker).Value
                Else
                    Try
                        nuevos(p) = Convert.ChangeType(editor.Text, tipo, CultureInfo.CurrentCulture)
                    Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
                        MessageBox.Show(String.Format("'{0}' no es un valor válido para {1}.", editor.Text, If(p.Text = "", p.Name, p.Text)), "Vista previa", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Return
                    End Try
                End If
            Next
            For Each n In nuevos
                n.Key.Value = n.Value
            Next
            RefreshReport()
        End Sub

        ''' <summary>The item's property Nombre (in another case when none has that one), or the item itself when Nombre is empty.</summary>
        Private Shared Function Miembro(item As Object, nombre As String) As Object
            If String.IsNullOrEmpty(nombre) OrElse item Is Nothing Then Return item
            Dim t = item.GetType()
            Return If(t.GetProperty(nombre), t.GetProperty(nombre, Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)).GetValue(item)
        End Function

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
