''' <summary>
''' Shows a dialog with a title, one chart at a time from the list passed in, and message-box-style
''' buttons whose captions, results and column widths follow the chosen MessageBoxButtons. On load,
''' AdecuarControles swaps the first chart into the place of the designer's Chart1 through
''' MostrarChart, then sets up the buttons, the default button and the position. The left and right
''' buttons move chartSeleccionado through the list and call MostrarChart again, which replaces
''' whichever chart holds that slot. A button click, Enter or Escape copies the pressed button's
''' DialogResult to the form and closes it.
''' </summary>
Public NotInheritable Class FrmGraficos
    Private lstChart As List(Of DataVisualization.Charting.Chart)
    ''' <summary>
    ''' Index into lstChart of the chart on screen; it is reset to 0 on load, after the first chart
    ''' is shown, so it matches lstChart.First.
    ''' </summary>
    Dim chartSeleccionado As Integer
    Private botones As MessageBoxButtons
    Private botonDefecto As MessageBoxDefaultButton
    Private centarEnMouse As Boolean
    Private locationDef As Point

    Public Sub New(ByVal titulo As String, ByVal lstChart As List(Of DataVisualization.Charting.Chart), Optional botones As MessageBoxButtons = MessageBoxButtons.YesNo,
                  Optional botonDefecto As MessageBoxDefaultButton = MessageBoxDefaultButton.Button1, Optional centarEnMouse As Boolean = True)
        InitializeComponent()
        ' KeyPreview lets the form receive KeyDown before the focused button does, so Enter and
        ' Escape reach Advertencia_KeyDown.
        KeyPreview = True
        Me.lstChart = lstChart
        Me.botones = botones
        Me.botonDefecto = botonDefecto
        Me.centarEnMouse = centarEnMouse
        lblTitulo.Text = titulo
    End Sub
    Private Sub FrmAdvertencia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        AdecuarControles()
        chartSeleccionado = 0
    End Sub
    Private Sub AdecuarControles()
        ' First throws on an empty list, so the caller must pass at least one chart.
        MostrarChart(lstChart.First)
        lblResaltar.Text = "Probando"
        Select Case botones
            Case MessageBoxButtons.OK
                btn1.Text = "Aceptar"
                btn1.DialogResult = DialogResult.OK
                ' A zero width collapses a button's column; the Escape handler reads these widths
                ' to find the right-most shown button.
                tlpBotones.ColumnStyles(0).Width = 100
                tlpBotones.ColumnStyles(1).Width = 0
                tlpBotones.ColumnStyles(2).Width = 0
            Case MessageBoxButtons.OKCancel
                btn1.Text = "Aceptar"
                btn2.Text = "Cancelar"
                btn1.DialogResult = DialogResult.OK
                btn2.DialogResult = DialogResult.Cancel
                tlpBotones.ColumnStyles(0).Width = 50
                tlpBotones.ColumnStyles(1).Width = 50
                tlpBotones.ColumnStyles(2).Width = 0
            Case MessageBoxButtons.RetryCancel
                btn1.Text = "Reintentar"
                btn2.Text = "Cancelar"
                btn1.DialogResult = DialogResult.Retry
                btn2.DialogResult = DialogResult.Cancel
                tlpBotones.ColumnStyles(0).Width = 50
                tlpBotones.ColumnStyles(1).Width = 50
                tlpBotones.ColumnStyles(2).Width = 0
            Case MessageBoxButtons.YesNo
                btn1.Text = "Sí"
                btn2.Text = "No"
                btn1.DialogResult = DialogResult.Yes
                btn2.DialogResult = DialogResult.No
                tlpBotones.ColumnStyles(0).Width = 50
                tlpBotones.ColumnStyles(1).Width = 50
                tlpBotones.ColumnStyles(2).Width = 0
            Case MessageBoxButtons.YesNoCancel
                btn1.Text = "Sí"
                btn2.Text = "No"
                btn3.Text = "Cancelar"
                btn1.DialogResult = DialogResult.Yes
                btn2.DialogResult = DialogResult.No
                btn3.DialogResult = DialogResult.Cancel
                tlpBotones.ColumnStyles(0).Width = 33.3333F
                tlpBotones.ColumnStyles(1).Width = 33.3333F
                tlpBotones.ColumnStyles(2).Width = 33.3333F
        End Select
        Select Case botonDefecto
            Case MessageBoxDefaultButton.Button1
                ' NotifyDefault draws the button as the default one, and Select gives it focus.
                btn1.NotifyDefault(True)
                btn1.Select()
            Case MessageBoxDefaultButton.Button2
                btn2.NotifyDefault(True)
                btn2.Select()
            Case MessageBoxDefaultButton.Button3
                btn3.NotifyDefault(True)
                btn3.Select()
        End Select
        If centarEnMouse Then
            StartPosition = FormStartPosition.Manual
            ' The form's top-left corner is placed at the cursor.
            Location = New Point(MousePosition.X, MousePosition.Y)
        Else
            If Not locationDef = Nothing Then
                StartPosition = FormStartPosition.Manual
                Location = locationDef
            End If
        End If
    End Sub
    Private Sub btn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn1.Click, btn3.Click, btn2.Click
        DialogResult = DirectCast(sender, Button).DialogResult
        Close()
    End Sub
    Private Sub Advertencia_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                btn_Click(btn1, e)
            Case Keys.Escape
                ' Escape picks the right-most button whose column has width: btn3, then btn2, then btn1.
                If tlpBotones.ColumnStyles(2).Width > 0 Then
                    btn_Click(btn3, e)
                ElseIf tlpBotones.ColumnStyles(1).Width > 0 Then
                    btn_Click(btn2, e)
                Else
                    btn_Click(btn1, e)
                End If
        End Select
    End Sub

    Private Sub MostrarChart(ByVal nuevo As DataVisualization.Charting.Chart)
        ' The chart is already in place, so removing and re-adding it is skipped.
        If nuevo Is Chart1 Then Return
        Dim contenedor As Control = Chart1.Parent
        nuevo.Bounds = Chart1.Bounds
        nuevo.Dock = Chart1.Dock
        nuevo.Anchor = Chart1.Anchor
        If contenedor IsNot Nothing Then
            ' The z-order index is read before Remove so that the new chart can take the same
            ' position among its siblings.
            Dim indice As Integer = contenedor.Controls.GetChildIndex(Chart1)
            Dim tabla As TableLayoutPanel = TryCast(contenedor, TableLayoutPanel)
            If tabla IsNot Nothing Then
                ' Inside a TableLayoutPanel the layout follows cell position and spans rather than
                ' Bounds, so these are copied from the old chart.
                tabla.SetCellPosition(nuevo, tabla.GetPositionFromControl(Chart1))
                tabla.SetColumnSpan(nuevo, tabla.GetColumnSpan(Chart1))
                tabla.SetRowSpan(nuevo, tabla.GetRowSpan(Chart1))
            End If
            contenedor.Controls.Remove(Chart1)
            contenedor.Controls.Add(nuevo)
            contenedor.Controls.SetChildIndex(nuevo, indice)
        End If
        ' Chart1 now points to the shown chart, so the next call replaces this one. The removed
        ' chart is kept in lstChart and can be shown again later.
        Chart1 = nuevo
    End Sub

    Private Sub btnRight_Click(sender As Object, e As EventArgs) Handles btnRight.Click
        ' Moving right wraps around: with three charts, index 2 goes back to 0.
        If Me.chartSeleccionado < Me.lstChart.Count - 1 Then
            Me.chartSeleccionado += 1
        Else
            Me.chartSeleccionado = 0
        End If
        MostrarChart(Me.lstChart(Me.chartSeleccionado))
    End Sub

    Private Sub btnLeft_Click(sender As Object, e As EventArgs) Handles btnLeft.Click
        ' Moving left stops at 0 instead of wrapping; MostrarChart then returns early because that
        ' chart is already Chart1.
        If Me.chartSeleccionado > 0 Then
            Me.chartSeleccionado -= 1
        Else
            Me.chartSeleccionado = 0
        End If
        MostrarChart(Me.lstChart(Me.chartSeleccionado))
    End Sub
End Class
