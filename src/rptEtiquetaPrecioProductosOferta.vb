' Loads a product list into a Telerik report's crosstab as price labels. CargarDatos gives each
' product a row number (id) and a column number (col) from a labels-per-row count, wraps it in a
' ListaProductos with a date-and-barcode caption, and binds the list as Crosstab1's data source.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities

Partial Public Class rptEtiquetaPrecioProductosOferta
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Pairs a layout name with numbers; only y is read, as the labels-per-row count.
    ''' </summary>
    Private Class clsXY
        Public Property id As Integer
        Public Property x As Integer
        Public Property y As Integer
        Public Property valor As String
        Public Sub New(_id, _x, _y, _valor)
            id = _id
            x = _x
            y = _y
            valor = _valor
        End Sub
    End Class
    Private Class ListaProductos
        Public Property id As String
        Public Property descripcion As String
        Public Property cod_bar As String
        Public Property precioVenta As Decimal
        Public Property col As Integer
        Public Property vFechaImpYCodBarra As String
        Public Sub New(_id, _descripcion, _cod_bar, _precioVenta, _col)
            id = _id
            descripcion = _descripcion
            cod_bar = _cod_bar
            precioVenta = _precioVenta
            col = _col
            ' The caption is fixed at construction from the session date in dd-MM-yyyy, followed
            ' by the barcode.
            vFechaImpYCodBarra = Format(ClsVariablesSesion.Instancia.FechaHoy, "dd-MM-yyyy") & " | Cod. Barra " & _cod_bar

        End Sub
    End Class
    Public Sub CargarDatos(lstProd As List(Of producto))
        Dim lista As List(Of clsXY) = New List(Of clsXY)
        lista.Add(New clsXY(1, 0, 3, "Gondola"))
        lista.Add(New clsXY(2, 2, 2, "Verduleria"))
        lista.Add(New clsXY(3, 2, 1, "Oferta"))
        lista.Add(New clsXY(4, 1, 1, "Grande"))

        Dim lstConsulta As List(Of ListaProductos) = New List(Of ListaProductos)
        ' Only layout 3 is used, so its y of 1 sets one label per row.
        Dim xy = lista.Find(Function(w) w.id = 3)
        Dim x As Integer
        Dim y As Integer

        ' y counts labels in the current row, and reaching the layout's count starts a new row x;
        ' with a count of 1, products get ids 0, 1, 2 and each has col 1.
        For Each prod In lstProd
            y += 1
            Dim lstProducto As ListaProductos = New ListaProductos(x, prod.descripcion, prod.cod_bar, prod.vPrecioVta, y)
            lstConsulta.Add(lstProducto)
            If y = xy.y Then
                y = 0
                x += 1
            End If
        Next

        'Pasar datos al report
        Crosstab1.DataSource = lstConsulta
    End Sub
End Class
