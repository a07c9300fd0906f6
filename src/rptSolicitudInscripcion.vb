Imports modEntities, modFunciones
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class rptSolicitudInscripcion
    Inherits Telerik.Reporting.Report
    Dim lstCliente As New List(Of modEntities.cliente)

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub New(ClsVarSes As ClsVariablesSesion)
        ' This call is required by the designer.
        InitializeComponent()
        ' Sets the shared session instance whose connection CargarDatos uses for the spouse
        ' lookup.
        ClsVariablesSesion.Instancia = ClsVarSes
        ' Add any initialization after the InitializeComponent() call.

    End Sub


    Public Sub CargarDatos(cliente As cliente)
        lstCliente.Add(cliente)
        CargarDatos()
    End Sub

    Private Sub CargarDatos()
        If lstCliente.Count > 0 Then
            Dim ImporteCuotaSocial = modEntities.parametro.GetValor("CUOTA SOCIAL", "9.8", "Importe que se cobra de cuota Social")
            ' Each property name must match a "=Name" value expression on the Table1 cells, such
            ' as TipoNroDoc or observaciones; renaming one leaves its cell blank. In ciudadFecha,
            ' "\de" prints a literal "de" around the day and month name, and the month name
            ' follows the current culture. Each member's children and spouse come from that
            ' member's own relations. Case-insensitive substring match, so any relation name
            ' containing "HIJO" counts as a child.
            Table1.DataSource = (From c In lstCliente
                            Let Hijos = c.lst_Relacion.FindAll(Function(x) x.relacion.ToUpper.Contains("HIJO"))
                            Let Conyuge = ObtenerConyuge(c)
                            Select
                           c.vPrimerCliCategoria.Cliente_categoria.vImporteCuota,
                           vImporteCuotaLetras=modFunciones.FuncUtiles.Numero2Letras(CStr(c.vPrimerCliCategoria.Cliente_categoria.vImporteCuota)),
                           ciudadFecha=c.Sucursal.Localidad.nombre & ", " & c.fecha_alta.ToString("dd \de MMMM \de yyyy"),
                           ClienteAyN=c.AyN,
                           TipoNroDoc=c.tipo_documento & " " & c.nro_documento,
                           Jurisdiccion=c.vCaracteristicaJurisdiccion.descripcion,
                           Domicilio=c.domicilio,
                           Telefono=c.Entidad.v_telefonos,
                           Localidad=c.Localidad.nombre & " (CP: " & c.Localidad.cp & ")",
                           Provincia=c.Localidad.Provincia.nombre,
                           FechaNac=c.fecha_nacimiento.ToShortDateString,
                           EstadoCivil=c.estado_civil,
                           CantHijos=Hijos.Count,
                           DNIConyuge=Conyuge.nro_documento,
                           AyNConyuge=Conyuge.AyN,
                           Empleador=c.Dato_Crediticio.lugar_trabajo,
                           Sector=c.vAdicTrabajoSector,
                           Oficina=c.vAdicTrabajoOficina,
                           LocalidadTrab=c.vAdicTrabajoLocalidad.nombre,
                           CPLocTrab=c.vAdicTrabajoLocalidad.cp,
                           ProvinciaTrab=c.vAdicTrabajoLocalidad.v_provincia,
                           DomicilioLaboral=c.domicilio_laboral,
                           TelefonoLaboral=c.Entidad.v_telefonos(True),
                           Antiguedad=c.vAntiguedadLaboral,
                           SueldoBruto=c.Dato_Crediticio.ingresos,
                           observaciones=c.Dato_Crediticio.observaciones
                           ).ToList

        Else
            ' With no client, the table gets no data and prints no rows.
            Table1.DataSource = Nothing
        End If
    End Sub

    Private Function ObtenerConyuge(c As cliente) As entidad
        ' Stays a blank entity when no partner relation exists, so the spouse cells read from
        ' an empty object instead of Nothing.
        Dim Conyuge As New entidad
        ' Find returns only the first matching relation, or Nothing.
        Dim Mirela = c.lst_Relacion.Find(Function(x) x.relacion.ToUpper.Contains("PAREJA"))
        If Mirela IsNot Nothing Then
            Conyuge.FillByEntidad(Mirela.entidad_id_Destino, ClsVariablesSesion.Instancia.getConn)
        End If
        Return Conyuge
    End Function


End Class
