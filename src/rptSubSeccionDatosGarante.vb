' Fills the report parameters for one person block: its label, name, document number, address and
' phone numbers. The label is "Garante" when the given type is GARANTE in any letter case, and
' "Titular" otherwise. A field falls back to a dotted placeholder when the entity's id is not
' positive or, except for the name, when the value is blank.
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities

Partial Public Class rptSubSeccionDatosGarante

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub CargarDatos(tipoEntidad As String, Entidad As entidad)
        ProcesarConsulta(tipoEntidad, Entidad)
    End Sub

    Private Sub ProcesarConsulta(tipoEntidad As String, Entidad As entidad)

        Dim sinDato As String = "......................................"
        Dim sinDNI As String = ".............."
        Dim tipoPersona As String = "Titular"
        ' Null, blank or any other text gives "Titular".
        If Not String.IsNullOrWhiteSpace(tipoEntidad) AndAlso tipoEntidad.ToUpper = "GARANTE" Then
            tipoPersona = "Garante"
        End If
        Me.Report.ReportParameters("TIPO_ENTIDAD").Value = tipoPersona


        With Entidad
            ' The name needs only a positive id, while the other three fields also fall back when
            ' empty, and the document number uses the shorter placeholder.
            Me.Report.ReportParameters("CLIENTE_APEYNOM").Value = IIf(.id > 0, .ApeyNom, sinDato)
            Me.Report.ReportParameters("CLIENTE_DNI").Value = IIf(.id > 0 AndAlso Not String.IsNullOrWhiteSpace(.nro_documento), .nro_documento, sinDNI)
            Me.Report.ReportParameters("CLIENTE_DOMICILIO").Value = IIf(.id > 0 AndAlso Not String.IsNullOrWhiteSpace(.domicilio), .domicilio, sinDato)
            Me.Report.ReportParameters("CLIENTE_TELEFONOS").Value = IIf(.id > 0 AndAlso Not String.IsNullOrWhiteSpace(.v_telefonosLinea), .v_telefonosLinea, sinDato)
        End With

    End Sub

End Class
