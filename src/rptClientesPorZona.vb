' Fills a Telerik client report for one zone. The constructor stores the session, then CargarDatos
' sets the header fields, picks a sort and binds the zone's active clients to the table. Option
' Compare Text makes the orderBy comparisons case-insensitive.
Option Compare Text

Imports modFunciones
Imports modEntities

Public Class rptClientesPorZona
    Sub New(VariableSesion As ClsVariablesSesion)
        InitializeComponent()
        ' The session is held in a shared instance, so CargarDatos reads whichever session was
        ' passed most recently.
        ClsVariablesSesion.Instancia = VariableSesion
    End Sub

    Public Sub CargarDatos(zona As zona, orderBy As String)

        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        txtFecha.Value = ClsVariablesSesion.Instancia.FechaHoy.ToShortDateString()
        txtZona.Value = zona.descripcion
        txtTipoOrden.Value = "Ordenado por " & orderBy

        If orderBy.ToLower = "alfabeticamente" Then
            tblClientes.Sortings.Add("=Apellido", Telerik.Reporting.SortDirection.Asc)
            tblClientes.Sortings.Add("=Nombre", Telerik.Reporting.SortDirection.Asc)
        Else
            ' Any orderBy other than "alfabeticamente" sorts by v_orden.
            tblClientes.Sortings.Add("=v_orden", Telerik.Reporting.SortDirection.Asc)
        End If

        ' Drops rows where the branch link or the client is marked as baja. v_orden takes
        ' orden_preventa or orden_reparto, or an empty string for any other orderBy. CObj lets
        ' both branches of If share the Object type.
        tblClientes.DataSource = (From cs In zona.lstClienteSucursal Where Not cs.v_baja And Not cs.Cliente.baja
                                  Select New With {.v_orden = If(orderBy = "por preventa", CObj(cs.orden_preventa), (If(orderBy = "por reparto", CObj(cs.orden_reparto), ""))), .Apellido = cs.Cliente.apellido.Trim(), .Nombre = cs.Cliente.nombre.Trim, .vClienteCodigo = cs.vClienteCodigo, .vClienteAyN = cs.vClienteAyN, .vTelefono = (cs.Cliente.v_telefonos), .vDireccion = cs.Cliente.domicilio})
    End Sub
End Class
