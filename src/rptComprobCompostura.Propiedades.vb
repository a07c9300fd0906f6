' Builds the two property tables of the repair-order voucher report, one for the client and one
' for the provider. ArmarPropiedades walks each stock product of the order and gathers its
' product-level and stock-level property values into one shared list. It then splits that list by
' visibility code: C and T go to the client table, and P and T go to the provider table. In
' reduced mode, AdecuarReducida fills the client table with one summary row per product instead.
' getTipoProp turns a property's owner into the group heading shown in both tables. With Option
' Compare Text, every string comparison made with = ignores case.
Option Compare Text

Imports System.Data
Imports gSQL = modFunciones.ClsSQL
Imports gFun = modFunciones.ClsFun
Imports gEnumerados = modEntities.Enumerados
Imports modEntities

Partial Public Class rptComprobCompostura
    Inherits Telerik.Reporting.Report

    Private Sub ArmarPropiedades()
        Dim lstPropiedadesCliente = New List(Of propiedad_producto)
        Dim lstPropiedadesProveedor = New List(Of propiedad_producto_stk)
        ' Holds anonymous rows typed as Object, so member access on them in the later queries is
        ' late-bound at run time.
        Dim lstGeneral = New List(Of Object)

        ' Stock property values are read for a time window: from the order's creation to its
        ' latest communication line, or to the current time when there are no lines.
        Dim fechaI = Orden.fecha_hora
        Dim fechaF = ClsMain.FechaHora
        If Orden.v_Comunicacion.lst_ComunicacionLinea.Count > 0 Then
            fechaF = Orden.v_Comunicacion.lst_ComunicacionLinea.Max(Function(x) x.fechahora)
        End If

        For Each opStk In Orden.lst_OrdenProducto_stk.FindAll(Function(x) x.tipo.ToUpper = "PRODUCTO_STK").OrderByDescending(Function(x) x.tipo)
            Dim lstPropiedades = New List(Of propiedad)
            ' Properties defined on every parent category, plus the product's own category, make
            ' up the catalog that gives each value its title, order and visibility.
            For Each Rubro In opStk.Producto_stk.Producto.Rubro.RubrosPadres
                lstPropiedades.AddRange(Rubro.lst_Propiedad)
            Next
            lstPropiedades.AddRange(opStk.Producto_stk.Producto.Rubro.lst_Propiedad)

            'Debe ir la propiedad X del stk.
            Dim lstPropStk = opStk.Producto_stk.v_lstPropiedadesProductoStk(fechaI, fechaF)

            'Agregarle Propiedades del producto para el comprobante del cliente
            Dim Visibilidad = ""
            ' Visibilidad records which sides lack any visible property. If nothing is visible to
            ' the client, it becomes C.
            If Not opStk.Producto_stk.Producto.lst_PropiedadProducto.Exists(Function(x) x.Propiedad.visibilidad = "T" Or x.Propiedad.visibilidad = "C") And Not lstPropStk.Exists(Function(x) x.Propiedad.visibilidad = "T" Or x.Propiedad.visibilidad = "C") Then Visibilidad = "C"

            ' If nothing is visible to the provider either, C becomes T. Otherwise it becomes P.
            ' Example: a product whose only property is C gives P.
            If Not opStk.Producto_stk.Producto.lst_PropiedadProducto.Exists(Function(x) x.Propiedad.visibilidad = "T" Or x.Propiedad.visibilidad = "P") And Not lstPropStk.Exists(Function(x) x.Propiedad.visibilidad = "T" Or x.Propiedad.visibilidad = "P") Then
                If Visibilidad = "" Then Visibilidad = "P" Else Visibilidad = "T"
            End If
            Dim lstPropEstadoCliente = New List(Of propiedad_producto)
            ' For an uncovered side, an ORDER property carrying that visibility is added to the
            ' product's own list, which changes the shared product object.
            If Visibilidad <> "" Then
                Dim propProd = New propiedad_producto With {.producto_id = opStk.Producto_stk.producto_id}
                propProd.Propiedad.pertenece = "ORDEN"
                propProd.Propiedad.visibilidad = Visibilidad
                opStk.Producto_stk.Producto.lst_PropiedadProducto.Add(propProd)
                lstPropEstadoCliente.Add(propProd)
            End If

            Dim bCopiarProp = True
            ' When the stock item already has a property owned by PRODUCTO, the product-level rows
            ' are excluded through the Where clause below.
            If opStk.Producto_stk.lst_PropiedadProducto_stk.Exists(Function(x) x.Propiedad.pertenece = "PRODUCTO") Then
                bCopiarProp = False
            End If


            ' Product-level values and stock-level values in the window are merged into one row
            ' shape. Stock values that are blank or only whitespace are skipped.
            lstGeneral.AddRange(( _
                (From pp In opStk.Producto_stk.Producto.lst_PropiedadProducto Join pr In lstPropiedades On pp.propiedad_id Equals pr.id Where bCopiarProp Select New With {.tipo = getTipoProp(pr.pertenece), .producto_stk_prop_id = pp.producto_stk_propiedad_id, .producto_stk_id = opStk.producto_stk_id, .producto_prop_id = pp.producto_propiedad_id, .propiedad = pr.titulo, .descripcion = pr.descripcion, .valor = pp.valor, .responsable = pp.responsable, .producto = opStk.producto_stk.producto_id, .stk_prop_id = "", .orden = pr.orden, .visibilidad = pr.visibilidad}) _
                ).Union((From pps In lstPropStk Join pr In lstPropiedades On pps.propiedad_id Equals pr.id Where pps.valor.Trim.Length > 0 Select New With {.tipo = getTipoProp(pr.pertenece), .producto_stk_prop_id = 0, .producto_stk_id = opStk.producto_stk_id, .producto_prop_id = 0, .propiedad = pr.titulo, .descripcion = pr.descripcion, .valor = pps.valor, .responsable = pps.responsable, .producto = opStk.producto_stk.producto_id, .stk_prop_id = pps.producto_stk_propiedad_id, .orden = pr.orden, .visibilidad = pr.visibilidad}) _
                ).ToList
            )

            ' lstGeneral builds up across products, so this fallback only runs while no row at all
            ' has been gathered yet.
            If lstGeneral.Count = 0 Then
                lstGeneral.AddRange((From x In lstPropEstadoCliente Select New With {.tipo = "ESTADO", .producto_stk_prop_id = 0, .producto_stk_id = opStk.producto_stk_id, .producto_prop_id = x.producto_propiedad_id, .propiedad = x.Propiedad.titulo, .descripcion = x.Propiedad.descripcion, .valor = "", .responsable = x.responsable, .producto = opStk.producto_stk.producto_id, .stk_prop_id = "", .orden = 1, .visibilidad = x.Propiedad.visibilidad}).ToList)
            End If
        Next


        ' The client table is filled here only for the full voucher. In reduced mode,
        ' AdecuarReducida fills it.
        If Not comprobanteReducido Then
            Dim ctbCliProp2 = (From gn In lstGeneral Where (gn.visibilidad = "C" Or gn.visibilidad = "T")).ToList
            ' The visibility field is dropped and the title is trimmed before binding.
            Dim lstFinal = (From x In ctbCliProp2 Select New With {.tipo = x.tipo, .producto_stk_prop_id = x.producto_stk_prop_id, .producto_stk_id = x.producto_stk_id, .producto_prop_id = x.producto_prop_id, .propiedad = Trim(x.propiedad), .descripcion = x.descripcion, .valor = x.valor, .responsable = x.responsable, .producto = x.producto, .stk_prop_id = x.stk_prop_id, .orden = x.orden}).ToList
            ctbCliProp.DataSource = lstFinal
        End If

        Dim ctbProvProp2 = (From gn In lstGeneral Where (gn.visibilidad = "P" Or gn.visibilidad = "T")).ToList
        Dim lstFinal2 = (From x In ctbProvProp2 Select New With {.tipo = x.tipo, .producto_stk_prop_id = x.producto_stk_prop_id, .producto_stk_id = x.producto_stk_id, .producto_prop_id = x.producto_prop_id, .propiedad = Trim(x.propiedad), .descripcion = x.descripcion, .valor = x.valor, .responsable = x.responsable, .producto = x.producto, .stk_prop_id = x.stk_prop_id, .orden = x.orden}).ToList
        ctbProvProp.DataSource = lstFinal2
    End Sub

    Private Sub AdecuarReducida()
        ' Gives one row per stock product, labelled with its code and description plus its brand,
        ' and no property values.
        If comprobanteReducido Then
            txtCliProducto.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            ctbCliProp.DataSource = (From op In Orden.lst_OrdenProducto_stk Where op.tipo.ToUpper = "PRODUCTO_STK" Select New With {.producto_stk_id = op.producto_stk_id, .producto_prop_id = "", .vTipoProp = "CARACTERÍSTICAS", .vProducto = op.Producto_stk.Producto.vCodDesc & " " & op.Producto_stk.Producto.v_Marca, .responsable = "", .stk_prop_id = 0}).ToList
        End If
    End Sub

    Private Function getTipoProp(pertenece As String) As String
        ' Unknown owners give an empty heading.
        Select Case pertenece.ToUpper
            Case "PRODUCTO", "PRODUCTO_STK", "ORDEN"
                Return "CARACTERÍSTICAS"
            Case "ESTADO"
                Return "ESTADO"
            Case "PREGUNTA"
                Return "PREGUNTAS"
            Case Else
                Return ""
        End Select
    End Function
End Class
