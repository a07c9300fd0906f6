' Fills a printable vehicle walk-around report from a vehicle state record: date and time, plate,
' kilometres, tyre size, a configurable legal tread-depth limit, and a block of fields for each of
' the four wheels and the spare. Most values come from the record's getAdicional lookups by key.
' Option Compare Text makes every "SI" test below case-insensitive, so "si" or "Si" also ticks a
' box.
Option Compare Text

Public Class rptVueltaAuto
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Stores the given session in the shared Instancia, replacing whatever session was there for
    ''' all code that reads it, not just this report.
    ''' </summary>
    Public Sub New(ClsVarSes As modEntities.ClsVariablesSesion)
        InitializeComponent()
        modEntities.ClsVariablesSesion.Instancia = ClsVarSes
    End Sub

    Public Sub CargarDatos(VehiculoEstado As modEntities.vehiculo_estado)
        With VehiculoEstado
            ' Date and time are formatted separately with the current culture's short patterns, so
            ' seconds are dropped and the order follows regional settings.
            txtFechaHora.Value = .fechahora.ToShortDateString & " " & .fechahora.ToShortTimeString
            tbxPatente.Value = VehiculoEstado.Vehiculo.chapa
            txtKmActual.Value = .km_actual
            txtKmPromedio.Value = .km_promedio
            txtDimension.Value = .getAdicional("dimension_neumatico")
            txtLimiteUtilizacion.Value = .getAdicional("")
            ' The parameter is read as an Object under a fixed key, with "1,6" and a description
            ' passed as extra arguments; only a numeric result is printed.
            Dim lim_legal As Object = modEntities.parametro.GetValor("LIMITE LEGAL PROFUNDIDAD", "1,6", "Límite de utilización legal a imprimir en la Vuelta al Auto.")
            If IsNumeric(lim_legal) Then
                ' IsNumeric and CDec follow the current culture, so under a comma-decimal culture
                ' "1,678" becomes 1.68 and prints as "1,68 mm", while "abc" falls to the blank
                ' branch.
                txtLimiteUtilizacion.Value = Math.Round(CDec(lim_legal), 2) & " mm"
            Else
                txtLimiteUtilizacion.Value = ""
            End If

            'Neumaticos
            txtDIProfundidad.Value = .getAdicional("profundidad_delantera_izquierda")
            txtDIPresionActual.Value = .getAdicional("presion_delantera_izquierda")
            txtDIPresionRecomendada.Value = .getAdicional("presion_recom_delantera_izquierda")
            txtDIMarca.Value = .getAdicional("marca_delantera_izquierda")
            ' A box is ticked only when the stored value equals "SI"; any other value, including
            ' an empty one, leaves it unticked.
            chkDIOK.Value = IIf(.getAdicional("ok_delantera_izquierda") = "SI", True, False)
            chkDIReemplazar.Value = IIf(.getAdicional("reemplazar_delantera_izquierda") = "SI", True, False)
            chkDIValvula.Value = IIf(.getAdicional("cambiar_valvula_delantera_izquierda") = "SI", True, False)

            txtDDProfundidad.Value = .getAdicional("profundidad_delantera_derecha")
            txtDDPresionActual.Value = .getAdicional("presion_delantera_derecha")
            txtDDPresionRecomendada.Value = .getAdicional("presion_recom_delantera_derecha")
            txtDDMarca.Value = .getAdicional("marca_delantera_derecha")
            chkDDOK.Value = IIf(.getAdicional("ok_delantera_derecha") = "SI", True, False)
            chkDDReemplazar.Value = IIf(.getAdicional("reemplazar_delantera_derecha") = "SI", True, False)
            chkDDValvula.Value = IIf(.getAdicional("cambiar_valvula_delantera_derecha") = "SI", True, False)

            txtTIProfundidad.Value = .getAdicional("profundidad_trasera_izquierda")
            txtTIPresionActual.Value = .getAdicional("presion_trasera_izquierda")
            txtTIPresionRecomendada.Value = .getAdicional("presion_recom_trasera_izquierda")
            txtTIMarca.Value = .getAdicional("marca_trasera_izquierda")
            chkTIOK.Value = IIf(.getAdicional("ok_trasera_izquierda") = "SI", True, False)
            chkTIReemplazar.Value = IIf(.getAdicional("reemplazar_trasera_izquierda") = "SI", True, False)
            chkTIValvula.Value = IIf(.getAdicional("cambiar_valvula_trasera_izquierda") = "SI", True, False)

            txtTDProfundidad.Value = .getAdicional("profundidad_trasera_derecha")
            txtTDPresionActual.Value = .getAdicional("presion_trasera_derecha")
            txtTDPresionRecomendada.Value = .getAdicional("presion_recom_trasera_derecha")
            txtTDMarca.Value = .getAdicional("marca_trasera_derecha")
            chkTDOK.Value = IIf(.getAdicional("ok_trasera_derecha") = "SI", True, False)
            chkTDReemplazar.Value = IIf(.getAdicional("reemplazar_trasera_derecha") = "SI", True, False)
            chkTDValvula.Value = IIf(.getAdicional("cambiar_valvula_trasera_derecha") = "SI", True, False)

            txtAuxProfundidad.Value = .getAdicional("profundidad_auxilio")
            txtAuxPresionActual.Value = .getAdicional("presion_auxilio")
            txtAuxPresionRecomendada.Value = .getAdicional("presion_recom_auxilio")
            txtAuxMarca.Value = .getAdicional("marca_auxilio")
            chkAuxOK.Value = IIf(.getAdicional("ok_auxilio") = "SI", True, False)
            chkAuxReemplazar.Value = IIf(.getAdicional("reemplazar_auxilio") = "SI", True, False)
            chkAuxValvula.Value = IIf(.getAdicional("cambiar_valvula_auxilio") = "SI", True, False)

        End With
    End Sub

End Class
