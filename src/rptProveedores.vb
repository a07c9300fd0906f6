' Builds a supplier listing report. CargarDatos loads suppliers and their entities, phones, mails
' and category links into the class's lists, optionally keeps or drops reconciled suppliers, and
' fills the category, province and locality parameters with every value preselected. When the
' table binds, ctbListado_ItemDataBinding joins those lists in memory into flat rows filtered by
' the chosen categories. CargarDatos must run before the report renders, because the binding
' handler reads only the lists that CargarDatos fills. Under Option Compare Text, every = string
' comparison in the file ignores case.
Option Compare Text

Imports modEntities, modFunciones
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class rptProveedores
    ''' <summary>
    ''' Suppliers to list. CargarDatos replaces this with the loaded and optionally filtered list,
    ''' and the binding handler reads it.
    ''' </summary>
    Dim lst As List(Of proveedor) = New List(Of proveedor)
    Dim lstEnti As List(Of entidad) = New List(Of entidad)
    Dim lstTel As List(Of telefono) = New List(Of telefono)
    Dim lstMail As List(Of mail) = New List(Of mail)
    Dim lstPPCat As List(Of proveedor_proveedor_categoria) = New List(Of proveedor_proveedor_categoria)
    ''' <summary>
    ''' Set to the table being bound each time ctbListado binds, so the handler can reach its
    ''' report's parameters.
    ''' </summary>
    Dim Table As Processing.Table

    Public Sub New()
        InitializeComponent()
    End Sub


    ''' <summary>
    ''' When conciliado is Nothing, every loaded supplier is kept; True keeps only reconciled
    ''' suppliers and False removes them.
    ''' </summary>
    Public Sub CargarDatos(Optional conciliado As Boolean? = Nothing)
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        Dim fh As DateTime = ClsMain.FechaHora
        txtImpresion.Value = "Impresión: " & fh.ToShortDateString & " " & fh.ToShortTimeString

        lst = proveedor.FillListConRestricciones(ClsVariablesSesion.Instancia.getConn, , , False).ToList
        ' Related rows are fetched in batches keyed by the distinct entity or supplier ids, so the
        ' later joins run in memory rather than per supplier.
        lstEnti = entidad.FillListByEntidadIds(lst.Select(Function(p) p.entidad_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
        lstTel = telefono.FillListByEntidadIds(lst.Select(Function(p) p.entidad_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
        lstMail = mail.FillListByEntidadIds(lst.Select(Function(p) p.entidad_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
        lstPPCat = proveedor_proveedor_categoria.FillListByProveedorIds(lst.Select(Function(p) p.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)

        Dim car = ClsEnumerados.Instancia.lstCaracteristicaActivas.Find(Function(x) x.tipo = "PROVEEDOR CONCILIADO")


        ' The reconciled filter applies only when a value was passed and an active characteristic
        ' of that type exists. A supplier counts as reconciled when its entity carries that
        ' characteristic with description "SI".
        If Not car Is Nothing AndAlso conciliado.HasValue Then
            If conciliado Then
                ' SI SOLAMENTE MOSTRAMOS LOS CONCILIADOS 
                lst = lst.FindAll(Function(p)
                                      Return p.Entidad.lstEntidadCaracteristica.Exists(Function(x)
                                                                                           Return x.Caracteristica.tipo = "PROVEEDOR CONCILIADO" And x.Caracteristica.descripcion.ToUpper = "SI"
                                                                                       End Function)
                                  End Function)

            Else
                ' SI ELIMINAMOS LOS CONCILIADOS DEL LISTADO
                lst = lst.FindAll(Function(p)
                                      Return Not p.Entidad.lstEntidadCaracteristica.Exists(Function(x)
                                                                                               Return x.Caracteristica.tipo = "PROVEEDOR CONCILIADO" And x.Caracteristica.descripcion.ToUpper = "SI"
                                                                                           End Function)
                                  End Function)

            End If
        End If

        For Each prov In lst
            With prov
                ' Each supplier gets its own category links, which the binding handler uses both
                ' to filter by category and to pick the category id for each row.
                .lst_ProveedorProveedorCategoria = lstPPCat.FindAll(Function(x) x.proveedor_id = prov.id)
            End With

        Next

        ' The "Sin Categoria" entry goes first, followed by the distinct categories found in the
        ' links. Its id is left unset, and that id is the one the binding handler checks with
        ' Contains(0).
        Dim catsel As New List(Of proveedor_categoria)
        Dim catnone As New proveedor_categoria
        catnone.categoria = "Sin Categoria"
        catsel.Add(catnone)
        catsel.AddRange(lstPPCat.Select(Function(ppc) ppc.Proveedor_categoria).Distinct.ToList)

        With Me.ctbListado.Sortings
            .Clear()
        End With


        With Me.ctbListado.Report.ReportParameters("categoria").AvailableValues
            .DisplayMember = "categoria"
            .ValueMember = "id"
            .DataSource = catsel.OrderBy(Function(pcat) pcat.categoria).ToList
        End With
        ' Every category id is preselected, so no supplier is filtered out until the user narrows
        ' the choice.
        Me.Report.ReportParameters("categoria").Value = catsel.Select(Function(ppc) ppc.id).Distinct.ToList

        With Me.ctbListado.Report.ReportParameters("provincia").AvailableValues
            .DisplayMember = "nombre"
            .ValueMember = "id"
            .DataSource = lstEnti.Select(Function(Enti) Enti.Localidad.Provincia).Distinct.OrderBy(Function(pcia) pcia.nombre).ToList
        End With
        ' As with categories, every province and locality present among the loaded entities starts
        ' out selected.
        Me.Report.ReportParameters("provincia").Value = lstEnti.Select(Function(Enti) Enti.Localidad.provincia_id).Distinct.ToArray

        With Me.ctbListado.Report.ReportParameters("localidad").AvailableValues
            .DisplayMember = "nombre"
            .ValueMember = "id"
            .DataSource = lstEnti.Select(Function(Enti) Enti.Localidad).Distinct.OrderBy(Function(loca) loca.nombre).ToList
        End With
        Me.Report.ReportParameters("localidad").Value = lstEnti.Select(Function(Enti) Enti.localidad_id).Distinct.ToArray

    End Sub

    Private Sub ctbListado_ItemDataBinding(sender As Object, ev As EventArgs) Handles ctbListado.ItemDataBinding
        Table = sender

        Me.ctbListado.Sortings.Clear()

        ' FILTRAR POR CATEGORIAS 
        Dim varCatIdSel = CType(Table.Report.Parameters("categoria").Value, Array).Cast(Of Object).Select(Function(c) CInt(c)).ToList

        ' Phones and mails are left-joined through DefaultIfEmpty, so one row comes out per phone
        ' and mail pair. A supplier with 2 phones and 3 mails yields 6 rows, and one with neither
        ' yields 1 row with empty contact fields. A supplier passes the filter if any of its
        ' category ids is selected, or if 0 is selected. The address is the supplier's company
        ' address when it is non-blank after trimming, otherwise the entity's domicile. The
        ' category column shows the first linked category, or 0 when the supplier has none.
        ctbListado.DataSource = (From p In Me.lst
                                 Join e In Me.lstEnti On p.entidad_id Equals e.id
                                 Group Join tel In Me.lstTel On e.id Equals tel.entidad_id Into tmptel = Group
                                 From tel In tmptel.DefaultIfEmpty(New telefono)
                                 Group Join correo In Me.lstMail On e.id Equals correo.entidad_id Into tmpmail = Group
                                 From correo In tmpmail.DefaultIfEmpty(New mail)
                                 Where p.lst_ProveedorProveedorCategoria.Exists(Function(x) varCatIdSel.Contains(x.proveedor_categoria_id)) Or varCatIdSel.Contains(0)
                                 Select proveedor_id = p.id, p.legajo, p.razon_social, p.fnombre,
                                     e.cuitOdni,
                                     domicilio = If(p.direccion_empresa.Trim.Length > 0, p.direccion_empresa, e.domicilio),
                                     e.vProvincia, e.vLocalidad, e.localidad_id, e.Localidad.provincia_id,
                                     proveedor_categoria_id = If(p.lst_ProveedorProveedorCategoria.Count > 0, p.lst_ProveedorProveedorCategoria.First.proveedor_categoria_id, 0),
                                     telefono_id = tel.id, tel.tipo, num_tel = tel.cod_area & "-" & tel.numero, tel.observaciones,
                                     mail_id = correo.id, correo.v_email, correo.contacto).ToList

    End Sub


End Class
