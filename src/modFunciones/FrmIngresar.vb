Imports System.Globalization

Namespace Global.modFunciones

    ''' <summary>
    ''' A small dialog that asks for one value: typed in a box (tipo "D" decimal, "I" integer, any other text)
    ''' or picked from a list. On Aceptar the value (or the picked item) is left in Tag.
    ''' </summary>
    Public Class FrmIngresar
        Inherits Form

        ''' <summary>
        ''' Exactly one of txtValor and cbxValor is set, by the TryCast calls in the shared
        ''' constructor; Aceptar branches on which one it is.
        ''' </summary>
        Private ReadOnly txtValor As TextBox
        Private ReadOnly cbxValor As ComboBox
        ''' <summary>
        ''' Stored upper-case, so "d" and "D" behave alike; only used when the editor is a text box.
        ''' </summary>
        Private ReadOnly tipo As Char
        Private ReadOnly obligatorio As Boolean
        Private ReadOnly permiteNegativo As Boolean

        ''' <summary>
        ''' Lays out the label, editor and buttons at fixed positions. Each public constructor
        ''' passes either a TextBox or a ComboBox as the editor.
        ''' </summary>
        Private Sub New(titulo As String, etiqueta As String, editor As Control)
            Text = titulo
            StartPosition = FormStartPosition.CenterParent
            FormBorderStyle = FormBorderStyle.FixedDialog
            MinimizeBox = False
            MaximizeBox = False
            ClientSize = New Size(320, 80)
            Dim lbl As New Label With {.Text = etiqueta, .AutoSize = False}
            lbl.SetBounds(10, 12, 90, 20)
            editor.SetBounds(105, 10, 205, 22)
            txtValor = TryCast(editor, TextBox)
            cbxValor = TryCast(editor, ComboBox)
            Dim btnAceptar As New Button With {.Text = "Aceptar"}
            Dim btnCancelar As New Button With {.Text = "Cancelar", .DialogResult = DialogResult.Cancel}
            btnAceptar.SetBounds(150, 45, 75, 25)
            btnCancelar.SetBounds(235, 45, 75, 25)
            ' Aceptar sets DialogResult only when the entry is acceptable, so an invalid value
            ' leaves the dialog open. Cancel closes the dialog through its own DialogResult.
            AddHandler btnAceptar.Click, Sub() Aceptar()
            Controls.AddRange({lbl, editor, btnAceptar, btnCancelar})
            AcceptButton = btnAceptar
            CancelButton = btnCancelar
        End Sub

        Public Sub New(titulo As String, etiqueta As String, valorInicial As Object, tipo As Char, largoMaximo As Integer, obligatorio As Boolean, permiteNegativo As Boolean)
            ' Convert.ToString turns a Nothing initial value into an empty box.
            Me.New(titulo, etiqueta, New TextBox With {.MaxLength = largoMaximo, .Text = Convert.ToString(valorInicial)})
            Me.tipo = Char.ToUpperInvariant(tipo)
            Me.obligatorio = obligatorio
            Me.permiteNegativo = permiteNegativo
        End Sub

        Public Sub New(titulo As String, etiqueta As String, lista As IList, valueMember As String, displayMember As String, valorInicial As Object)
            Me.New(titulo, etiqueta, New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList})
            cbxValor.DisplayMember = displayMember
            cbxValor.ValueMember = valueMember
            ' DataSource is set after DisplayMember and ValueMember, so the binding uses them from
            ' the start.
            cbxValor.DataSource = lista
            ' SelectedValue is matched against the ValueMember. An empty or absent initial value
            ' keeps the binding's default selection.
            If valorInicial IsNot Nothing AndAlso Convert.ToString(valorInicial) <> "" Then cbxValor.SelectedValue = valorInicial
        End Sub

        Private Sub Aceptar()
            If cbxValor IsNot Nothing Then
                ' With nothing selected, for example when the list is empty, the dialog stays
                ' open.
                If cbxValor.SelectedItem Is Nothing Then Exit Sub
                Tag = cbxValor.SelectedItem
            Else
                Dim texto = txtValor.Text.Trim
                If texto = "" Then
                    If obligatorio Then Exit Sub
                    ' An allowed empty entry gives 0 for the numeric types and "" for text. The 0
                    ' is an Integer, even for "D".
                    Tag = If(tipo = "D"c OrElse tipo = "I"c, CObj(0), "")
                ElseIf tipo = "D"c OrElse tipo = "I"c Then
                    Dim valor As Decimal
                    ' Commas become points and the text is parsed invariantly, so "1,5" and "1.5"
                    ' both give 1.5. A text with a thousands mark such as "1,234.5" becomes
                    ' "1.234.5", fails to parse and keeps the dialog open.
                    If Not Decimal.TryParse(texto.Replace(",", "."), NumberStyles.Number, CultureInfo.InvariantCulture, valor) Then Exit Sub
                    If valor < 0 AndAlso Not permiteNegativo Then Exit Sub
                    ' "I" rejects fractions: "3.0" passes as 3, while "3.5" keeps the dialog open.
                    If tipo = "I"c AndAlso valor <> Decimal.Truncate(valor) Then Exit Sub
                    ' Tag holds an Integer for "I" and a Decimal for "D".
                    Tag = If(tipo = "I"c, CObj(CInt(valor)), valor)
                Else
                    Tag = texto
                End If
            End If
            DialogResult = DialogResult.OK
        End Sub

    End Class

End Namespace
