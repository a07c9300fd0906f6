' Fills a Telerik purchase-order report from an ordencompra entity and from the branch held in the
' shared ClsVariablesSesion instance. The constructor that takes session variables replaces that
' shared instance. CargarDatos must run after the instance holds a branch, since the logo and
' header text come from it. It writes the header, supplier and signature fields, then binds the
' order lines to crtLineas.
Imports modEntities
Imports modFuncion = modFunciones.FuncUtiles
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting
Public Partial Class rptOrdenCompra
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub New(ClsVarSesion As ClsVariablesSesion)
        InitializeComponent()
        ' Overwrites the process-wide instance, so every later reader, not just this report, sees
        ' these session values.
        ClsVariablesSesion.Instancia = ClsVarSesion
    End Sub
    Public Sub CargarDatos(Oc As ordencompra)
        Me.pbxLogo.Value = modFuncion.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        With ClsVariablesSesion.Instancia.Sucursal

            Me.txtDatos.Value = .v_EmpresaSucursal & Chr(13) & Chr(10) & _
                                 .direccion & Chr(13) & Chr(10) & _
                                 .telefono

        End With
        With Oc
            Me.txtComprobante.Value = Oc.nro_orden
            Me.txtFecha.Value = .fecha
            Me.txtProveedor.Value = "Proveedor: " & .Proveedor.Entidad.ApeyNom.Trim & " (" & .Proveedor.razon_social.Trim & ")" & Chr(13) & Chr(10) & _
                "CUIT: " & .Proveedor.Entidad.cuitOdni.Trim & Chr(13) & Chr(10) & _
                "Domicilio: " & .Proveedor.v_domicilio.Trim
            ' An id of zero or less means no requesting user, so these boxes keep their designer
            ' values. The same rule guards the authorizing, receiving and buying blocks below.
            If .usuario_id > 0 Then
                ' The request date reuses the order date; the order has no separate request
                ' timestamp here.
                Me.txtFechaSolicito.Value = .fecha
                Me.txtResponsableSolicito.Value = .vSolicitaAyN
            End If

            If .usuario_auth_id > 0 Then
                Me.txtFechaAutorizo.Value = .fechahora_auth.ToShortDateString
                Me.txtResponsableAutorizo.Value = .UsuarioAuth.AyN
            End If
            Me.txtObservaciones.Value = .observaciones.Trim
            If .usuario_recibe_id > 0 Then
                Me.txtFechaRecibio.Value = .fechahora_recepcion.ToShortDateString
                Me.txtResponsableRecibio.Value = .UsuarioRecibe.AyN
            End If
            If .usuario_compra_id > 0 Then
                ' The pickup instruction appears only when a buyer is assigned; otherwise txtPie
                ' keeps its designer value.
                Me.txtPie.Value = "Sírvase entregar lo detallado al Sr.: " & .UsuarioCompra.AyN & " DNI " & .UsuarioCompra.nro_documento & " debitándolo de nuestra cuenta."
            End If
            Me.txtLeyendaPie.Value = "*Señor Comerciante sírvase a comprobar la identidad de la persona que retira."
        End With
        Me.crtLineas.DataSource = Oc.lst_OrdencompraLinea
    End Sub

End Class
