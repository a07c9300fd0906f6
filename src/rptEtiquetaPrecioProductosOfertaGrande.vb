' Builds large offer price labels: CargarDatos turns products into records carrying a grid row and
' column, binds them to the crosstab and sets one text box to 180-point type. The per-row column
' count comes from a fixed layout table, of which only the "Oferta" entry is read.
Imports modEntidad.ClsBaseDatos
Imports Telerik.Reporting.Drawing
Imports modEntities

Partial Public Class rptEtiquetaPrecioProductosOfertaGrande
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Holds one label's data; the constructor takes Objects and converts them to the property
    ''' types on assignment.
    ''' </summary>
    Private Class ListaProductos
        Public Property id As String
        Public Property descripcion As String
        Public Property cod_bar As String
        Public Property precioVenta As Decimal
        Public Property col As Integer
        Public Property vFechaImpYCodBarra As String

        Sub New(_id As Object, _descripcion As Object, _cod_bar As Object, _precioVenta As Object, _col As Object)
            Me.id = _id
            Me.descripcion = _descripcion
            Me.cod_bar = _cod_bar
            Me.precioVenta = _precioVenta
            Me.col = _col
            ' Joins the session's current date, formatted day-month-year, with the barcode.
            Me.vFechaImpYCodBarra = Format(ClsVariablesSesion.Instancia.FechaHoy, "dd-MM-yyyy") & " | Cod. Barra " & _cod_bar
        End Sub
    End Class

    Private Class clsXY
        Public Property id As Integer
        Public Property x As Integer
        Public Property y As Integer
        Public Property valor As String

        Sub New(_id As Object, _x As Object, _y As Object, _valor As Object)
            Me.id = _id
            Me.x = _x
            Me.y = _y
            Me.valor = _valor
        End Sub
    End Class

    Public Sub New()
        MyBase.New()

        'Llamada requerida por el diseñador.
        InitializeComponent()

        'Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    Public Sub CargarDatos(lstProd As List(Of producto))
        Dim lstXY = New List(Of clsXY)
        lstXY.Add(New clsXY(1, 0, 3, "Gondola"))
        lstXY.Add(New clsXY(2, 2, 2, "Verduleria"))
        lstXY.Add(New clsXY(3, 2, 1, "Oferta"))
        lstXY.Add(New clsXY(4, 1, 1, "Grande"))

        Dim listaIngresos As List(Of ListaProductos) = New List(Of ListaProductos)

        ' Entry 3 has y = 1, so each row holds one label.
        Dim miColumn = lstXY.Find(Function(w) w.id = 3)
        Dim miRow = 0, iCounter As Integer = 0
        For Each prod In lstProd

            iCounter += 1
            ' The row index goes into id and the position within the row into col; three products
            ' yield rows 0, 1 and 2, each at column 1.
            Dim productos As New ListaProductos(miRow, prod.descripcion, prod.cod_bar, prod.vPrecioVta, iCounter)
            listaIngresos.Add(productos)

            ' A full row restarts the counter and moves on to the next row.
            If iCounter = miColumn.y Then
                iCounter = 0
                miRow += 1
            End If
        Next

        Crosstab1.DataSource = listaIngresos
        TextBox5.Style.Font.Size = New Unit(180, UnitType.Point)
    End Sub
End Class
