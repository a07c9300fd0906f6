' Report that lists the products of the chosen categories in a crosstab. The constructor places
' the session object in a shared instance, and CargarDatos then reads the logo, the date and the
' connection from it, so the constructor must run before any load.
Partial Public Class rptMaestroProducto
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Variables de sesion
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New(ByVal VariableSesion As modEntities.ClsVariablesSesion)
        InitializeComponent()
        ' Every later read of the shared instance, including those in CargarDatos, sees this
        ' session object.
        modEntities.ClsVariablesSesion.Instancia = VariableSesion
    End Sub

    Public Sub CargarDatos(ByVal lstRubro As List(Of modEntities.rubro), ByVal verStock As Boolean)

        Me.picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(modEntities.ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        Me.txtFecha.Value = modEntities.ClsVariablesSesion.Instancia.FechaHoy.ToShortDateString

        Dim lstProd As New List(Of modEntities.producto)
        Dim lst_id As String = ""
        For Each Rubro As modEntities.rubro In lstRubro
            ' Ids 3 and 7 give "3,7,", and the last comma is then cut to leave "3,7".
            lst_id = lst_id & Rubro.id & ","
        Next
        ' An empty category list leaves the string empty, so no character is removed.
        If lst_id.Length > 0 Then lst_id = lst_id.Remove(lst_id.Length - 1, 1)
        lstProd = modEntities.producto.FillListByFilter(modEntities.ClsVariablesSesion.Instancia.getConn, "", "", "", 0, "", Nothing, lst_id, 0, 0, False, 0, False, False, Nothing, Date.MinValue, False, Nothing, Date.MinValue, "", 0, "", False, Nothing, Nothing, 0)

        Dim lstfinal = (From p In lstProd
                        Select New With {.v_rubro_id = p.rubro_id,
                                         .v_descripcion_rubro = "Rubro: " & p.Rubro.descripcion,
                                         .v_codigo_producto = p.cod_bar,
                                         .v_descripcion_producto = p.descripcion,
                                         .v_cantidad = If(verStock, p.vCantidadStock, "")}).ToList


        Me.Crosstab1.DataSource = lstfinal

    End Sub

End Class
