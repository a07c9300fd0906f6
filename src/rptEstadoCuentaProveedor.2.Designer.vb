Option Compare Text

Imports modEntities

Partial Public Class rptEstadoCuentaProveedor
    Inherits Telerik.Reporting.Report

    Dim desde As Date
    Dim hasta As Date
    Dim proveedor As modEntities.proveedor
    Dim conciliados As Boolean?
    Dim reg_real As Boolean?

    Private Sub BuscarDatosEstCta(Optional cuenta_id As Integer = 0)
        lst = libro_diario.FillListByCuentaProveedor(proveedor.id, desde, hasta, conciliados, reg_real, cuenta_id)

        lstProc = (From Reg In lst
                   Group Reg By Reg.proceso_id Into Group
                    Select Group.First.proceso_id).ToList

        lstFac = factura.FillListByProcesoIds(lstProc, ClsVariablesSesion.Instancia.getConn)
        If lstFac.Count > 0 Then lstLinFac = factura_linea.FillListByFacturaIDS((From x In lstFac Select x.id).ToList, ClsVariablesSesion.Instancia.getConn)

        lstGas = gasto.FillListByProcesoIds(lstProc, ClsVariablesSesion.Instancia.getConn)
        If lstGas.Count > 0 Then lstLinGas = gasto_linea.FillListByGastoIds((From x In lstGas Select x.id).ToList, ClsVariablesSesion.Instancia.getConn)

        lstPagProv = pago_prov.FillListByProcesoIds(lstProc, ClsVariablesSesion.Instancia.getConn)
        If lstPagProv.Count > 0 Then lstOrdPag = orden_pago.FillListByIds((From x In lstPagProv Select x.orden_pago_id).ToList, ClsVariablesSesion.Instancia.getConn)

        lstSalECIni = libro_diario.FillListSaldoAnterior(desde, IIf(cuenta_id > 0, cuenta_id, 21100000), proveedor.entidad_id, conciliados, reg_real)
        SetearSaldosEstCta()
    End Sub

    Private Sub SetearSaldosEstCta()
        For Each ld In lstSalECIni
            ld.vencimiento = desde.AddDays(-1)
            ld.comprobante = ""
            ld.proceso_id = 0
        Next
        lst.AddRange(lstSalECIni)

        lstMonedas = (From G In lst
                     Group G By G.moneda_id Into Group
                     Select Group.First.Moneda).ToList

        Dim MaxLibLotsLd = From G In lst
                           Group G By G.proceso_id, G.cuota Into Group
                           Order By getFechaCompro(Group.First), Group.First.vencimiento, getComprobante(Group.First), Group.First.cuota Ascending

        For Each ML In MaxLibLotsLd.ToList
            For Each Mon In lstMonedas
                Dim ldC As New libro_diario
                ldC.proceso_id = ML.proceso_id
                ldC.comprobante = ML.Group.First.comprobante
                ldC.vencimiento = ML.Group.First.vencimiento
                ldC.cuota = ML.Group.First.cuota
                ldC.moneda_id = Mon.id

                Dim listAux As List(Of libro_diario) = ML.Group.ToList.FindAll(Function(ld) ld.moneda_id = Mon.id)
                If listAux IsNot Nothing Then
                    ldC.saldo = listAux.Sum(Function(x) x.haber - x.debe)
                    If ML.proceso_id = 0 AndAlso listAux.Count > 0 Then
                        'aca es el saldo inicial x moneda, debemos eliminar el debe y el haber de cada articulo para mostrar el saldo directamente
                        For Each ldAux In listAux
                            ldAux.debe = 0.0@
                            ldAux.haber = 0.0@
                        Next

                        listAux.First.debe = IIf(ldC.saldo < 0.0@, ldC.saldo * -1, 0.0@)
                        listAux.First.haber = IIf(ldC.saldo > 0.0@, ldC.saldo, 0.0@)
                    End If
                End If

                Dim lsSf As libro_diario = lstSaldoFinal.Find(Function(ld) ld.moneda_id = Mon.id)
                If lsSf IsNot Nothing Then
                    lsSf.saldo += ldC.saldo
                Else
                    lsSf = New libro_diario
                    lsSf.moneda_id = Mon.id
                    lsSf.saldo = ldC.saldo
                    lstSaldoFinal.Add(lsSf)
                End If

                Dim lastSal As libro_diario = lstSaldosEC.FindLast(Function(ld) ld.moneda_id = Mon.id)
                If lastSal IsNot Nothing Then ldC.saldo += lastSal.saldo
                lstSaldosEC.Add(ldC)
            Next
        Next
        lst.AddRange(lstSaldosEC)
    End Sub
    Private Function getComprobante(l As modEntities.libro_diario)
        If l.vencimiento < desde Then Return "Saldo Inicial al " & desde.Date
        If fAux.proceso_id <> l.proceso_id Then fAux = lstFac.Find(Function(x) x.proceso_id = l.proceso_id)

        Dim fcAux As String = "Fc"
        If fAux IsNot Nothing Then
            If fAux.tipo_factura = "NC COMPRA" Then
                fcAux = "NC"
            ElseIf fAux.tipo_factura = "ND COMPRA" Then
                fcAux = "ND"
            End If
            Return fcAux & " " & fAux.tipo & " " & fAux.nro_factura & " " & l.cuota_cuotas
        Else
            fAux = New factura
        End If

        If gAux.proceso_id <> l.proceso_id Then gAux = lstGas.Find(Function(x) x.proceso_id = l.proceso_id)

        If gAux IsNot Nothing Then
            Return fcAux & " " & gAux.tipo & " " & gAux.comprobante & " " & l.cuota_cuotas
        Else
            gAux = New gasto
        End If

        If ppAux.proceso_id <> l.proceso_id Then ppAux = lstPagProv.Find(Function(x) x.proceso_id = l.proceso_id)

        If ppAux IsNot Nothing Then
            Dim ordP = lstOrdPag.Find(Function(x) x.id = ppAux.orden_pago_id)
            If ordP IsNot Nothing Then Return "O.Pago " & modFunciones.FuncUtiles.CerosAIzq(ordP.nro_orden, 8, "0", True)
        Else
            ppAux = New pago_prov
        End If

        Return l.comprobante & " " & l.cuota_cuotas
    End Function
    Private Function getCantidad(l As modEntities.libro_diario)
        If fAux.proceso_id <> l.proceso_id Then fAux = lstFac.Find(Function(x) x.proceso_id = l.proceso_id)

        If fAux IsNot Nothing Then
            Return lstLinFac.FindAll(Function(x) x.factura_id = fAux.id).Sum(Function(x) x.cantidad)
        Else
            fAux = New factura
        End If

        If gAux.proceso_id <> l.proceso_id Then gAux = lstGas.Find(Function(x) x.proceso_id = l.proceso_id)

        If gAux IsNot Nothing Then
            Return lstLinGas.FindAll(Function(x) x.gasto_id = gAux.id).Sum(Function(x) x.cantidad)
        Else
            gAux = New gasto
        End If

        Return 0
    End Function
    Private Function getFechaCompro(l As modEntities.libro_diario)
        If l.vencimiento < desde Then Return desde
        If fAux.proceso_id <> l.proceso_id Then fAux = lstFac.Find(Function(x) x.proceso_id = l.proceso_id)

        If fAux IsNot Nothing Then
            Return fAux.fecha
        Else
            fAux = New factura
        End If

        If gAux.proceso_id <> l.proceso_id Then gAux = lstGas.Find(Function(x) x.proceso_id = l.proceso_id)

        If gAux IsNot Nothing Then
            Return gAux.fecha
        Else
            gAux = New gasto
        End If

        If ppAux.proceso_id <> l.proceso_id Then ppAux = lstPagProv.Find(Function(x) x.proceso_id = l.proceso_id)

        If ppAux IsNot Nothing Then
            Dim ordP = lstOrdPag.Find(Function(x) x.id = ppAux.orden_pago_id)
            If ordP IsNot Nothing Then Return ordP.fechahora.Date
        Else
            ppAux = New pago_prov
        End If

        Return l.Proceso.fechahora.Date
    End Function
End Class
