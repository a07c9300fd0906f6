' Builds the data behind a crosstab of product price labels. CargarDatos turns each product into a
' ListaProductos row. Each row gets a group number and a 1-based position inside that group, and
' the group size comes from the y of layout entry 1. The method then binds the report's text boxes
' and barcode to those row properties by name and hands the rows to the crosstab.
Partial Public Class rptEtiquetaPrecioProductos

    Public Sub New()
        InitializeComponent()
    End Sub

    ' #### ESTOS PARAMETROS SE DEBEN SETEAR PARA CADA ETIQUETA QUE SE IMPRIMA ####
    Private Class clsXY
        Public Property id As Integer
        Public Property x As Integer
        Public Property y As Integer
        Public Property valor As String

        Sub New(_id As Object, _x As Object, _y As Object, _valor As Object)
            id = _id
            x = _x
            y = _y
            valor = _valor
        End Sub
    End Class


    Private Class ListaProductos
        Property id As String
        Property descripcion As String
        Property cod_bar As String
        Property precioVenta As Decimal
        Property col As Integer
        Public Property vFechaImpYCodBarra As String

        Sub New(_id As Object,
                _descripcion As Object,
                _cod_bar As Object,
                _precioVenta As Object,
                _col As Object)
            id = _id
            descripcion = _descripcion
            cod_bar = _cod_bar
            precioVenta = _precioVenta
            col = _col
            ' The printed footer joins the session's current date, formatted as dd-MM-yyyy, with
            ' the product's barcode.
            vFechaImpYCodBarra = Format(modEntities.ClsVariablesSesion.Instancia.FechaHoy, "dd-MM-yyyy") & " | Cod. Barra " & _cod_bar
        End Sub
    End Class

    Public Sub CargarDatos(lstProd As List(Of modEntities.producto))
        ' CARGO {variable, cantidad de columnas, cantidad de rows, valores iniciales}
        Dim lista As New List(Of clsXY)
        lista.Add(New clsXY(1, 0, 3, "Gondola"))
        lista.Add(New clsXY(2, 2, 2, "Verduleria"))
        lista.Add(New clsXY(3, 2, 1, "Oferta"))
        lista.Add(New clsXY(4, 1, 1, "Grande"))

        '#######################################################################
        Dim listaProducto As New List(Of ListaProductos)
        Dim xColumna, _col As Integer
        ' Only layout entry 1 is read, so its y value of 3 is the only one that affects the
        ' result.
        Dim xCol As clsXY = lista.Find(Function(w As clsXY) w.id = 1)

        xColumna = 0
        _col = 0
        ' With y = 3, products 1 to 3 get group 0 and positions 1 to 3, and product 4 starts group
        ' 1 at position 1.
        For Each item In lstProd
            _col = _col + 1
            Dim x = New ListaProductos(xColumna, item.descripcion, item.cod_bar, item.vPrecioVta, _col)
            listaProducto.Add(x)
            ' sigue con la siguiente columna
            If _col = xCol.y Then
                _col = 0
                xColumna += 1
            End If
        Next


        ' ##### RETIRO DE PRODUCTOS PARA EL PAPEL DE IMPRESION ######
        TextBox5.Value = "=precioVenta"
        TextBox6.Value = "=descripcion"
        Barcode1.Value = "=cod_bar"
        TextBox1.Value = "=vFechaImpYCodBarra"
        Me.Crosstab1.DataSource = listaProducto

    End Sub


End Class
