Namespace Global.modFunciones

    ''' <summary>
    ''' A question with the buttons of a message box (Yes, No, Cancel, ...) whose texts the caller may change;
    ''' ShowDialog answers the DialogResult of the button pressed.
    ''' </summary>
    Public Class FrmConfirmar
        Inherits Form

        ''' <summary>
        ''' Buttons are held in message-box order: index 0 is the first button, as SetTextoBoton1
        ''' and the default-button index assume.
        ''' </summary>
        Private ReadOnly botones As New List(Of Button)

        Public Sub New(mensaje As String, titulo As String, tipoBotones As MessageBoxButtons, botonPorDefecto As MessageBoxDefaultButton, enTaskbar As Boolean, siempreAdelante As Boolean)
            Text = titulo
            ShowInTaskbar = enTaskbar
            TopMost = siempreAdelante
            StartPosition = FormStartPosition.CenterParent
            FormBorderStyle = FormBorderStyle.FixedDialog
            ClientSize = New Size(420, 150)
            Dim panel As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .FlowDirection = FlowDirection.RightToLeft, .Height = 40}
            Dim lista = Resultados(tipoBotones)
            For Each r In lista
                ' Each button's DialogResult closes the modal form with that result. Its text is
                ' the enum name, such as Yes, until SetTextoBoton1 or SetTextoBoton2 changes it.
                Dim b As New Button With {.Text = r.ToString, .DialogResult = r, .AutoSize = True}
                botones.Add(b)
            Next
            ' The panel flows right to left, so adding the buttons reversed shows them left to
            ' right in message-box order; for YesNoCancel that is Yes, No, Cancel.
            panel.Controls.AddRange(botones.AsEnumerable.Reverse.ToArray)
            Controls.Add(New Label With {.Text = mensaje, .Dock = DockStyle.Fill, .Padding = New Padding(10)})
            Controls.Add(panel)
            ' Maps Button1 to Button3 onto index 0 to 2. A default beyond the button count, such
            ' as Button3 with YesNo, leaves no AcceptButton.
            Dim porDefecto = {MessageBoxDefaultButton.Button1, MessageBoxDefaultButton.Button2, MessageBoxDefaultButton.Button3}.ToList.IndexOf(botonPorDefecto)
            If porDefecto >= 0 AndAlso porDefecto < botones.Count Then AcceptButton = botones(porDefecto)
            ' Escape is bound only when the set has a Cancel button; YesNo has none, so there
            ' Escape presses no button.
            If lista.Contains(DialogResult.Cancel) Then CancelButton = botones(lista.IndexOf(DialogResult.Cancel))
        End Sub

        ''' <summary>The results of the buttons of a message box, in their order.</summary>
        Private Shared Function Resultados(tipoBotones As MessageBoxButtons) As List(Of DialogResult)
            Select Case tipoBotones
                Case MessageBoxButtons.OKCancel : Return New List(Of DialogResult) From {DialogResult.OK, DialogResult.Cancel}
                Case MessageBoxButtons.AbortRetryIgnore : Return New List(Of DialogResult) From {DialogResult.Abort, DialogResult.Retry, DialogResult.Ignore}
                Case MessageBoxButtons.YesNoCancel : Return New List(Of DialogResult) From {DialogResult.Yes, DialogResult.No, DialogResult.Cancel}
                Case MessageBoxButtons.YesNo : Return New List(Of DialogResult) From {DialogResult.Yes, DialogResult.No}
                Case MessageBoxButtons.RetryCancel : Return New List(Of DialogResult) From {DialogResult.Retry, DialogResult.Cancel}
                ' OK, and any value not listed above, give a single OK button.
                Case Else : Return New List(Of DialogResult) From {DialogResult.OK}
            End Select
        End Function

        Public Sub SetTextoBoton1(texto As String)
            ' Every button set has at least one button, so index 0 always exists.
            botones(0).Text = texto
        End Sub

        Public Sub SetTextoBoton2(texto As String)
            ' Index 1 exists only for sets of two or more buttons; with OK alone this call throws.
            botones(1).Text = texto
        End Sub

    End Class

End Namespace
