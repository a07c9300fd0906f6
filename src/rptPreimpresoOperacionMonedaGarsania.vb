Imports modEntities

Public Class rptPreimpresoOperacionMonedaGarsania
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Public Sub CargarDatos(ByVal OM As operacion_moneda)
        With OM
            txtFecha.Value = .fecha
            txtCliente.Value = .Entidad.ApeyNom
            ' Street and town share one printed line.
            txtDomicilio.Value = .Entidad.domicilio & " " & .Entidad.Localidad.vLocalidadProvincia
            txtCuit.Value = .Entidad.cuitOdni
        End With
        ' Detail and footer expressions read observacion and vPagosPesos from this one object.
        Me.DataSource = OM
    End Sub

End Class
