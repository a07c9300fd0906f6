' Builds promotional price labels for an A4 Telerik report. CargarDatos works out each product's
' promotional price from one promotion line, gives each label a row and column, and binds the list
' to a crosstab. It also fills the yes/no choices of the parameter that shows or hides the unit
' price. When the report binds its data, the handler reads that parameter and toggles the
' unit-price text boxes. Option Compare Text makes string comparisons such as the tipo checks
' case-insensitive.
Option Compare Text

Imports System.Collections.Generic
Imports modEntities
Imports modFunciones
Imports Telerik.Reporting

Partial Public Class rptEtiquetaPrecioProductosPromocionA4

    Public Sub New()
        ' Esta llamada es exigida por el diseñador.
        InitializeComponent()
    End Sub
    Private Class ListaProductos
        Public property id As String
        Public property descripcion As String
        Public property cod_bar As String
        Public property precioVenta As Decimal
        Public property nombrePromocion As String
        Public property precioPromocion As Decimal
        Public property colTxtPrecio As String
        Public property col as Integer
        Public Property vFechaImpYCodBarra As String

        Public ReadOnly Property vPrecioUnitario() As Object
            Get
                ' Puts the caption text before the sale price formatted as currency in the current
                ' culture. The promotional price is not used here.
                Return String.Format("{0} {1}", colTxtPrecio, String.Format("{0:C}", precioVenta))
            End Get
        End Property

        Public Sub New(ByVal _id As Object, ByVal _descripcion As Object, _cod_bar As Object, ByVal _precioVenta As Object, ByVal _nombrePromocion As Object, ByVal _precioPromocion As Object, ByVal _coltxtPrecio As Object, ByVal _col As Object)
            ' The arguments are Object, so each is converted to its property type at run time. A
            ' value that cannot be converted throws here.
            Me.id = _id
            Me.descripcion = _descripcion
            Me.cod_bar = _cod_bar
            Me.precioVenta = _precioVenta
            Me.nombrePromocion = _nombrePromocion
            Me.precioPromocion = _precioPromocion
            Me.colTxtPrecio = _coltxtPrecio
            Me.col = _col
            ' The print date comes from the session when the label is constructed, not when the
            ' report renders.
            Me.vFechaImpYCodBarra = Format(ClsVariablesSesion.Instancia.FechaHoy, "dd-MM-yyyy") & " | Cod. Barra " & _cod_bar
        End Sub
    End Class

    ''' <summary>
    ''' Describes a grid layout, where y is the number of labels per row.
    ''' </summary>
    Private Class clsXY
        Public Property id As Integer
        Public Property x As Integer
        Public Property y As Integer
        Public Property valor As String

        Public Sub New(ByVal _id As Object, ByVal _x As Object, ByVal _y As Object, ByVal _valor As Object)
            Me.id = _id
            Me.x = _x
            Me.y = _y
            Me.valor = _valor
        End Sub

    End Class
    Public Sub CargarDatos(ByVal lstProd As List(Of producto), ByVal PromocionLinea As promocion_linea)
        Dim lstBool As List(Of FuncUtiles.datoBooleano)

        lstBool = New List(Of FuncUtiles.datoBooleano)

        ' Binding shows "valor" and submits "id" from these entries.
        lstBool.Add(New FuncUtiles.datoBooleano(True, "Sí"))
        lstBool.Add(New FuncUtiles.datoBooleano(False, "No"))


        'valores disponibles
        Me.Report.ReportParameters("parMostrarPrecioUnitario").AvailableValues.DisplayMember = "valor"
        Me.Report.ReportParameters("parMostrarPrecioUnitario").AvailableValues.ValueMember = "id"
        Me.Report.ReportParameters("parMostrarPrecioUnitario").AvailableValues.DataSource = lstBool

        Dim UbicProducto = New List(Of clsXY) From {
         New clsXY(1, 0, 3, "Gondola"),
         New clsXY(2, 2, 2, "Verduleria"),
         New clsXY(3, 2, 1, "Oferta"),
         New clsXY(4, 1, 1, "Grande")
     }

        Dim lst = New List(Of ListaProductos)
        ' With layout 3, y is 1. Every label gets col 1, and fila goes up by one for each product.
        Dim posGrid = UbicProducto.Find(Function(w) w.id = 3)

        Dim fila As Integer
        Dim inCol As Integer

        For Each prod As producto In lstProd
            inCol += 1
            Dim precioCalculado = prod.vPrecioVta


            ' A PORCENTAJE discount of 10 on a price of 250 gives 25, rounded to 2 decimals, for a
            ' result of 225. IMPORTE subtracts the amount as it is. Any other tipo, or a discount
            ' of zero or less, keeps the sale price.
            If PromocionLinea.descuento > 0 Then
                If PromocionLinea.tipo = "PORCENTAJE" Then
                    Dim descuento = Math.Round((PromocionLinea.descuento * prod.vPrecioVta) / 100, 2)
                    precioCalculado = precioCalculado - descuento
                ElseIf PromocionLinea.tipo = "IMPORTE" Then
                    precioCalculado = precioCalculado - PromocionLinea.descuento
                End If
            End If


            ' fila is stored in id, so id carries the row number and inCol the column.
            lst.Add(New ListaProductos(fila, prod.descripcion, prod.cod_bar, prod.vPrecioVta, PromocionLinea.descripcion, precioCalculado, "Precio Unitario", inCol))

            ' The row is full, so the column counter restarts and the next product starts a new
            ' row.
            If inCol = posGrid.y Then
                inCol = 0
                fila += 1
            End If
        Next

        Me.Crosstab1.DataSource = lst

        Me.TextBox5.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(180.0, Telerik.Reporting.Drawing.UnitType.Point)


    End Sub

    Private Sub rptEtiquetaPrecioProductosPromocionA4_ItemDataBinding(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ItemDataBinding
        Dim processingReport = CType(sender, Telerik.Reporting.Processing.Report)
        ' Reads the value chosen at run time from the processing instance, not the report
        ' definition.
        Dim mostrarPrecio = processingReport.Parameters("parMostrarPrecioUnitario").Value

        Me.txtPrecioVta.Visible = mostrarPrecio
        Me.txtStrPrecioUnitario.Visible = mostrarPrecio

    End Sub
End Class
