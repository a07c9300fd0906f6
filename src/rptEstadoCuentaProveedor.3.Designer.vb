Imports modEntities
Partial Public Class rptEstadoCuentaProveedor
    Inherits Telerik.Reporting.Report

    Private Sub SetearSaldosAntic()

        'como este renglon esta guardado y no se reversara si se quita el proveedor o algo asi, no tiene proceso_id.
        'hay que filtrarlo mas adelante, o comprobarlo por el saldo final, si saldo = 0 fuera.
        For Each s In lstSalAnticIni
            s.vencimiento = desde.AddDays(-1) 'como es un "saldo" at desde. pero este mas arriba. esta bien, pues va con el anteult dia.
            s.comprobante = ""
            s.proceso_id = 0
        Next
        lstAntic.InsertRange(0, lstSalAnticIni) 'los insertmos al principio                    

        Dim prc As New Proceso
        prc.comprobante = "Saldo inicial al " & desde.ToShortDateString
        lstProcAntic.Add(prc)


        lstMonedas = (From lde In lstAntic
                      Group By moneda_id = lde.moneda_id
                      Into ld = Group
                      Select ld.First.Moneda
                      ).ToList
        For Each pc In (From lp In lstAntic Group By proceso_id = lp.proceso_id Into ld = Group).OrderBy(Function(a) a.ld.First.vencimiento).ThenBy(Function(a) a.ld.First.comprobante).ThenBy(Function(a) a.ld.First.proceso_id).ToList
            For Each mn In lstMonedas
                Dim lx As New libro_diario
                lx.proceso_id = pc.proceso_id
                lx.comprobante = pc.ld.First.comprobante
                lx.vencimiento = pc.ld.First.vencimiento
                lx.moneda_id = mn.id
                Dim ld = pc.ld.ToList.FindAll(Function(x) x.moneda_id = mn.id)
                If ld IsNot Nothing Then  'en moneda extrangera puede no haber cambios, entonces no haber movs ni sumatorias
                    lx.saldo = ld.Sum(Function(x) (x.haber - x.debe))
                    If pc.proceso_id = 0 AndAlso ld.Count > 0 Then 'corresponde a saldos anteriores de periodos anteriores, y acumulamos todo.
                        For Each lb In ld
                            lb.debe = 0
                            lb.haber = 0
                        Next
                        ld.First.debe = IIf(lx.saldo < 0, lx.saldo * -1, 0)
                        ld.First.haber = IIf(lx.saldo > 0, lx.saldo, 0)
                    End If
                End If
                Dim acumulado = lstSaldoFinal.Find(Function(x) x.moneda_id = mn.id) 'para cada moneda.
                If acumulado IsNot Nothing Then
                    acumulado.saldo += lx.saldo
                Else
                    acumulado = New libro_diario
                    acumulado.moneda_id = mn.id
                    acumulado.saldo = lx.saldo
                    lstSaldoFinal.Add(acumulado)
                End If
                'aca pasamos el saldo del periodo anterior a la linea del periodo de este reporte anual.
                Dim faux = lstSalAnticIni.FindLast(Function(x) x.moneda_id = mn.id) 'aunque este filtrado por moneda... siempre saldo es solo uno.
                If faux IsNot Nothing AndAlso pc.proceso_id <> 0 Then 'el renglon de saldo inicial ya incluye el saldo anterior.
                    lx.saldo += faux.saldo
                End If
                lstSalAnticIni.Add(lx)
            Next
        Next

    End Sub
End Class
