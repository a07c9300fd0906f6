' Inicializar fills the report's account lists, which sort movements into payment,
' current-account, sales, cost, spare-parts, bonus, surcharge and tax groups. The data comes from
' the shared catalogs in ClsEnumerados.Instancia, from configuration values read through
' parametro.GetValor, and from two queries on the session connection. Option Compare Text makes
' every string "=" in the lambdas case-insensitive. Apart from lstFormasPago, the lists are only
' appended to here, so they must already exist. Sales and cost lists are deduplicated only after
' every source has added to them.
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntidad
Imports modEntities
Imports modFunciones
Imports MySql.Data.MySqlClient
Imports modPermisos
Partial Public Class rptGralVentasDet
    Inherits Telerik.Reporting.Report


    Private Sub Inicializar()

        lstFormasPago = New List(Of forma_pago)

        Dim lstVales As New List(Of cuenta)

        ' Only active payment methods count. A clone of each one is stored in lstFormasPago.
        For Each fp As forma_pago In ClsEnumerados.Instancia.Formas_Pago.Where(Function(x) x.Activo).ToList
            lstFormasPago.Add(fp.Clone)
            ' Each payment account brings its whole descendant tree, and the root is appended
            ' after it.
            Dim ctas = cuenta.getHijosRecursive(fp.Cuenta)
            ctas.Add(fp.Cuenta)
            lstCtasPagos.AddRange(ctas)

            ' A type of "Cta Cte" matches after ToUpper, so this branch is case-insensitive.
            If fp.tipo.ToUpper = "CTA CTE" Then
                lstCtasCtaCte.AddRange(ctas)
            ElseIf fp.tipo.ToUpper = "VALE" Then
                ' Vale accounts are kept locally so they can be removed from the current-account
                ' list later.
                lstVales.AddRange(ctas)
            End If


        Next

        For Each pf In ClsEnumerados.Instancia.lst_PlanesFinanciacion
            ' A plan's interest account joins both lists only if it has a nonzero id and is not
            ' already a payment account.
            If pf.cuenta_interes_id > 0 Then
                If lstCtasPagos.Exists(Function(x) x.id = pf.cuenta_interes_id) = False Then
                    lstCtasCtaCte.Add(pf.CuentaInteres)
                    lstCtasPagos.Add(pf.CuentaInteres)
                End If
            End If
        Next


        For Each serv In ClsEnumerados.Instancia.lstServicio.FindAll(Function(x) x.suma_intereses_tarjeta)
            lstCtasInteresesTarj.Add(serv.Cuenta)
        Next

        ' An account found in both a vale tree and a current-account tree ends up treated as vale.
        For Each ctavale In lstVales
            lstCtasCtaCte.RemoveAll(Function(x) x.id = ctavale.id)
        Next
        ' Card-interest accounts also count as sales.
        lstCtasVtas.AddRange(lstCtasInteresesTarj)

        For Each conv In ClsEnumerados.Instancia.lstConvenios
            If conv.cuenta_id > 0 Then lstCtasComVale.Add(conv.Cuenta)
        Next

        ' An empty parameter or an unknown service name leaves servSenia as a new servicio, so it
        ' is never Nothing afterwards.
        Dim nomserSenia = parametro.GetValor("SERVICIO SENA")
        servSenia = If(nomserSenia = "", New servicio, ClsEnumerados.Instancia.lstServicio.Find(Function(x) x.nombre = nomserSenia))
        If servSenia Is Nothing Then servSenia = New servicio
        If servSenia.cuenta_id > 0 Then
            Dim c = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.id = servSenia.Cuenta.ingreso)
            If c IsNot Nothing Then lstCtasVtas.Add(c)
            Dim cc = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.id = servSenia.Cuenta.acobrar)
            If cc IsNot Nothing Then lstCtasCostos.Add(cc)
        End If

        ' aplicable is a comma list that is upper-cased before splitting. "cliente,cheque" matches
        ' both here and in the cheque lists, but an entry with spaces such as " CLIENTE" does not
        ' match. The deposit service is excluded.
        lstCtasConcepto = ClsEnumerados.Instancia.lstServicio.FindAll(Function(x) x.aplicable.ToUpper.Split(",").Contains("CLIENTE") And x.id <> servSenia.id).Select(Function(x) x.Cuenta).ToList
        ' Cheque services are split by es_mov_intermedio: rejected cheques go in one list and
        ' exchanged cheques in the other.
        lstCtasChequeRech = ClsEnumerados.Instancia.lstServicio.FindAll(Function(x) x.aplicable.ToUpper.Split(",").Contains("CHEQUE") And Not x.es_mov_intermedio).Select(Function(x) x.Cuenta).ToList
        lstCtasChequeCamb = ClsEnumerados.Instancia.lstServicio.FindAll(Function(x) x.aplicable.ToUpper.Split(",").Contains("CHEQUE") And x.es_mov_intermedio).Select(Function(x) x.Cuenta).ToList

        lstCtasRubros = cuenta.FillListFromRubro(ClsVariablesSesion.Instancia.getConn)
        For Each rubro_nombre In lstCtasRubros
            ' Accounts are paired by description. A rubro "FRENOS" gives a sales account "FRENOS"
            ' and a cost account "FRENOS (COSTO)".
            Dim c = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.descripcion.ToUpper = rubro_nombre.descripcion.ToUpper)
            If c IsNot Nothing Then lstCtasVtas.Add(c)
            Dim cc = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.descripcion.ToUpper = rubro_nombre.descripcion.ToUpper & " (COSTO)")
            If cc IsNot Nothing Then lstCtasCostos.Add(cc)
        Next


        lstCtasTrab = cuenta.FillListFromTrabajoPrecio(ClsVariablesSesion.Instancia.getConn)
        For Each ttt In lstCtasTrab
            Dim c = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.descripcion.ToUpper = ttt.descripcion.ToUpper)
            If c IsNot Nothing Then
                lstCtasVtas.Add(c)
                ' Job accounts also bring their descendant trees into both lists.
                lstCtasVtas.AddRange(cuenta.getHijosRecursive(c))
            End If
            Dim cc = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.descripcion.ToUpper = ttt.descripcion.ToUpper & " (COSTO)")
            If cc IsNot Nothing Then
                lstCtasCostos.Add(cc)
                lstCtasCostos.AddRange(cuenta.getHijosRecursive(cc))
            End If
        Next

        Dim CMat = parametro.GetValor("Cuenta de Materiales")
        ' A non-numeric "Cuenta de Materiales" value skips the whole block.
        If IsNumeric(CMat) Then
            Dim c = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.id = CMat)
            If c IsNot Nothing Then
                lstCtasMat.Add(c)
                For Each c1 In lstCtasMat
                    Dim c2 = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.descripcion = c1.descripcion)
                    If c2 IsNot Nothing Then lstCtasVtas.Add(c2)
                    Dim cc = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.descripcion = c1.descripcion & " (COSTO)")
                    If cc IsNot Nothing Then lstCtasCostos.Add(cc)
                Next
            End If
        End If

        Dim CSERV = parametro.GetValor("Cuenta de Servicios")
        ' A non-numeric value becomes 0 and is still looked up.
        If Not IsNumeric(CSERV) Then CSERV = 0

        Dim cuentaServicio = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.id = CSERV)
        If cuentaServicio IsNot Nothing Then
            Dim c2 = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.descripcion = cuentaServicio.descripcion)
            If c2 IsNot Nothing Then lstCtasVtas.Add(c2)
            Dim cc = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.descripcion = cuentaServicio.descripcion & " (COSTO)")
            If cc IsNot Nothing Then lstCtasCostos.Add(cc)
        End If

        For Each cc In lstCtasConcepto
            ' A concept account linked to both an ingreso and an acobrar account contributes those
            ' two. If either link is 0, the account itself counts as sales.
            If cc.ingreso <> 0 And cc.acobrar <> 0 Then
                Dim c2 = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.id = cc.ingreso)
                If c2 IsNot Nothing Then lstCtasVtas.Add(c2)
                Dim cc2 = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.id = cc.acobrar)
                If cc2 IsNot Nothing Then lstCtasCostos.Add(cc2)
            Else
                lstCtasVtas.Add(cc)
            End If
        Next
        ' Duplicates are grouped by id and the first occurrence is kept. This must run after all
        ' additions above.
        lstCtasVtas = lstCtasVtas.GroupBy(Function(x) x.id).Select(Function(x) x(0)).ToList
        lstCtasCostos = lstCtasCostos.GroupBy(Function(x) x.id).Select(Function(x) x(0)).ToList

        ' The parameter defaults to "0".
        Dim repRubro = parametro.GetValor("Rubro Repuestos", "0")
        If IsNumeric(repRubro) Then
            Dim rubro = ClsEnumerados.Instancia.lst_Rubro.Find(Function(x) x.id = repRubro)
            If rubro IsNot Nothing Then
                If rubro.cuenta_id > 0 Then
                    ' The rubro's own account is added, followed by the accounts of its
                    ' v_lst_Hijos.
                    lstCtasFornit.Add(rubro.Cuenta)
                    For Each hijo In rubro.v_lst_Hijos
                        lstCtasFornit.Add(hijo.Cuenta)
                    Next
                End If
            End If
        End If

        lstCtasFornit = lstCtasFornit.GroupBy(Function(x) x.id).Select(Function(x) x(0)).ToList


        ' Promotions give one account per distinct cuenta_id. Those with bonificacion go to
        ' bonuses and the rest to surcharges.
        lstCtasBon = ClsEnumerados.Instancia.lstPromocion.Where(Function(x) x.bonificacion).GroupBy(Function(x) x.cuenta_id).Select(Function(x) x(0).Cuenta).ToList
        lstCtasRec = ClsEnumerados.Instancia.lstPromocion.Where(Function(x) Not x.bonificacion).GroupBy(Function(x) x.cuenta_id).Select(Function(x) x(0).Cuenta).ToList

        ' Tax accounts exclude retentions and are grouped by cuenta_id.
        lstCtasImpuestos = ClsEnumerados.Instancia.lst_impuesto.Where(Function(x) Not x.es_retencion).GroupBy(Function(x) x.cuenta_id).Select(Function(x) x(0).Cuenta).ToList
    End Sub

End Class
