' Fills a purchase label report from a factura through CargarDatos; when the factura is Nothing,
' every field keeps its designer value.
Imports modEntities

Public Class rptEtiquetaCompra
    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub CargarDatos(Factura As factura, Garantia As Integer)
        Try


            If Factura Is Nothing = False Then
                With Factura
                    Dim Sucursal As String = Microsoft.VisualBasic.Left(.nro_factura, 4)
                    Dim Remito As String = Microsoft.VisualBasic.Right(.nro_factura, 8)
                    Dim dias As String
                    txtNroFactura.Value = .nro_factura
                    txtCodigoProveedor.Value = .Proveedor.legajo
                    ' Picks singular or plural wording, so 3 gives "3 días." and 1 gives "1 día.".
                    If Garantia > 1 Then
                        dias = "días."
                    ElseIf Garantia = 1 Then
                        dias = "día."
                    End If
                    If Garantia >= 1 Then
                        txtGarantia.Value = Garantia & " " & dias
                    Else
                        ' A guarantee of zero or less hides both the caption and the value.
                        Me.TextBox4.Visible = False
                        Me.txtGarantia.Visible = False
                    End If

                    ' Takes the last eight characters, so "000100012345" yields "*00012345*"; a
                    ' shorter number is used whole.
                    txtCodebar.Value = "*" & Remito & "*"
                    ' All three barcode fields carry the same value.
                    txtCodebar2.Value = txtCodebar.Value
                    txtCodebar3.Value = txtCodebar.Value
                End With
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
End Class
