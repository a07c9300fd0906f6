' Builds a stock valuation report that lists a branch's products with their material costs in a
' crosstab. Each CargarDatos overload first fills the page header (logo, print time, company) from
' the session singleton ClsVariablesSesion.Instancia. It then loads lstProdStk, either for one
' barcode or for a list of categories, and calls MostrarDatos. MostrarDatos joins those products
' with their material costs and the category list, binds the result to Crosstab1 and picks the
' page orientation. A CargarDatos overload must run after construction, because nothing else fills
' lstProdStk.
Imports modEntities
Imports modFunciones

Partial Public Class rptStockValorizadoGarsania
    Inherits Telerik.Reporting.Report

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaImpresion As Telerik.Reporting.TextBox
    Friend WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents Crosstab1 As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Shared between the CargarDatos overloads, which fill it, and MostrarDatos, which reads it.
    ''' It starts empty, so a report that is never loaded produces no crosstab data.
    ''' </summary>
    Private lstProdStk As New List(Of producto_stk)

    Public Sub New()
        Me.InitializeComponent()
    End Sub
    ''' <summary>
    ''' Replaces the process-wide session instance before the designer code runs. Every later
    ''' ClsVariablesSesion.Instancia read, in this report and elsewhere, then sees ClsVarSes.
    ''' </summary>
    Public Sub New(ByVal ClsVarSes As ClsVariablesSesion)
        ClsVariablesSesion.Instancia() = ClsVarSes
        Me.InitializeComponent()
    End Sub

    ''' <summary>
    ''' Loads stock for one barcode in the current branch. Its first flag is fixed to False, while
    ''' the category overload passes IncluirSinStock in that position.
    ''' </summary>
    Public Sub CargarDatos(codBar As String)
        Me.Name = "Stock Valorizado"
        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        Me.txtFechaImpresion.Value = String.Format("{0:g}", ClsVariablesSesion.Instancia.FechaHora)
        Me.txtEmpresa.Value = ClsVariablesSesion.Instancia.Sucursal.v_EmpresaSucursal

        lstProdStk = producto_stk.FillListByParameters(False, "", "", codBar, "", codBar, ClsVariablesSesion.Instancia.Sucursal.id, 0, 0, True, 0, "", False, False, Nothing, "", 0, 0, Nothing, False, Nothing, False, Nothing, Date.MinValue, Date.MinValue, False, 0, False, 0D, Nothing, Nothing)

        MostrarDatos()
    End Sub

    ''' <summary>
    ''' With LstRubro Nothing, no category list is sent. IncluirSinStock is still passed in the
    ''' thirteenth argument in both branches.
    ''' </summary>
    Public Sub CargarDatos(Optional LstRubro As List(Of rubro) = Nothing, Optional IncluirSinStock As Boolean = False)
        Me.Name = "Stock Valorizado"
        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        Me.txtFechaImpresion.Value = String.Format("{0:g}", ClsVariablesSesion.Instancia.FechaHora)
        Me.txtEmpresa.Value = ClsVariablesSesion.Instancia.Sucursal.v_EmpresaSucursal

        If LstRubro IsNot Nothing Then
            Dim ss As String = ""
            ' Builds a comma-separated list of category ids for the query filter.
            For Each r As rubro In LstRubro
                ss += r.id & ","
            Next
            ' Drops the trailing comma, e.g. ids 3 and 7 give "3,7," and then "3,7". An empty
            ' category list leaves ss as "", which filters no category.
            ss = ss.TrimEnd(","c)
            lstProdStk = producto_stk.FillListByParameters(IncluirSinStock, "", "", "", ss, "", ClsVariablesSesion.Instancia.Sucursal.id, 0, 0, True, 0, "", IncluirSinStock, False, Nothing, "", 0, 0, Nothing, False, Nothing, False, Nothing, Date.MinValue, Date.MinValue, False, 0, False, 0D, Nothing, Nothing)
        Else
            lstProdStk = producto_stk.FillListByParameters(False, "", "", "", "", "", ClsVariablesSesion.Instancia.Sucursal.id, 0, 0, True, 0, "", IncluirSinStock, False, Nothing, "", 0, 0, Nothing, False, Nothing, False, Nothing, Date.MinValue, Date.MinValue, False, 0, False, 0D, Nothing, Nothing)
        End If

        MostrarDatos()
    End Sub

    Private Sub MostrarDatos()
        If lstProdStk.Count > 0 Then
            ' The costs are fetched in one call for all listed product stock ids, using the
            ' session's connection.
            Dim lstCosto As New List(Of costo_material)
            'CARGO COSTOS DE MATERIALES PARA LOS PRODUCTOS
            lstCosto = costo_material.FillListByIds((From ps As producto_stk In lstProdStk
                                                     Select ps.id).ToList, ClsVariablesSesion.Instancia.getConn)

            ' These are inner joins, so a stock row with no costo_material entry, or whose
            ' rubro_id is not in lst_Rubro, is left out of the report. A product with three
            ' materials yields three rows, one per material.
            Dim Info = From p As producto_stk In lstProdStk
                       Join costoMat In lstCosto On p.id Equals costoMat.producto_stk_id
                       Join r In ClsEnumerados.Instancia.lst_Rubro
                       On DirectCast(p, producto).rubro_id Equals r.id
                       Select moneda_base_nombre = If(costoMat.Material.Moneda.moneda_base_id = 0, costoMat.Material.Moneda.nombre, costoMat.Material.Moneda.Moneda_Base.nombre),
                              moneda_base_id = If(costoMat.Material.Moneda.moneda_base_id = 0, costoMat.Material.Moneda.id, costoMat.Material.Moneda.moneda_base_id),
                              costoMat.Material.Moneda.v_cotizacion,
                              p.producto_id,
                              p.id,
                              costoMat.material_id,
                              cantidad_material = costoMat.cantidad,
                              costoMat.v_costo,
                              DirectCast(p, producto).rubro_id, r.v_NombreRubrosPadres,
                              DirectCast(p, producto).descripcion,
                              p.v_PrecioPublico, p.utilidad, p.v_CodigoBarra, p.cantidad

            ' ToList runs the joins once, before binding. The crosstab reads these anonymous
            ' fields by name, so renaming a projected field changes what its bindings can find.
            Crosstab1.DataSource = Info.ToList

            'EN CASO DE QUE LA CANTIDAD DE COLUMNAS SEA MAYOR A 2 (ADEMAS DE LAS DE NOMBRE COLUMNAS)
            'HAGO LA HOJA HORIZONTAL
            If Crosstab1.ColumnGroups.Count > 2 Then
                ' Orientation is only ever switched to landscape here. An empty lstProdStk skips
                ' this and the data binding altogether.
                Me.PageSettings.Landscape = True
            End If
        End If
    End Sub

End Class
