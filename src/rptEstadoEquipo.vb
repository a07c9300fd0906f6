Partial Public Class rptEstadoEquipo

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub
    ''' <summary>
    ''' Replaces the shared session instance for all code that reads it, not just this report.
    ''' </summary>
    Public Sub New(ClsVarSes As modEntities.ClsVariablesSesion)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        modEntities.ClsVariablesSesion.Instancia = ClsVarSes
    End Sub

    Public Sub CargarDatos(EquipoEstado As modEntities.equipo_estado)
        With EquipoEstado
            ' Date and time follow the current culture's short formats.
            txtFechaHora.Value = .fechahora.ToShortDateString & " " & .fechahora.ToShortTimeString

            tbxCodigo.Value = .Equipo.vCodigoMarcaModelo

            txtCapacidad.Value = .Equipo.capacidad

            With .vEquipoAireEstado
                ' Without json the inspection fields keep their designer defaults, "0" or empty,
                ' so the sheet shows only date, code and capacity.
                If Not String.IsNullOrEmpty(EquipoEstado.json) Then

                    txtSector.Value = .sector
                    txtNroSerie.Value = .nroSerie
                    txtConsumo.Value = .consumo

                    txtRango.Value = .rango

                    txtPresionInicial.Value = CStr(.presionInicial)
                    txtPresionFinal.Value = CStr(.presionFinal)

                    txtEstado.Value = .estadoEquipo
                    txtObservaciones.Value = .observaciones
                End If
            End With
        End With
    End Sub

End Class
