Partial Public Class rptEtiquetaRemito

    Public Sub New()
        InitializeComponent()

    End Sub
    Public Sub CargarDatos(ByVal Factura As modEntities.factura, ByVal Garantia As Integer)
        Dim Ejercicio As String
        Dim Numero As String
        Dim GarantiaDias As String
        Try
            If Factura IsNot Nothing Then
                With Factura
                    Ejercicio = Left(.nro_factura, 4)
                    ' Keeps the last 8 characters, so "1234-56789012" gives "56789012".
                    Numero = Right(.nro_factura, 8)
                    txtNroFactura.Value = .nro_factura
                    txtCodigoProveedor.Value = .Proveedor.legajo
                End With
                If Garantia > 1 Then
                    GarantiaDias = "días."
                ElseIf Garantia = 1 Then
                    GarantiaDias = "día."
                End If
                ' A zero or negative warranty hides both the caption and the value.
                If Garantia >= 1 Then
                    Me.txtGarantia.Value = Garantia & " " & GarantiaDias
                Else
                    Me.TextBox4.Visible = False
                    Me.txtGarantia.Visible = False
                End If
                ' Asterisks are the Code 39 start and stop characters that the "3 of 9 Barcode"
                ' font of the two text boxes needs to print a scannable code; the barcode item
                ' draws its own and takes the bare number.
                Me.txtCodebar.Value = "*" & Numero & "*"
                Me.txtCodebar2.Value = Me.txtCodebar.Value
                Me.txtCodebar3.Value = Numero
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
End Class
