' Fills the report's crosstab with one label record per product, placing products left to right
' across a fixed number of columns and then wrapping to a new row. Each record holds the row
' index, description, a barcode, the sale price for the configured client category, the column
' number and today's session date.
Imports modEntities
Partial Public Class rptEtiquetaPrecioMayorista

    Public Sub New()
        InitializeComponent()
    End Sub
    Private Class ListaProductos
        Public Property id As String
        Public Property descripcion As String
        Public Property cod_bar_prov As String
        Public Property precioVenta As Decimal
        Public Property col As Integer
        Public Property vFechaImpYCodBarra As String
        ''' <summary>
        ''' Arguments are Object and are converted implicitly to each property's type, so the
        ''' integer row number becomes the id text.
        ''' </summary>
        Public Sub New(_id As Object, _descripcion As Object, _cod_bar As Object, _precioVenta As Object, _col As Object)
            Me.id = _id
            Me.descripcion = _descripcion
            Me.cod_bar_prov = _cod_bar
            Me.precioVenta = _precioVenta
            Me.col = _col
            Me.vFechaImpYCodBarra = Format(ClsVariablesSesion.Instancia.FechaHoy, "dd-MM-yyyy")
        End Sub
    End Class
    Private Class clsXY
        Public Property id As Integer
        Public Property x As Integer
        Public Property y As Integer
        Public Property valor As String
        Public Sub New(_id As Object, _x As Object, _y As Object, _valor As Object)
            Me.id = _id
            Me.x = _x
            Me.y = _y
            Me.valor = _valor
        End Sub
    End Class
    Public Sub CargarDatos(lstProd As List(Of producto))
        Dim LstXY As New List(Of clsXY)
        LstXY.Add(New clsXY(1, 0, 3, "Gondola"))
        LstXY.Add(New clsXY(2, 2, 2, "Verduleria"))
        LstXY.Add(New clsXY(3, 2, 1, "Oferta"))
        LstXY.Add(New clsXY(4, 1, 1, "Grande"))

        Dim categoriaCliente As Integer = cfg_Configuracion.Param_CATEGORIA_CLIENTE_TIENDA_NUBE
        Dim Lista As New List(Of ListaProductos)

        ' The column limit is the y of the entry with id 1, which is 3.
        Dim MaxColumnas As clsXY = LstXY.Find(Function(w) w.id = 1)
        Dim nCol As Integer
        Dim nFila As Integer
        For Each p In lstProd
            nCol += 1

            ' The supplier barcodes are used when they are not blank; otherwise the product's own
            ' barcode is used.
            Dim l As New ListaProductos(nFila, p.descripcion,
                                        If(Not String.IsNullOrWhiteSpace(p.vCodBarProveedores), p.vCodBarProveedores, p.cod_bar),
                                        p.ObtenerPrecioVtaByCategoriaCliente(categoriaCliente), nCol)
            Lista.Add(l)
            ' With 3 columns, products one to three get columns 1 to 3 on row 0. The third resets
            ' the counter, so the fourth lands in column 1 on row 1.
            If (nCol = MaxColumnas.y) Then
                nCol = 0
                nFila += 1
            End If
        Next

        Me.Crosstab1.DataSource = Lista
    End Sub
End Class
