' Builds a price-list report whose crosstab shows each product's sale price under every active
' price list. After construction the caller runs CargarDatos, which sets the title and footer
' legend, fills the "ListaDePrecios" parameter with the active lists, and then loads the data.
' Loading runs as a background task while the UI thread pumps messages behind a progress form. The
' task fills the shared Consulta list, which is then projected into flat rows and bound to
' Crosstab1.
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Processing
Imports Telerik.Reporting
Imports System.Drawing.Printing
Imports Telerik.WinControls.UI
Imports modEntities
Imports modFunciones
Imports Newtonsoft.Json

Partial Public Class rptListaPreciosProductosDinamico
#Region "Declaraciones"
    Private lstProducto As List(Of producto) = New List(Of producto)
    Private lstProductoEnStk As List(Of producto_stk) = New List(Of producto_stk)
    Private lstProductoCalculo As List(Of producto_calculo) = New List(Of producto_calculo)
    Private lstDepositosId As List(Of Integer) = New List(Of Integer)
    Private lstPP As List(Of propiedad_producto) = New List(Of propiedad_producto)
#End Region
#Region "Constructor"
    Private inicio As Boolean = True
    Private anchoMaximo
    Private anchoMinimo
    ''' <summary>
    ''' The given session becomes the shared instance, so later reads of the connection and the
    ''' current date go through ClsVariablesSesion.Instancia.
    ''' </summary>
    Public Sub New(VarSession As modEntities.ClsVariablesSesion)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        modEntities.ClsVariablesSesion.Instancia = VarSession


    End Sub
    ''' <summary>
    ''' Header and parameters are set up first; the data load comes last because it is the only step
    ''' that blocks behind a progress form.
    ''' </summary>
    Public Sub CargarDatos()
        ArmarEncabezado()
        CargarParametros()
        CargarConsulta()
    End Sub
#End Region

#Region "Manejo de datos del reporte"
    Private lstListaPrecio As List(Of lista_precio) = New List(Of lista_precio)
    Private Sub CargarConsulta()
        Dim tnProgreso As New System.Windows.Forms.Form
        Try
            tnProgreso = FuncUtiles.CargarBarraDeProgreso()
            ' This must be assigned before ProcesarConsulta, because the background task loops
            ' over lstListaPrecio to price each product.
            lstListaPrecio = ClsEnumerados.Instancia.lstListaPrecioActivas
            ProcesarConsulta()
            FuncUtiles.CerrarBarraDeProgreso(tnProgreso)
        Catch ex As Exception
            ' The progress form is closed on failure as well, and then the exception is passed up
            ' to the caller.
            FuncUtiles.CerrarBarraDeProgreso(tnProgreso)
            Throw ex
        End Try

        If Consulta IsNot Nothing Then
            ' Each row is flattened into the property names the crosstab binds to, such as marca,
            ' nombreLista and precioLista.
            Dim queryDS = (From lp In Consulta
                               Select productoId = lp.producto_id, marcaId = lp.marca_id, marca = lp.vMarca, listaId = lp.lista_id, nombreLista = lp.vListaPrecio, precioLista = lp.vPrecioLista, codigoBarra = lp.vCodigo, descripcion = lp.vDescripcion).ToList
            Crosstab1.DataSource = queryDS
        End If
    End Sub
    Private Sub ArmarEncabezado()
        txtTitulo.Value = "Lista de Precios al: " + ClsVariablesSesion.Instancia.FechaHora.ToShortDateString

        Dim pieLeyenda = cfg_Configuracion.Param_LEYENDA_PIE_LISTA_PRECIOS
        ' The footer is replaced only by a non-blank legend; otherwise the designer's text stays.
        If Not String.IsNullOrWhiteSpace(pieLeyenda) Then
            txtPieLeyenda.Value = pieLeyenda
        End If

    End Sub
    Private Sub CargarParametros()
        ' The parameter's choices list every active price list, showing its name and storing its
        ' id.
        With Crosstab1.Report.ReportParameters("ListaDePrecios").AvailableValues
            .DisplayMember = "vNombreLista"
            .ValueMember = "id"

            Dim queryLpDS = (From lp In ClsEnumerados.Instancia.lstListaPrecioActivas
                            Select lp.id, vNombreLista = lp.nombre).ToList

            .DataSource = queryLpDS

        End With
        ' The default value is an array of all distinct active list ids, so every list starts out
        ' selected.
        Me.Report.ReportParameters("ListaDePrecios").Value = (From lp In ClsEnumerados.Instancia.lstListaPrecioActivas
                                                               Select lp.id).Distinct().ToArray
    End Sub
    Private Sub ProcesarConsulta()
        Dim tarea As Task = New Task(AddressOf CargarTask)
        tarea.Start()
        ' The loop ends only when the task reaches RanToCompletion; DoEvents keeps the progress
        ' form responsive, and a faulted task rethrows its AggregateException here.
        While tarea.Status <> TaskStatus.RanToCompletion
            System.Windows.Forms.Application.DoEvents()
            If tarea.IsFaulted Then Throw tarea.Exception
        End While
    End Sub

    Private Sub CargarTask()
        ' Products are loaded with every filter argument blank, zero, False, Nothing or
        ' Date.MinValue.
        lstProducto = producto.FillListByFilter(ClsVariablesSesion.Instancia.getConn, "", "", "", 0, "", Nothing, "", 0, 0, False, 0, False, False, Nothing, Date.MinValue, False, Nothing, Date.MinValue, "", 0, "", False, Nothing, Nothing, 0)

        Dim lstProductoId As List(Of Integer) = (From x In lstProducto
                         Select x.id).ToList

        ' Calculation data is fetched only when products came back; otherwise Consulta stays
        ' empty.
        If lstProductoId IsNot Nothing AndAlso lstProductoId.Any Then
            lstProductoCalculo = producto_calculo.FillListByProductoIds(lstProductoId, ClsVariablesSesion.Instancia.getConn, 0, 0, Nothing, Date.MinValue, Nothing)
#Disable Warning BC42105 ' La función no devuelve un valor en todas las vías de acceso de código
#Disable Warning BC42105 ' La función no devuelve un valor en todas las vías de acceso de código
            Dim lista_precio_producto = New List(Of lista_precio_producto)
            For Each prod In lstProducto
                For Each lp In lstListaPrecio
                    ' Only this product's calculation rows are passed on, so each price uses just
                    ' its own data.
                    Dim proPre = lstProductoCalculo.FindAll(Function(x) x.producto_id = prod.id)
                    Dim precio As Decimal = prod.ObtenerPrecioVta(proPre, False, 0, lp.id)
                    ' Only positive prices make a row. For example, a product priced 10 in list A
                    ' and 0 in list B gives one row, under A only.
                    If precio > 0 Then
                        Dim pp = New lista_precio_producto
                        pp.producto_id = prod.id
                        pp.lista_id = lp.id
                        pp.marca_id = prod.marca_id
                        pp.vCodigo = prod.cod_bar
                        pp.vDescripcion = prod.descripcion
                        pp.vMarca = prod.MarKa.descripcion
                        pp.vListaPrecio = lp.nombre
                        pp.vPrecioLista = precio
                        Consulta.Add(pp)
                    End If
                Next
            Next
#Enable Warning BC42105 ' La función no devuelve un valor en todas las vías de acceso de código
#Enable Warning BC42105 ' La función no devuelve un valor en todas las vías de acceso de código

        End If
    End Sub

    ''' <summary>
    ''' One crosstab row: a product's price in one list, plus the brand, code and description shown
    ''' beside it.
    ''' </summary>
    Private Class lista_precio_producto
        Public lista_id As Integer
        Public marca_id As Integer
        Public producto_id As Integer
        Public vMarca As String
        Public vCodigo As String = ""
        Public vDescripcion As String = ""
        Public vListaPrecio As String = ""
        Public vPrecioLista As Decimal
    End Class

    ''' <summary>
    ''' The background task writes this list, and the UI thread reads it only after the task has
    ''' completed.
    ''' </summary>
    Private Consulta As List(Of lista_precio_producto) = New List(Of lista_precio_producto)
#End Region
End Class
