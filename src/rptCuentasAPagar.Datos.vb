' Builds the data for a supplier payables report. CargarDatos fills the header, report parameters
' and category choices, then loads supplier debt lines, advance-payment lines, the entities
' involved and their payment orders, payments, withholdings and payment processes into shared
' fields, and finally applies rules. When the crosstab binds, the handler filters those fields for
' the table, rebuilds the conditional formatting on the monthly debt box and loads the crosstab.
' Option Compare Text makes string comparisons here case-insensitive.
Option Compare Text

Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports modFunciones
Imports modEntities

Partial Public Class rptCuentasAPagar
    Inherits Telerik.Reporting.Report

    Private Const NombreBase As String = "rptCuentasAPagar"

    Public Sub CargarDatos(desde As Date, hasta As Date, Optional conciliados As Boolean? = Nothing, Optional reg_real As Boolean? = Nothing)

        fconf = ClsEnumerados.Instancia.lstFormularioConfiguracion.Find(Function(x) x.nombre_form.ToUpper() = NombreBase.ToUpper())

        ' Falls back to an empty configuration so later code never sees Nothing.
        If fconf Is Nothing Then fconf = New formulario_configuracion()

        picLogoEmpresa.Value = Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        txtFechas.Value = "Desde: " & desde.ToShortDateString() & " Hasta: " & hasta.ToShortDateString() & vbNewLine

        Dim FechaHoraImpresion = FechaHora
        txtImpresion.Value = "Impresión: " & FechaHoraImpresion.ToShortDateString() & " " & FechaHoraImpresion.ToShortTimeString()

        ctbPresupuesto.Sortings.Clear()

        ' The stored parameters are one day wider than the printed range: a range from 01/10 to
        ' 31/10 stores 30/09 and 01/11.
        Me.ReportParameters("desde").Value = desde.AddDays(-1)
        Me.ReportParameters("hasta").Value = hasta.AddDays(+1)

        Me.conciliados = conciliados
        Me.reg_real = reg_real

        Dim Categorias As New List(Of proveedor_categoria)

        ' Extra entry for lines without a category, offered alongside the permitted categories.
        Dim cpSinCat As New proveedor_categoria
        cpSinCat.categoria = "SIN CATEGORIA"
        Categorias.Add(cpSinCat)

        ' Collects the categories named in restriction lines of any role the session user holds;
        ' grouping by category id keeps one entry per category.
        CatRestrict = (From r In ClsEnumerados.Instancia.lst_RolRestriccion
                       Join l In ClsEnumerados.Instancia.lst_RolRestriccionLinea
                                     On r.id Equals l.rol_restriccion_id
                       Where ClsVariablesSesion.Instancia.Usuario.lst_UsuarioRol.Find(
                            Function(a) a.rol_id = r.rol_id) IsNot Nothing
                       Group By l.proveedor_categoria_id Into Group
                       Select Group.First().l.Proveedor_categoria).ToList()

        ' Only categories absent from CatRestrict are offered.
        Categorias.AddRange(ClsEnumerados.Instancia.Proveedor_Categorias _
                            .Where(Function(provc) CatRestrict.Find(Function(a) a.id = provc.id) Is Nothing).ToList())

        With ctbPresupuesto.Report.ReportParameters("parCategoriaProv").AvailableValues
            .ValueMember = "id"
            .DisplayMember = "categoria"
            .DataSource = Categorias
            ' Replaces the first DataSource with id/categoria pairs sorted by categoria.
            .DataSource = (From cp In Categorias
                           Select cp.id, cp.categoria).OrderBy(Function(a) a.categoria).ToList()
        End With

        ' By default every offered category id is selected.
        Me.Report.ReportParameters("parCategoriaProv").Value = (From cp In Categorias
                                                                Select cp.id).Distinct().ToArray()

        ' The same minimum is exposed as a parameter and used to drop small debtors in
        ' BuscarDatosBD.
        Dim importeMinimo As Decimal = cfg_Configuracion.Param_IMPORTE_MINIMO_REPORTE_DEUDA
        Me.Report.ReportParameters("importeMinimo").Value = importeMinimo

        CrearParReglas()
        lstTodos = BuscarDatosBD(conciliados, reg_real, importeMinimo)
        Dim lstTiposAnt As New List(Of Integer)
        ' Account ids of payment forms of type ANTICIPO whose aplicable text contains PROVEEDOR.
        lstTiposAnt.AddRange((From x In ClsEnumerados.Instancia.Formas_Pago.FindAll(
                                  Function(x) x.tipo = "ANTICIPO" And x.aplicable.ToUpper().Contains("PROVEEDOR")) Select x.cuenta_id).ToList())
        ' Advance entries are read from Date.MinValue up to today, not limited to desde/hasta.
        lstAntTodos = libro_diario.FillListGenerico(ClsVariablesSesion.Instancia.getConn,
                                                    lstTiposAnt,
                                                    Date.MinValue,
                                                    ClsVariablesSesion.Instancia.FechaHoy,
                                                    0,
                                                    0,
                                                    conciliados,
                                                    reg_real,
                                                    True,
                                                    True,
                                                    False,
                                                    True,
                                                    Nothing,
                                                    "",
                                                    False,
                                                    False,
                                                    True,
                                                    Nothing)

        Dim lstEntidadIDs As New List(Of Integer)
        ' Entities from both debt and advance lines, without duplicates, so suppliers with only
        ' advances are included.
        lstEntidadIDs = (From l In lstTodos
                         Select l.entidad_id).Union(From l In lstAntTodos Select l.entidad_id).Distinct().ToList()
        lstEntidadTodas = entidad.FillListByEntidadIds(lstEntidadIDs, ClsVariablesSesion.Instancia.getConn)

        lstOP = orden_pago.FillListByEntidadIds(ClsVariablesSesion.Instancia.getConn,
                            (From x In lstEntidadTodas Select x.id).ToList(), True)
        ' ToList gives a separate list holding the same order objects, so changes to lstOP's
        ' membership leave lstOPOrig intact.
        lstOPOrig = (From tmp In lstOP Select tmp).ToList()

        ' Payments and withholdings depend on the loaded order ids, and processes on the payment
        ' ids, so this order of loads is required.
        lstPP = pago_prov.FillListByOrdenPagoIds((From x In lstOP Select x.id).Distinct().ToList(),
                                                 ClsVariablesSesion.Instancia.getConn)
        lstOPR = orden_pago_retencion.FillListByOrdenPagoIds((From x In lstOP Select x.id).Distinct().ToList(),
                                                             ClsVariablesSesion.Instancia.getConn)
        lstPPP = pago_prov_proceso.FillListByPagoProvIds((From x In lstPP Select x.id).ToList(),
                                                         ClsVariablesSesion.Instancia.getConn)

        ' Rules run only after every list above is filled.
        AplicarReglas()

    End Sub
    Private Sub ctbPresupuesto_ItemDataBinding(sender As Object, e As EventArgs) Handles ctbPresupuesto.ItemDataBinding
        tabla = DirectCast(sender, Processing.Table)

        FiltrarDatos(tabla)

        ' The rule formatting is touched only when the report defines parReglas.
        If Me.ReportParameters.IndexOf("parReglas") > -1 Then

            Dim rpr() As Telerik.Reporting.ReportItemBase = Me.Items.Find(txtDeudaMes.Name, True)
            ' Clearing first keeps rules from accumulating across repeated bindings.
            If rpr IsNot Nothing Then rpr.First.ConditionalFormatting.Clear()

            If Me.ReportParameters("parReglas").Value Then
                ' Rules without conditions are skipped.
                For Each regl In ClsReglas.ReglaAplica.lstRegla.FindAll(Function(x) x.lstReglaCondicion.Count > 0)
                    If rpr IsNot Nothing Then rpr.First.ConditionalFormatting.Add(ClsRegl.CrearRegla(regl, False))
                Next
            End If
        End If

        CargarCrosstab()
    End Sub


    Friend Shared Function BuscarDatosBD(Optional conciliados As Boolean? = Nothing, Optional reg_real As Boolean? = Nothing, Optional importeMinimo As Decimal = 0D) As List(Of libro_diario)
        Dim Resultado As List(Of libro_diario) = libro_diario.FillListDeudaProveedores(conciliados, reg_real)

        ' The groups are materialised with ToList before RemoveAll changes Resultado, so removal
        ' does not disturb the loop.
        For Each lds In (From ld In Resultado
                         Group By ld.entidad_id Into Group).ToList()

            ' Net balance per entity is the sum of haber minus debe, each converted with the
            ' line's Moneda.Cotizar.
            Dim cta_entid_imp As Decimal = lds.Group.Sum(Function(x) x.Moneda.Cotizar(x.haber) - x.Moneda.Cotizar(x.debe))

            ' The balance is rounded to two decimals and compared by absolute value: with a
            ' minimum of 100, a balance of -500 stays and 0.004 (rounded to 0.00) is removed; with
            ' the default 0 nothing is removed.
            If System.Math.Abs(Math.Round(cta_entid_imp, 2)) < importeMinimo Then
                'Si encuantra prov. que adeudan meno a cierto monto exigido, se descartan.
                Resultado.RemoveAll(Function(l) l.entidad_id = lds.entidad_id)
            End If
        Next

        Return Resultado

    End Function

End Class
