' Fills a Telerik work-order report from one order entity and the session's branch data. The
' constructor stores the session in the shared ClsVariablesSesion.Instancia, which CargarDatos
' reads for the logo and print time, so the report must be built before CargarDatos is called.
' CargarDatos fills the header, the client and equipment blocks and the observations, binds the
' order lines as the detail data, sets the footer legend, and ends by calling MostrarPropiedades.
' Option Compare Text makes the "=" string tests below case-insensitive.
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.ComponentModel
Imports modEntities
Imports System.Windows.Forms
Imports modFunciones
Partial Public Class rptOrdenTrabajoTORVAVEL
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Holds the order given to CargarDatos, which later supplies the detail lines and the product
    ''' for MostrarPropiedades.
    ''' </summary>
    Dim O As modEntities.orden

    Public Sub New(ClsVarSesion As ClsVariablesSesion)
        ' This call is required by the designer.
        InitializeComponent()
        ClsVariablesSesion.Instancia = ClsVarSesion
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub CargarDatos(Orden As modEntities.orden)
        '\\'\\'\\ [ 1 ] ---------------------------- CARGAR CABECERA ------------------------------- /'/'/'/'
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        ' Only the value "1" removes the logo border; any other value keeps the border set in the
        ' designer.
        If modEntities.parametro.GetValor("LOGO REPORTES SIN BORDE", "0", "1=Se quita el borde a los logos de los reportes. 0=Los logos salen con borde como siempre.", 1, "REPORTES") = "1" Then
            'Si existe el parámetro "LOGO REPORTES SIN BORDE" y su valor es 1, no le agrego bordes a los logos de los reportes.
            picLogoEmpresa.Style.BorderStyle.Default = BorderType.None
        End If

        O = Orden
        With O
            txtLocalidad.Value = .Sucursal.Localidad.nombre
            tbxDireccion.Value = .Sucursal.direccion
            tbxTelefono.Value = .Sucursal.telefono
            tbxCorreo.Value = .Sucursal.Entidad.v_FirstMail
            'Cargar datos para el reporte'
            .lst_OrdenLinea = Nothing

            txtFechaImpresion.Value = "Impreso: " & ClsVariablesSesion.Instancia.FechaHora
            txtNroOrdenTrabajo.Value = .nro_orden
            txtFechaCreacion.Value = "Fecha: " & .fecha_hora
            txtCuitEmpresa.Value = String.Format("CUIT: {0}", .Sucursal.Empresa.cuit)
            '\\'\\'\\--------------------------------- CARGAR CLIENTE ----------------------------/'/'/'/'
            Dim aCliente As New List(Of String)
            aCliente.Add(.Cliente.ApeyNom)

            aCliente.Add(.Cliente.cuitOdni)

            ' A positive branch id prints that client branch's address in place of the client's
            ' own address.
            If .cliente_sucursal_id > 0 Then
                aCliente.Add(.ClienteSucursal.direccion)
            Else
                aCliente.Add(.Cliente.domicilio)
            End If

            aCliente.Add(.Cliente.v_telefonosLinea)

            ' Blank or whitespace entries are dropped so the block has no empty lines; if the CUIT
            ' is blank, only three lines print.
            Me.txtCliente.Value = String.Join($"{vbCrLf}", aCliente.FindAll(Function(x) Not String.IsNullOrWhiteSpace(x)))

            '\\'\\'\\--------------------------------- CARGAR EQUIPO ----------------------------/'/'/'/'
            Dim aEquipo As New List(Of String)
            aEquipo.Add(.vProductoCliente.vProductoDescripcion)
            aEquipo.Add(.vProductoCliente.vProductoMarca)

            txtEquipo.Value = String.Join($"{vbCrLf}", aEquipo.FindAll(Function(x) Not String.IsNullOrWhiteSpace(x)))
            '\\'\\'\\--------------------------------- CARGAR ENCARGADO----------------------------/'/'/'/'
            tbxVendedor.Value = .v_Usuario.ApeyNom
            ' ToShortDateString formats the date with the current culture.
            txtFechaConsulta.Value = String.Format("FECHA DE CONSULTA: {0}", .fecha_compromiso.ToShortDateString())
            '\\'\\'\\--------------------------------- CARGAR OBSERVACIONES ----------------------------/'/'/'/'
            If .observaciones.Length > 1 Then
                ' Curly braces are removed from the observation text before it is printed.
                txtObservaciones.Value = .observaciones.Replace("{", "").Replace("}", "")
            Else
                ' Observations of zero or one character hide both the title and the text box.
                txtTitObservaciones.Visible = False
                txtObservaciones.Visible = False
            End If

        End With

        '\\'\\'\\ [ 2 ] ---------------------------- CARGAR DETALLE ------------------------------- /'/'/'/'
        'Resuelvo anonimamente los datos para poder mostrarlos'
        Dim oDSourse = O.getSourceLineasOrden(True, False)

        ' The projection exposes only Cantidad and Descripcion, the field names the detail section
        ' binds to.
        Dim oDS = From oo In oDSourse
                  Select New With
                      {
                          .Cantidad = oo.cantidad,
                          .Descripcion = oo.descripcion
                      }

        ' Each item of this sequence yields one detail row in the report.
        Me.DataSource = oDS

        '\\'\\'\\ [ 3 ] ---------------------------- CARGAR PIE ------------------------------- /'/'/'/'
        txtPie.Value = modEntities.parametro.GetValor("ORDEN TRABAJO LEYENDA PIE", "", "Leyenda que sale impresa en Orden de Trabajo, si es que esta contemplado en el reporte.", 2, "REPORTES,VENTA")
        '------------------------------------------------------------------------
        MostrarPropiedades(O.vProductoCliente.Producto_stk)

    End Sub

    ''' <summary>
    ''' Keeps the product properties whose visibility is "OT CLIENTE", sorted by their orden value.
    ''' If none match, both the property text and its title are hidden.
    ''' </summary>
    Private Sub MostrarPropiedades(Ps As producto_stk)
        'Muestra las propiedades que fueron elegidas en el ingreso de la orden'
        Dim Prop = Ps.lst_PropiedadProducto_stk.Where(Function(propPs) propPs.Propiedad.visibilidad = "OT CLIENTE").OrderBy(Function(propPs) propPs.Propiedad.orden).ToList()

        If Prop.Any Then
            ' Names are joined by a padded bar; for example, two properties "A" and "B" print as
            ' "A  |  B".
            txtPropiedades.Value = String.Join("  |  ", Prop.Select(Function(x) x.vPropriedadNombre))
            ' Returning here keeps the property text box and its title visible.
            Return
        End If

        txtPropiedades.Visible = False
        txtTitPropiedades.Visible = False
    End Sub
End Class
