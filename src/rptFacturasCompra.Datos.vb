' Loads the data for the purchase invoice report and prepares its parameters. It first builds the
' header from the date range, the optional province name, the branch logo and the session time. It
' then reads the invoices for the range and collects their distinct ids. With those ids it fetches
' processes, entities, lines, line prices, taxes, extras and journal entries in batches, one query
' per related table. It links the fetched rows to their invoices and lines in memory, and finally
' fills the branch, detail and type report parameters with choices and defaults.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports modEntities
Imports modFunciones

Partial Public Class rptFacturasCompra
    Inherits Telerik.Reporting.Report

    Public Sub CargarDatos(desde As Date,
                           hasta As Date,
                           conciliado As Boolean?,
                           Optional prov As provincia = Nothing,
                           Optional reg_real As Boolean? = Nothing)

        ' A missing province becomes a new object, so the later reads of prov.id and prov.nombre
        ' work. The id test below decides whether the name is printed.
        If prov Is Nothing Then prov = New provincia

        Me.txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString & vbCrLf
        If prov.id > 0 Then
            Me.txtFechas.Value &= prov.nombre & vbCrLf
        End If

        Dim hora As Date

        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        hora = ClsVariablesSesion.Instancia.FechaHora
        Me.txtImpresion.Value = "Impresión: " & hora.ToShortDateString & " " & hora.ToShortTimeString

        ' Looks up the form configuration whose nombre_form matches NombreBase, comparing both in
        ' upper case. When nothing matches it falls back to a new configuration, so fconf is never
        ' Nothing after this step.
        fconf = ClsEnumerados.Instancia.lstFormularioConfiguracion.Find(Function(x) x.nombre_form.ToUpper = NombreBase.ToUpper)
        If fconf Is Nothing Then
            fconf = New formulario_configuracion
        End If

        ' Turns the tri-state conciliado into the filter text passed to the invoice query: Nothing
        ' gives "AMBOS", True gives "SI" and False gives "NO".
        Dim confirmado As String
        If conciliado Is Nothing Then
            confirmado = "AMBOS"
        Else
            If conciliado Then
                confirmado = "SI"
            Else
                confirmado = "NO"
            End If
        End If

        ' The invoice list drives every later query, because each related table is fetched by the
        ' distinct ids collected from it.
        lstF = factura.FillListByCompras(desde, hasta, confirmado, True,
                                         prov.id, reg_real)

        lstP = proceso.FillListByProcesoIds(lstF.Select(Function(x) x.proceso_id).ToList.Distinct.ToList,
                                            ClsVariablesSesion.Instancia.getConn)


        lstE = entidad.FillListByEntidadIds(lstF.Select(Function(x) x.entidad_id).ToList.Distinct.ToList,
                                            ClsVariablesSesion.Instancia.getConn)

        Dim lstIDS As List(Of Integer) = lstF.Select(Function(x) x.id).ToList.Distinct.ToList
        ' Line ids are taken from the lines that were returned, and the line prices are then
        ' fetched by those ids.
        lstFL = factura_linea.FillListByFacturaIDS(lstIDS,
                                                   ClsVariablesSesion.Instancia.getConn)
        Dim lstFLIDS As List(Of Integer) = lstFL.Select(Function(x) x.id).ToList.Distinct.ToList
        Dim lstFLP As List(Of factura_linea_precio) = factura_linea_precio.FillListByFacturaLineaIDS(lstFLIDS,
                                                                                                     ClsVariablesSesion.Instancia.getConn)
        lstFI = factura_impuesto.FillListByFacturaIDS(lstIDS,
                                                      ClsVariablesSesion.Instancia.getConn)


        lstFE = factura_extra.FillListByFacturaIDS(lstIDS,
                                                      ClsVariablesSesion.Instancia.getConn)

        ' Lines carry their own entidad_id, so their entities are loaded apart from the invoice
        ' entities in lstE.
        Dim lstEntidadFL As List(Of Integer) = lstFL.Select(Function(x) x.entidad_id).ToList.Distinct.ToList
        Dim lstEntidad As List(Of entidad) = entidad.FillListByEntidadIds(lstEntidadFL,
                                                   ClsVariablesSesion.Instancia.getConn)

        Dim lstProcesoIDS As List(Of Integer) = lstP.Select(Function(x) x.id).ToList
        ' Journal entries are fetched by the ids of the processes that were found, not by invoice
        ' ids.
        Dim lstLD As List(Of libro_diario) = libro_diario.FillListByProcesoIds(lstProcesoIDS,
                                                                               ClsVariablesSesion.Instancia.getConn)
        ' Attaches to each invoice its process, that process's journal entries, its lines, taxes
        ' and extras, all matched by id. FindAll returns an empty list when no rows match.
        For Each f In lstF
            f.Proceso = lstP.Find(Function(x) x.id = f.proceso_id)
            f.Proceso.lst_libro_diario = lstLD.FindAll(Function(x) x.proceso_id = f.Proceso.id)
            f.lst_FacturaLinea = lstFL.FindAll(Function(x) x.factura_id = f.id)
            Dim facturaImpuestos = lstFI.FindAll(Function(x) x.factura_id = f.id)
            If facturaImpuestos IsNot Nothing Then
                f.lst_FacturaImpuesto = facturaImpuestos
            Else
                f.lst_FacturaImpuesto = New List(Of factura_impuesto)
            End If

            Dim facturaextras = lstFE.FindAll(Function(x) x.factura_id = f.id)
            If facturaextras IsNot Nothing Then
                f.lst_FacturaExtra = facturaextras
            Else
                f.lst_FacturaExtra = New List(Of factura_extra)
            End If

        Next

        ' Gives each line its price rows and a reference back to its parent invoice. A line whose
        ' entidad_id is zero or less gets a new empty entidad instead of a lookup.
        For Each item In lstFL
            Dim faclinprec = lstFLP.FindAll(Function(x) x.factura_linea_id = item.id)
            If faclinprec IsNot Nothing Then
                item.lst_Factura_Linea_Precio = faclinprec
            Else
                item.lst_Factura_Linea_Precio = New List(Of factura_linea_precio)
            End If

            item.Factura = lstF.Find(Function(x) x.id = item.factura_id)

            If item.entidad_id > 0 Then
                item.Entidad = lstEntidad.Find(Function(x) x.id = item.entidad_id)
            Else
                item.Entidad = New entidad
            End If
        Next

        ' The branch parameter offers the company's branches with login, shown by nombre and keyed
        ' by id. All of them are selected by default.
        Dim lstSucursales As List(Of sucursal) = ClsVariablesSesion.Instancia.Empresa.SucursalesConLogin
        With Me.ReportParameters("parSuc").AvailableValues
            .DisplayMember = "nombre"
            .ValueMember = "id"
            .DataSource = lstSucursales
        End With
        Me.ReportParameters("parSuc").Value = lstSucursales.Select(Function(x) x.id).ToArray

        ' The detail parameter offers a Sí/No boolean choice and defaults to False.
        With Me.ReportParameters("parDetalle").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"

            Dim lstDetalle As List(Of FuncUtiles.datoBooleano) = New List(Of FuncUtiles.datoBooleano)
            Dim nvo As FuncUtiles.datoBooleano = New FuncUtiles.datoBooleano(True, "Sí")
            lstDetalle.Add(nvo)
            nvo = New FuncUtiles.datoBooleano(False, "No")
            lstDetalle.Add(nvo)

            .DataSource = lstDetalle
        End With
        Me.ReportParameters("parDetalle").Value = False

        Dim lstTipos As List(Of Cadena)
        ' The type parameter lists PRODUCTO, SERVICIO and GASTO. The SERVICIO label reads
        ' "Conceptos" when any service has tipo MERCADERIA, compared in upper case, and
        ' "Servicios" otherwise.
        With Me.ReportParameters("parTipo").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"

            lstTipos = New List(Of Cadena)
            lstTipos.Add(New Cadena("PRODUCTO", "Productos"))
            If ClsEnumerados.Instancia.lstServicio.Exists(Function(x) x.tipo.ToUpper = "MERCADERIA") Then
                lstTipos.Add(New Cadena("SERVICIO", "Conceptos"))
            Else
                lstTipos.Add(New Cadena("SERVICIO", "Servicios"))
            End If
            lstTipos.Add(New Cadena("GASTO", "Gastos"))

            .DataSource = lstTipos
        End With
        ' All three type ids are selected by default.
        Me.ReportParameters("parTipo").Value = lstTipos.Select(Function(x) x.id).ToList
    End Sub

End Class
