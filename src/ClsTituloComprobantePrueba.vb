' Picks a credit or debit note title from the invoice type. When one applies, it writes the title
' into a report text box and adds a small italic legend box directly below it. Option Compare Text
' makes string equality here case-insensitive.
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities
Public Module ClsTituloComprobantePrueba

    Public Const LEYENDA_COMPROBANTE_X As String = "Comprobante X - No válido como factura"

    Public Function TituloNota(Factura As factura) As String
        If Factura Is Nothing Then Return ""
        ' A missing type becomes "" and falls to Case Else. Trimming and upper-casing let " nota
        ' de credito " match.
        Select Case If(Factura.tipo_factura, "").Trim.ToUpper()
            Case "NOTA DE CREDITO" : Return "Nota de Crédito"
            Case "NOTA DE DEBITO" : Return "Nota de Débito"
            Case Else : Return ""
        End Select
    End Function

    Public Function AplicarTituloNota(Factura As factura, txtTitulo As Telerik.Reporting.TextBox) As Boolean
        Dim txt As String = TituloNota(Factura)
        ' Returns False and leaves the report untouched when there is no title or no box.
        If txt = "" OrElse txtTitulo Is Nothing Then Return False

        txtTitulo.Value = txt

        txtTitulo.Style.Font.Size = Unit.Point(16)
        txtTitulo.Style.VerticalAlign = VerticalAlign.Middle
        ' The legend is added only when the title box has a parent container. It takes the title's
        ' width, sits right under it, and is 0.45 cm tall.
        If txtTitulo.Parent IsNot Nothing Then
            Dim txtX As New Telerik.Reporting.TextBox With {
                .Name = "txtLeyendaComprobanteX",
                .Location = New PointU(txtTitulo.Location.X, txtTitulo.Location.Y + txtTitulo.Size.Height),
                .Size = New SizeU(txtTitulo.Size.Width, Unit.Cm(0.45))
            }

            ' Estilo: pequeño
            txtX.Style.Font.Name = txtTitulo.Style.Font.Name
            txtX.Style.Font.Size = Unit.Point(7)
            txtX.Style.Font.Italic = True
            txtX.Style.TextAlign = HorizontalAlign.Center

            txtX.Value = LEYENDA_COMPROBANTE_X
            txtTitulo.Parent.Items.Add(txtX)
        End If

        Return True
    End Function

End Module
