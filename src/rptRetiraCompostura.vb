Imports modEntities
Imports modFunciones

Public Class rptRetiraCompostura

#Region "Variables"
    Dim lstOrdMatTaller As New List(Of orden_material)
    Dim lstOrdTrabTaller As New List(Of orden_trabajo)
#End Region

    Public Sub New()
        MyBase.New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub


    ''' <summary>
    ''' Replaces the shared session instance, which CargarDatos uses for the logo.
    ''' </summary>
    Public Sub New(ByVal ClsVarSes As ClsVariablesSesion)

        ' This call is required by the designer.
        InitializeComponent()

        ' MODIFICADO, PORQUE PARA PODER HACER BINDING DE PROPIEDADES DE LOS CONTROLES DEL REPORTE, NO SE PUEDE USAR COMO SI SE FUERA            
        ' A USAR EL MISMO REPORTE CON EL OBJECT DE ENTRADA DEL MISMO ORIGEN (ASI DA ERROR DE REFERENCIA), RECIBIMOS UN OBJECT DE OTRO ORIGEN
        ' ESTO PERMITE MODIFICAR EL OBJETO Y REFLEJAR LOS CAMBIOS EN LA VARIABLE DE ENTRADA DEL OTRO ORIGEN
        ' PARA CONSERVAR BIEN LOS BINDINGS, ASIGNAMOS EL ORIGEN DE LA MISMA REFERENCIA QUE GENERO LOS BINDINGS INICIALES DEL REPORTE.
        ClsVariablesSesion.Instancia = ClsVarSes

    End Sub

    Public Sub CargarDatos(ByVal Orden As orden)
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte) 'SEGUN CARGA MASIVA

        ' Binds the barcode's =nro_orden expression.
        Me.DataSource = Orden

        ' txtTexto cannot grow, so long text is clipped.
        txtTexto.Value = "Retiró el servicio Nº " & Orden.nro_orden & " solicitado por " & Orden.v_ClienteAyN.Trim _
        & ", que incluye el producto " & Orden.get_v_Productos("PRODUCTO_STK", False, True)
        ' Cancelled takes precedence; only one ending is added.
        If Orden.vAnuladaSuspendida Then
            txtTexto.Value &= " cuya reparación ha quedado sin efecto."
        ElseIf Orden.vGarantiaCliente Then
            txtTexto.Value &= " reparado en garantía."
        End If
    End Sub

End Class
