' Keeps product-related lists for a Windows Forms layer: it turns a flat category (rubro) list
' into an indented tree, and it loads stock quantities together with their products and related
' data. lst_Rubro supplies the categories, GetArbolRubros walks them by parent id, and TreeRubros
' and TreeRubrosHojas cache that walk on first read. Shared flags read system parameters to choose
' between quantity mode, stock mode or both. FindProductosCantidad fetches products, then
' quantities, calculations, promotion lines and optional properties by product id, and links them
' onto each quantity row while a progress form is shown. Option Compare Text makes string tests
' such as "1" = GetValor(...) case-insensitive.
Option Compare Text

Imports System.Windows.Forms
Imports modEntities

Public Class ClsProducto
    Inherits modEntities.ClsMain

    Private _lst_Rubro As List(Of rubro)
    Public Property lst_Rubro As List(Of rubro)
        Get
            ' On first read the categories come from ClsEnumerados.Instancia; assigning Nothing
            ' later makes the next read fetch them again.
            If IsNothing(_lst_Rubro) Then
                _lst_Rubro = New List(Of rubro)
                _lst_Rubro = ClsEnumerados.Instancia.lst_Rubro
            End If
            Return _lst_Rubro
        End Get
        Set(ByVal value As List(Of rubro))
            _lst_Rubro = value
        End Set
    End Property

    Private _treeRubros As List(Of rubro)
    Public ReadOnly Property TreeRubros(Optional ByVal incluirItemTodos As Boolean = False) As List(Of rubro)
        Get
            If IsNothing(_treeRubros) Then
                _treeRubros = New List(Of rubro)
                _treeRubros = GetArbolRubros(0, "", incluirItemTodos)
            End If

            Return _treeRubros
        End Get
    End Property

    Private _treeRubrosHojas As List(Of rubro)
    Public ReadOnly Property TreeRubrosHojas(Optional ByVal incluirItemTodos As Boolean = False) As List(Of rubro)
        Get
            If IsNothing(_treeRubrosHojas) Then
                _treeRubrosHojas = New List(Of rubro)
                ' TreeRubrosHojas keeps its own cache, separate from TreeRubros, and incluirItemTodos
                ' only matters on the first read.
                _treeRubrosHojas = GetArbolRubros(0, "", incluirItemTodos).Where(Function(r) r.v_lst_Hijos.Count = 0).ToList
            End If

            Return _treeRubrosHojas
        End Get
    End Property

    ''' <summary>
    ''' Depth-first walk: each child of Id is added, then its whole subtree, before the next
    ''' sibling. With A (id 1, parent 0) and B (id 2, parent 1), GetArbolRubros(0, "") yields A
    ''' labelled "A", then B labelled "A -&gt; B". It writes DescripcionModif on the category
    ''' objects themselves, so the latest walk's labels win. Parent ids must form a tree, because
    ''' the recursion follows them with no visited check.
    ''' </summary>
    Public Function GetArbolRubros(ByVal Id As Integer, ByVal Separador As String, Optional ByVal incluirItemTodos As Boolean = False) As List(Of rubro)
        Dim arbol As New List(Of rubro)
        If incluirItemTodos Then
            Dim Todos As New rubro
            Todos.DescripcionModif = "(TODOS)"
            arbol.Add(Todos)
        End If
        ' ToList takes a snapshot of the children before the loop.
        For Each r In (From x As rubro In Me.lst_Rubro Where x.rubro_padre_id = Id).ToList
            r.DescripcionModif = Separador & r.descripcion
            arbol.Add(r)
            arbol.AddRange(GetArbolRubros(r.id, r.DescripcionModif & " -> ", False))
        Next
        Return arbol
    End Function

    ''' <summary>
    ''' Only categories with no children are added, but recursion still enters every category so
    ''' that deeper leaves are found. With A and its leaf child B, only B is returned, labelled "A
    ''' -&gt; B". The path is built from descripcion, not DescripcionModif, and A's label is left
    ''' untouched.
    ''' </summary>
    Public Function GetArbolRubrosHojas(ByVal Id As Integer, ByVal Separador As String, Optional ByVal incluirItemTodos As Boolean = False) As List(Of rubro)
        Dim arbol As New List(Of rubro)
        If incluirItemTodos Then
            Dim Todos As New rubro
            Todos.DescripcionModif = "(TODOS)"
            arbol.Add(Todos)
        End If
        For Each r In (From x As rubro In Me.lst_Rubro Where x.rubro_padre_id = Id).ToList
            If r.v_lst_Hijos.Count = 0 Then
                r.DescripcionModif = Separador & r.descripcion
                arbol.Add(r)
            End If
            arbol.AddRange(GetArbolRubrosHojas(r.id, Separador & r.descripcion & " -> ", False))
        Next
        Return arbol
    End Function

    Public Shared ReadOnly Property UsaProductoCantidad As Boolean
        Get
            ' Setting the combine parameter turns this on even when "USA PRODUCTO_CANTIDAD" is not
            ' "1".
            Return CombinaProductoStkYCantidad OrElse "1" = modEntities.parametro.GetValor("USA PRODUCTO_CANTIDAD")
        End Get
    End Property

    Public Shared ReadOnly Property CombinaProductoStkYCantidad As Boolean
        Get
            Return "1" = modEntities.parametro.GetValor("COMBINA PRODUCTO STOCK Y CANTIDAD")
        End Get
    End Property

    Public Shared ReadOnly Property UsaProductoStock As Boolean
        Get
            ' Combine set: stock and quantity are both true. Combine unset and quantity "1":
            ' quantity only. Neither set: stock only. So exactly one mode is on unless combining.
            Return CombinaProductoStkYCantidad OrElse UsaProductoCantidad = False
        End Get
    End Property


    Private _lst_Producto As List(Of producto)
    Public Property lst_Producto As List(Of producto)
        Get
            ' The getter never returns Nothing; a null list is replaced with an empty one. The two
            ' lists below work the same way.
            If IsNothing(_lst_Producto) Then
                _lst_Producto = New List(Of producto)
            End If
            Return _lst_Producto
        End Get
        Set(ByVal value As List(Of producto))
            _lst_Producto = value
        End Set
    End Property

    Private _lst_ProductoCantidad As List(Of producto_cantidad)
    Public Property lst_ProductoCantidad As List(Of producto_cantidad)
        Get
            If IsNothing(_lst_ProductoCantidad) Then
                _lst_ProductoCantidad = New List(Of producto_cantidad)
            End If
            Return _lst_ProductoCantidad
        End Get
        Set(ByVal value As List(Of producto_cantidad))
            _lst_ProductoCantidad = value
        End Set
    End Property

    Private _lst_Producto_stk As List(Of producto_stk)
    Public Property lst_Producto_stk As List(Of producto_stk)
        Get
            If IsNothing(_lst_Producto_stk) Then
                _lst_Producto_stk = New List(Of producto_stk)
            End If
            Return _lst_Producto_stk
        End Get
        Set(ByVal value As List(Of producto_stk))
            _lst_Producto_stk = value
        End Set
    End Property

    ''' <summary>
    ''' A flat row for showing stock per product and deposit. Its object-typed properties are
    ''' created on first read, so reading them never yields Nothing.
    ''' </summary>
    Public Class ProductoStockVista
        Property id As Integer
        Property cantidad As Decimal
        Property Rubro As String
        Property descripcion As String
        Private Property _Producto As producto
        Public Property Producto As producto
            Get
                If IsNothing(_Producto) Then _Producto = New producto
                Return _Producto
            End Get
            Set(value As producto)
                _Producto = value
            End Set
        End Property
        Property marca As String
        Property cod_bar As String
        Property cod_bar_proveedor As String
        Property v_PrecioPublico As Decimal
        Property vCostoBruto As Decimal
        Property stockminimo As Integer
        Property producto_id As Integer
        Private Property _Producto_stk As producto_stk
        Public Property Producto_stk As producto_stk
            Get
                If IsNothing(_Producto_stk) Then _Producto_stk = New producto_stk
                Return _Producto_stk
            End Get
            Set(value As producto_stk)
                _Producto_stk = value
            End Set
        End Property
        Property deposito_id As Integer
        Property vDeposito As String
        Property v_Propiedades As String
        Property precioMayorista As Decimal
        Property rubro_id As Integer

        Property vTotalCostoBruto As Decimal
        Property vTotalPrecioPublico As Decimal

        Private _ProductoCantidad As producto_cantidad
        Public Property ProductoCantidad As producto_cantidad
            Get
                If IsNothing(_ProductoCantidad) Then _ProductoCantidad = New producto_cantidad
                Return _ProductoCantidad
            End Get
            Set(value As producto_cantidad)
                _ProductoCantidad = value
            End Set
        End Property

        Private _Deposito As deposito
        Public Property Deposito As deposito
            Get
                If IsNothing(Me._Deposito) Then Me._Deposito = New deposito
                Return _Deposito
            End Get
            Set(ByVal value As deposito)
                _Deposito = value
            End Set
        End Property

    End Class
    ''' <summary>
    ''' The local lst_Producto shadows the class property, which this method leaves unchanged; only
    ''' lst_ProductoCantidad is replaced.
    ''' </summary>
    Public Sub FindProductosCantidad(ByVal SucursalID As Integer, Optional ByVal baja As Boolean = False,
                                Optional ByVal lstRubrosIds As String = "", Optional ByVal lstDepositosIds As List(Of Integer) = Nothing)
        ' CInt(baja) passes -1 for True and 0 for False as the last filter argument.
        Dim lst_Producto As List(Of producto) = producto.FillListByFilter(getConn, , , , , , , lstRubrosIds, CInt(baja))

        Dim __lstProductosId = lst_Producto.Select(Function(p) p.id).Distinct.ToList
        ' Quantity rows are limited to the branch and, when given, to the listed deposits.
        Me.lst_ProductoCantidad = producto_cantidad.FillListBySucursalProductoIds(SucursalID, __lstProductosId, getConn, lstDepositosIds)

        Dim lst_Producto_calculo As New List(Of producto_calculo)
        Dim lstProductosId = lst_Producto.Select(Function(p) p.id).Distinct.ToList
        ' Calculations and promotion lines are fetched once for all products and split per product
        ' in the loop below.
        lst_Producto_calculo = producto_calculo.FillListByProductoIds(lstProductosId, getConn, , , , , lstDepositosIds)

        Dim lstPromoLinea As List(Of promocion_linea)
        Dim lstProductosId2 = lst_Producto.Select(Function(p) p.id).Distinct.ToList
        lstPromoLinea = promocion_linea.FillListByProductoIds(lstProductosId2, getConn)

        '********Propiedades
        Dim lstPropiedadProducto As New List(Of propiedad_producto)
        ' When this setting is off, the list stays empty and each product gets an empty property
        ' list.
        If modEntities.cfg_Configuracion.Param_USA_PROPIEDAD_PRODUCTO Then
            Dim __lstProductosIdProp As List(Of Integer) = lst_Producto.Select(Function(p) p.id).Distinct.ToList
            lstPropiedadProducto = propiedad_producto.FillListByProductoIds(__lstProductosIdProp, getConn)

            Dim ListPropValor As New List(Of propiedad_valor)
            Dim __lstPropId As List(Of Integer) = lstPropiedadProducto.Select(Function(p) p.propiedad_id).Distinct.ToList
            ListPropValor = modEntities.propiedad_valor.FillListByPropiedadIds(__lstPropId, getConn)
            For Each propProd In lstPropiedadProducto
                ' Each product property gets the first value whose propiedad_id matches, or
                ' Nothing if none does.
                propProd.Propiedad_valor = ListPropValor.Find(Function(x) x.propiedad_id = propProd.propiedad_id)
            Next
        End If

        Dim frm_progress As New Form
        Dim BarraProgreso As New ProgressBar
        Dim lbl_progress As New Label

        ' The helper returns the form that is shown; it drives the bar and label created above.
        frm_progress = modFunciones.FuncUtiles.FormularioProgreso(BarraProgreso, lbl_progress)
        BarraProgreso.Maximum = Me.lst_ProductoCantidad.Count
        frm_progress.Show()


        For Each producto_cantidad In Me.lst_ProductoCantidad
            ' The row's product must be in lst_Producto, since Find returns Nothing otherwise.
            ' Rows with the same producto_id share one product, so the assignments below repeat
            ' for each such row with the same result.
            producto_cantidad.Producto = lst_Producto.Find(Function(x) x.id = producto_cantidad.producto_id)
            ' The product gets every quantity row for itself; for example, two deposits give a
            ' list of two.
            producto_cantidad.Producto.lst_Producto_cantidad = Me.lst_ProductoCantidad.Where(Function(pcal) pcal.producto_id = producto_cantidad.producto_id).ToList
            producto_cantidad.Producto.lstProductoCalculo = lst_Producto_calculo.Where(Function(pcal) pcal.producto_id = producto_cantidad.producto_id).ToList
            ' Only promotion lines of the session's company are kept.
            producto_cantidad.Producto.lst_Promocion_linea = lstPromoLinea.Where(Function(pl) pl.producto_id = producto_cantidad.producto_id And
                                                                                 pl.Promocion.empresa_id = ClsVariablesSesion.Instancia.Empresa.id).ToList

            producto_cantidad.Producto.lst_PropiedadProducto = lstPropiedadProducto.FindAll(Function(x) x.producto_id = producto_cantidad.producto_id)

            producto_cantidad.Producto.listaPrecioId = 0
            ' The bar advances once per quantity row, up to its maximum.
            BarraProgreso.Value += 1
            ' For example, 3 of 8 rows gives 37.5%.
            lbl_progress.Text = "Cargando Productos: " & Math.Round((BarraProgreso.Value * 100) / BarraProgreso.Maximum, 2) & "%"
            ' DoEvents lets the progress form repaint during this loop, which runs on the UI
            ' thread.
            System.Windows.Forms.Application.DoEvents()
        Next
        frm_progress.Close()

    End Sub

End Class
