' Builds multi-value Telerik report parameters from product properties and adds a crosstab filter
' for each, with one parameter per property name. The public overloads gather propiedad_producto
' rows, either from the database or from lists already loaded on the products, keep only
' product-level SELECCION or MULTIPLE properties, and hand them to the private overload. At render
' time each filter calls the shared tienePropiedad with the row's "name,value" list and the
' selected values. Option Compare Text makes the = string comparisons in this file
' case-insensitive.
Option Compare Text

Imports Telerik.Reporting

Public Class ClsPropiedadProducto


    Public Sub CrearParametros(ByVal lstProd As List(Of modEntities.producto), ByVal optimizarPropiedades As Boolean, ByRef rpt As Report, ByRef ctb As Crosstab)

        Dim lstPP As New List(Of modEntities.propiedad_producto)
        Dim lstPV As List(Of modEntities.propiedad_valor)
        If optimizarPropiedades Then
            ' Loads the properties for all products in one query and their values in one more,
            ' then attaches both back to each product instead of reading each product's preloaded
            ' list.
            lstPP = modEntities.propiedad_producto.FillListByProductoIds(lstProd.Select(Function(x) x.id).ToList, modEntities.ClsVariablesSesion.Instancia.getConn)
            lstPP = lstPP.FindAll(Function(x) x.Propiedad.pertenece = "PRODUCTO" And (x.Propiedad.tipo = "SELECCION" Or x.Propiedad.tipo = "MULTIPLE"))

            lstPV = modEntities.propiedad_valor.FillListByPropiedadIds(lstPP.Select(Function(x) x.propiedad_id).Distinct.ToList, modEntities.ClsVariablesSesion.Instancia.getConn)

            For Each pp In lstPP
                ' Only the first propiedad_valor found for the property is attached; a property
                ' with none gets an empty object.
                Dim pv = lstPV.Find(Function(x) x.propiedad_id = pp.propiedad_id)
                If pv IsNot Nothing Then
                    pp.Propiedad_valor = pv
                Else
                    pp.Propiedad_valor = New modEntities.propiedad_valor
                End If
            Next
            For Each p In lstProd
                Dim lstPPAux = lstPP.FindAll(Function(x) x.producto_id = p.id)
                If lstPPAux IsNot Nothing Then
                    p.lst_PropiedadProducto = lstPPAux
                Else
                    p.lst_PropiedadProducto = New List(Of modEntities.propiedad_producto)
                End If
            Next
        Else
            For Each prod In lstProd
                ' Relies on each product's lst_PropiedadProducto already being filled, with its
                ' Propiedad set, since the filter reads pertenece and tipo from it.
                lstPP.AddRange(prod.lst_PropiedadProducto.FindAll(Function(x) x.Propiedad.pertenece = "PRODUCTO" And (x.Propiedad.tipo = "SELECCION" Or x.Propiedad.tipo = "MULTIPLE")))
            Next
        End If
        CrearParametros(lstPP, rpt, ctb)
    End Sub

    Private Sub CrearParametros(ByRef lstPP As List(Of modEntities.propiedad_producto), ByRef rpt As Report, ByRef ctb As Crosstab)

        Dim cont As Integer = 0
        ' Groups by trimmed property name, so names that differ only in surrounding spaces share
        ' one parameter.
        For Each ppx As IEnumerable(Of modEntities.propiedad_producto) In lstPP.GroupBy(Function(p) p.vNombreProp.Trim, Function(Trim, a) New With {Trim, .Group = a}).Select(Function(a) a.Group).ToList
            Dim lstPropProd = ppx.ToList()
            ' Every parameter offers a "SIN ESPECIFICAR" choice; if no row carries that value, a
            ' synthetic entry is inserted first so the choice is still listed.
            If Not lstPropProd.Exists(Function(x) x.valor.ToUpper = "SIN ESPECIFICAR") Then
                Dim propProd As New modEntities.propiedad_producto
                propProd.Propiedad.nombre = ppx.First.vNombreProp
                propProd.valor = "SIN ESPECIFICAR"
                lstPropProd.Insert(0, propProd)
            End If

            ' Key fields give the anonymous type value equality, so each name/value pair appears
            ' once; parametro is "name,valor", e.g. "Color,Rojo", the format getLstPV builds and
            ' tienePropiedad splits.
            Dim lstPV = lstPropProd.GroupBy(Function(pp) New With {Key pp.vNombreProp, Key pp.valor}, Function(a, b) New With {Key .vNombreProp = a.vNombreProp, Key .valor = a.valor, Key .parametro = String.Join(",", {a.vNombreProp, a.valor})}).ToList

            Dim nombreParam = modFunciones.FuncUtiles.SinCaracteresEspeciales(ppx.First.vNombreProp.Trim)
            ' For example a sanitized name "Color (Base)" becomes "Color__Base_", giving the
            ' parameter name parColor__Base_.
            nombreParam = nombreParam.Replace(" ", "_").Replace("(", "_").Replace(")", "_")
            Dim parPV As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter With {
                    .Name = "par" & nombreParam,
                    .Type = ReportParameterType.String,
                    .Text = ppx.First.vNombreProp,
                    .AutoRefresh = False,
                    .MultiValue = True,
                    .AllowNull = True
                    }
            parPV.AvailableValues.DisplayMember = "valor"
            parPV.AvailableValues.ValueMember = "parametro"
            parPV.AvailableValues.Sortings.Add(New Sorting("=valor", SortDirection.Asc))
            parPV.AvailableValues.DataSource = lstPV
            parPV.Visible = True

            ' A clashing name gets the running counter appended: the first clash gives parColor0,
            ' the next parColor1; cont only advances on a clash.
            If rpt.ReportParameters.IndexOf(parPV.Name) > -1 Then
                parPV.Name = parPV.Name & cont
                cont += 1
            End If

            rpt.ReportParameters.Add(parPV)
            ' The identifier lstPV inside the expression string is resolved by the report engine
            ' for each row, not this method's local list; rows are kept where tienePropiedad
            ' returns True.
            ctb.Filters.Add(New Filter("= modReportes.ClsPropiedadProducto.tienePropiedad(lstPV, Parameters." & parPV.Name & ".Value)", FilterOperator.Equal, "=True"))
        Next

        Return
    End Sub

    Public Sub CrearParametros(ByVal lstProdStk As List(Of modEntities.producto_stk), ByRef rpt As Report, ByRef ctb As Crosstab)

        Dim lstPV As New List(Of modEntities.propiedad_producto)
        ' Same load-and-attach steps as the optimized product path, keyed by the stock rows'
        ' producto_id and always read from the database.
        lstPV = modEntities.propiedad_producto.FillListByProductoIds(lstProdStk.Select(Function(x) x.producto_id).ToList, modEntities.ClsVariablesSesion.Instancia.getConn)
        lstPV = lstPV.FindAll(Function(x) x.Propiedad.pertenece = "PRODUCTO" And (x.Propiedad.tipo = "SELECCION" Or x.Propiedad.tipo = "MULTIPLE"))

        Dim lstPropVal = modEntities.propiedad_valor.FillListByPropiedadIds(lstPV.Select(Function(x) x.propiedad_id).Distinct.ToList, modEntities.ClsVariablesSesion.Instancia.getConn)

        For Each pp In lstPV
            Dim pv = lstPropVal.Find(Function(x) x.propiedad_id = pp.propiedad_id)
            If pv IsNot Nothing Then
                pp.Propiedad_valor = pv
            Else
                pp.Propiedad_valor = New modEntities.propiedad_valor
            End If
        Next
        For Each ps In lstProdStk
            Dim lstPPAux = lstPV.FindAll(Function(x) x.producto_id = ps.producto_id)
            If lstPPAux IsNot Nothing Then
                ps.lst_PropiedadProducto = lstPPAux
            Else
                ps.lst_PropiedadProducto = New List(Of modEntities.propiedad_producto)
            End If
        Next

        CrearParametros(lstPV, rpt, ctb)

    End Sub

    Public Function getLstPV(lst_PropiedadProducto As List(Of modEntities.propiedad_producto))
        ' Produces "name,valor" strings in the same format as the parameter values, so
        ' tienePropiedad can match them with Contains.
        Return lst_PropiedadProducto.Select(Function(x) String.Join(",", {x.vNombreProp, x.valor})).ToList
    End Function

    ''' <summary>
    ''' Both arguments are untyped and late-bound. With no selection every row passes; otherwise a
    ''' row passes if its list holds any selected string. If nothing matched but SIN ESPECIFICAR was
    ''' selected, the row passes only when it has no entry for sPA, the name taken from the last
    ''' selected value. Example: selection {"Color,Rojo","Color,SIN ESPECIFICAR"} keeps a row
    ''' {"Talle,M"} and drops a row {"Color,Azul"}.
    ''' </summary>
    Public Shared Function tienePropiedad(lstPV, valorParametro) As Boolean
        Dim tiene As Boolean = False
        Dim sPA As String = ""
        Dim valorSE As Boolean = False

        If valorParametro Is Nothing Then
            tiene = True
        Else

            For Each vpx In valorParametro
                ' Split cuts on every comma, so First is the text before the first comma and Last
                ' the text after the last one.
                sPA = CStr(vpx).Split(",").First
                If CStr(vpx).Split(",").Last.ToUpper() = "SIN ESPECIFICAR" Then valorSE = True
                If lstPV.contains(vpx) Then
                    tiene = True
                    Exit For
                End If
            Next

            If Not tiene And valorSE = True Then

                tiene = True '(Si las propiedades no tienen, y es SIN ESPECIFICAR, no filtras nada)
                'tengo el nombre de la propiedad que tiene un valor que no tiene el producto.
                'ahora tengo que verificar que el producto tenga alguna propiedad en esa posicion que no tenga parametro. 
                For Each pvx In lstPV
                    If CStr(pvx).Split(",").First.ToUpper() = sPA.ToUpper Then
                        tiene = False
                    End If
                Next
            End If


        End If



        Return tiene
    End Function

End Class
