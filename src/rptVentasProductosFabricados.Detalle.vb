' Builds text listing a product's recipe ingredients, one "barcode - description" per line.
Imports modEntities
Imports System.Windows.Forms

Partial Public Class rptVentasProductosFabricados
    Inherits Telerik.Reporting.Report

    Private Function getDetalleProdFabricado(p As producto) As String
        getDetalleProdFabricado = ""
        ' A missing recipe or an empty ingredient list returns an empty string.
        If p.Receta IsNot Nothing AndAlso p.Receta.lstRecetaProducto.Any Then
            For Each rp In p.Receta.lstRecetaProducto
                ' Each entry ends with a newline, so a non-empty result ends with one too.
                getDetalleProdFabricado = getDetalleProdFabricado & rp.Producto.cod_bar & " - " & rp.Producto.descripcion & Environment.NewLine
            Next
        End If
    End Function

End Class
