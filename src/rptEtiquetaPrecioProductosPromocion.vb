' Builds the data for a Telerik price-label report of promotion products. CargarDatos applies the
' promotion line's discount to each product's sale price and wraps the result in a ListaProductos
' item. Items are numbered into a grid, three per row, taken from the y of the clsXY entry with id
' 1. The list then becomes Crosstab1's data source. Option Compare Text makes the tipo checks
' case-insensitive.
Option Compare Text

Imports modEntities

Partial Public Class rptEtiquetaPrecioProductosPromocion
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' Encargado de la carga de datos de lote de producto a la tabla creada para imprimir en matricial
    ''' </summary>
    ''' <param name="lstProd">Lista de productos cargados en el lote</param>
    Public Sub CargarDatos(ByVal lstProd As List(Of producto), ByVal PromocionLinea As promocion_linea)

        ' Only the entry with id 1 is read below. Its y of 3 sets how many labels share a row.
        Dim lstClsXY As New List(Of clsXY)
        lstClsXY.Add(New clsXY(1, 0, 3, "Gondola"))
        lstClsXY.Add(New clsXY(2, 2, 2, "Verduleria"))
        lstClsXY.Add(New clsXY(3, 2, 1, "Oferta"))
        lstClsXY.Add(New clsXY(4, 1, 1, "Grande"))

        Dim Lst As New List(Of ListaProductos)
        Dim nX As clsXY = lstClsXY.Find(Function(w) w.id = 1)
        Dim i As Integer
        Dim m As Integer
        ' m is the column within the current row and i is the row number, both starting at 0. With
        ' five products the (i,m) pairs are (0,1),(0,2),(0,3),(1,1),(1,2).
        For Each prod As producto In lstProd
            m = m + 1

            Dim vprecio As Decimal = prod.vPrecioVta

            ' A discount of zero or less, or a tipo other than the two handled, leaves the sale
            ' price unchanged.
            If PromocionLinea.descuento > 0 Then
                If PromocionLinea.tipo = "PORCENTAJE" Then
                    Dim MontoPorcentaje As Decimal
                    ' For example, descuento 10 on a price of 250 gives 25.00 off, so 225 is
                    ' shown.
                    MontoPorcentaje = Math.Round(((PromocionLinea.descuento * prod.vPrecioVta) / 100), 2)
                    vprecio = vprecio - MontoPorcentaje
                ElseIf PromocionLinea.tipo = "IMPORTE" Then
                    vprecio = vprecio - PromocionLinea.descuento
                End If
            End If


            ' Both the original and the discounted price are kept for the label.
            Dim oLstProd = New ListaProductos(i, prod.descripcion, prod.cod_bar, prod.vPrecioVta, PromocionLinea.descripcion, vprecio, "Precio Unitario", m)

            Lst.Add(oLstProd)

            ' When the row is full, the column count restarts and the next product opens a new
            ' row.
            If m = nX.y Then
                m = 0
                i = i + 1
            End If
        Next

        Me.Crosstab1.DataSource = Lst

    End Sub
    Private Class ListaProductos

        Public Property id As String
        Public Property descripcion As String
        Public Property cod_bar As String
        Public Property precioVenta As Decimal
        Public Property nombrePromocion As String
        Public Property precioPromocion As Decimal
        Public Property colTxtPrecio As String
        Public Property col As Integer
        Public Property vFechaImpYCodBarra As String
        Public Sub New(ByVal _id As Object, ByVal _descripcion As Object, ByVal _cod_bar As Object, ByVal _precioVenta As Object, ByVal _nombrePromocion As Object, ByVal _precioPromocion As Object, ByVal _coltxtPrecio As Object, ByVal _col As Object)
            ' The row index arrives as an Integer and is stored as text.
            id = _id
            descripcion = _descripcion
            cod_bar = _cod_bar
            precioVenta = _precioVenta
            nombrePromocion = _nombrePromocion
            precioPromocion = _precioPromocion
            colTxtPrecio = _coltxtPrecio
            col = _col
            ' Combines the session's FechaHoy, read when the item is built, with the barcode.
            vFechaImpYCodBarra = Format(ClsVariablesSesion.Instancia.FechaHoy, "dd-MM-yyyy") & " | Cod. Barra " & _cod_bar
        End Sub
    End Class

    Private Class clsXY
        Public Property id As Integer
        Public Property x As Integer
        Public Property y As Integer
        Public Property valor As String

        Public Sub New(ByVal _id As Object, ByVal _x As Object, ByVal _y As Object, ByVal _valor As Object)
            id = _id
            x = _x
            y = _y
            valor = _valor
        End Sub
    End Class
End Class
