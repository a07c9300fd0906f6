Imports modEntities

Namespace Global.modEstilos

    ''' <summary>
    ''' The ERP's look: named style values (colours, font) and their application to a form or a
    ''' control, and the conversion of a stored colour to a Color.
    ''' </summary>
    Public Class ClsEstilo

        Private Shared ReadOnly Valores As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase) From {
            {"ColorFondo", SystemColors.Control},
            {"ColorTexto", SystemColors.ControlText},
            {"ColorResaltado", Color.SteelBlue},
            {"Fuente", New Font("Microsoft Sans Serif", 8.25F)}}

        ''' <summary>Gives the form the style's font and colours; its controls take them from it.</summary>
        Public Shared Sub AplicarEstilo(ByVal Frm As Form, ByVal Sesion As ClsVariablesSesion)
            AplicarPropiedad(Frm, "Font", "Fuente")
            AplicarPropiedad(Frm, "BackColor", "ColorFondo")
            AplicarPropiedad(Frm, "ForeColor", "ColorTexto")
        End Sub

        ''' <summary>Sets one property of a control, such as ForeColor, to the named style value, such as ColorResaltado.</summary>
        Public Shared Sub AplicarPropiedad(ByVal Ctrl As Control, ByVal Propiedad As String, ByVal Estilo As String)
            Dim Valor As Object = Nothing
            If Valores.TryGetValue(Estilo, Valor) Then CallByName(Ctrl, Propiedad, CallType.Set, Valor)
        End Sub

        ''' <summary>A colour stored as ARGB number, "#RRGGBB" or a colour name; empty gives no colour.</summary>
        Public Shared Function getColor(ByVal Valor As Object) As Color
            If Valor Is Nothing OrElse Valor Is DBNull.Value OrElse Valor.ToString().Trim() = "" Then Return Color.Empty
            Dim Argb As Integer
            If Integer.TryParse(Valor.ToString(), Argb) Then Return Color.FromArgb(Argb)
            Return ColorTranslator.FromHtml(Valor.ToString().Trim())
        End Function

    End Class

End Namespace
