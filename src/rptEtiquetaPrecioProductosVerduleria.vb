' Prepares price-label data for a Telerik crosstab report. CargarDatos wraps each product in a
' ListaProductos entry that carries a row index and a position within that row. It then binds the
' whole list to Crosstab1, so the labels come out as a grid whose width is set by one layout
' entry.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities

Partial Public Class rptEtiquetaPrecioProductosVerduleria
    Private Class ListaProductos
        Public Property id As String
        Public Property descripcion As String
        Public Property cod_bar As String
        Public Property precioVenta As Decimal
        Public Property col As Integer
        Public Property vFechaImpYCodBarra As String
        Sub New(_id, _descripcion, _cod_bar, _precioVenta, _col)
            id = _id
            descripcion = _descripcion
            cod_bar = _cod_bar
            precioVenta = _precioVenta
            col = _col
            ' Builds the label footer text from the session's current date, formatted as
            ' day-month-year, followed by the barcode.
            vFechaImpYCodBarra = Format(ClsVariablesSesion.Instancia.FechaHoy, "dd-MM-yyyy") & " | Cod. Barra " & _cod_bar
        End Sub
    End Class
    Private Class clsXY
        Public Property id As Integer
        Public Property x As Integer
        Public Property y As Integer
        Public Property valor As String
        Sub New(_id, _x, _y, _valor)
            id = _id
            x = _x
            y = _y
            valor = _valor
        End Sub
    End Class

    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub CargarDatos(lstProd As List(Of producto))
        Dim lstCels As New List(Of clsXY)

        ' These are layout presets. Only the one with id 2 is used, and its y value gives the
        ' number of labels per row.
        lstCels.Add(New clsXY(1, 0, 3, "Gondola"))
        lstCels.Add(New clsXY(2, 2, 2, "Verduleria"))
        lstCels.Add(New clsXY(3, 2, 1, "Oferta"))
        lstCels.Add(New clsXY(4, 1, 1, "Grande"))

        Dim Lista As New List(Of ListaProductos)

        Dim Celda = lstCels.Find(Function(w) w.id = 2) 'pasar como parámetro el id de la barra de oferta

        Dim col = 0
        Dim nro = 0
        For Each prod In lstProd
            nro += 1
            ' The row counter goes into id and the position counter goes into col. With y = 2,
            ' three products get (0,1), (0,2) and (1,1).
            Dim producto As New ListaProductos(col, prod.descripcion, prod.cod_bar, prod.vPrecioVta, nro)
            Lista.Add(producto)
            If nro = Celda.y Then
                'columna
                nro = 0
                'fila
                col += 1
            End If
        Next
        CType(Crosstab1, DataItem).DataSource = Lista
    End Sub
End Class
