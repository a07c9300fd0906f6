' Fills the report's header from a remito and the session's branch, then binds its lines, merged
' per product, as the report's data source.
Imports modEntities
Imports modFunciones

Partial Class rptRemitoStockInterno


    Public Sub New()
        ' This call is required by the telerik Reporting Designer.
        Me.InitializeComponent()
    End Sub

    Public Sub CargarDatos(Remito As remito, variableSesion As ClsVariablesSesion)
        ' This must run first, because the logo below is read from this shared session's Sucursal.
        ClsVariablesSesion.Instancia = variableSesion

        txtNroRemito.Value = Remito.num_remito
        txtFechaRemito.Value = Remito.v_fecha

        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        Dim svarUsuarioConfeciono As String = Remito.v_UsuarioConfeciono
        ' An empty or whitespace-only user hides both the label and the value.
        If String.IsNullOrWhiteSpace(svarUsuarioConfeciono) Then
            tbxLabelUsuario.Visible = False
            txtUsuario.Visible = False
        Else
            txtUsuario.Value = svarUsuarioConfeciono
        End If

        ' Length > 1 treats one-character values as blank, so "-" shows "".
        txtSucOrigenDescripcion.Value = IIf(Remito.Sucursal_origen.descripcion.Length > 1, Remito.Sucursal_origen.descripcion, "")
        txtSucOrigenDireccion.Value = IIf(Remito.Sucursal_origen.direccion.Length > 1, "Dir.: " & Remito.Sucursal_origen.direccion, "")
        txtSucOrigenTelefono.Value = IIf(Remito.Sucursal_origen.telefono.Length > 1, "Tel.: " & Remito.Sucursal_origen.telefono, "")

        ' The check uses descripcion, but the text shown is v_EmpresaSucursal.
        txtSucDestinoDescripcion.Value = IIf(Remito.Sucursal_destino.descripcion.Length > 1, Remito.Sucursal_destino.v_EmpresaSucursal, "")
        txtSucDestinoDireccion.Value = IIf(Remito.Sucursal_destino.direccion.Length > 1, "Dir.: " & Remito.Sucursal_destino.direccion, "")
        txtSucDestinoTelefono.Value = IIf(Remito.Sucursal_destino.telefono.Length > 1, "Tel.: " & Remito.Sucursal_destino.telefono, "")

        If Remito.observaciones.Length > 1 Then
            txtObservaciones.Value = "Obs.: " & Remito.observaciones
        Else
            txtObservaciones.Visible = False
        End If

        'si existe mas de una entrada de un mismo producto con distinto precio de lote, debería agruparlos
        Dim qGrp = (From rl As remito_linea In Remito.lst_RemitoLinea
                  Group rl By prodId = (If(rl.producto_stk_id > 0, rl.Producto_Stk.producto_id, rl.producto_id)) Into Group
                  Select cantidad = Group.Sum(Function(x) x.cantidad), codBarra = Group.First.cod_bar, descripcion = Group.First.descripcion)

        ' Lines are keyed by the stock item's producto_id when producto_stk_id > 0, otherwise by
        ' their own producto_id. Quantities are summed, and the barcode and description come from
        ' the first line of each group. For example, lines of 3 and 2 for one product give a
        ' single row of 5.
        Me.DataSource = qGrp


    End Sub

End Class
