' Builds a Telerik report listing client anniversaries or birthdays within a date range.
' CargarDatos fills the header, loads salutation lines and client-seller-branch links into the
' shared ClsSalutaciones field, and then fills the seller and branch report parameters from those
' links, with default selections. When the report binds, the ItemDataBinding handler reads the
' selected parameter values and rebuilds the data source by joining lines to links, keeping one
' row per client. CargarDatos must run before binding, because the handler reads the lists it
' fills.
Option Compare Text

Imports System.DirectoryServices
Imports modEntidad
Imports modEntities
Imports modFunciones.FuncUtiles
Imports modRecursos
Imports modWebServices
Imports Newtonsoft.Json.Linq
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.WinControls.UI
Partial Public Class rptSalutacion
    ''' <summary>
    ''' Shared state: CargarDatos fills it, and the binding handler and getVendedor read it later.
    ''' </summary>
    Private ClsSalutaciones As New ClsRptSalutaciones

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal ClsVarSes As ClsVariablesSesion)
        InitializeComponent()
        ' Replaces the shared session instance, so every later ClsVariablesSesion.Instancia read
        ' in this report uses the passed session.
        ClsVariablesSesion.Instancia = ClsVarSes
    End Sub

    Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, ByVal TipoReporte As String, ByVal ConDomicilio As Boolean)

        picLogoEmpresa.Value = Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString() & vbCrLf
        With ClsVariablesSesion.Instancia.FechaHora
            txtImpresion.Value = "Impresión: " & .ToShortDateString & " " & .ToShortTimeString()
        End With

        ' Option Compare Text makes "a" and "c" match as well; any other value sets no title and
        ' loads nothing.
        If TipoReporte = "A" Then
            txtTitulo.Value = "Aniversarios de Clientes"
            ClsSalutaciones.FillAniversario(desde, hasta, Nothing, Nothing, ConDomicilio)
        ElseIf TipoReporte = "C" Then
            txtTitulo.Value = "Cumpleaños de Clientes"
            ClsSalutaciones.FillCompleanos(desde, hasta, Nothing, Nothing, ConDomicilio)
        End If

        'SUCURSALES Y VENDEDORES
        With Me.ReportParameters("vendedor").AvailableValues
            .DisplayMember = "ApeyNom"
            .ValueMember = "id"
            ' Groups links by usuario_id so that each seller is offered once, taking the Usuario
            ' of the first link in each group.
            .DataSource = (From cus In ClsSalutaciones.lstClienteUsuarioSucursal
                           Group By cus.usuario_id Into Usuarios = Group
                           Select Usuarios.First.Usuario).ToList
        End With

        ' By default, every seller found in the links is selected.
        Me.ReportParameters("vendedor").Value = (From cus In ClsSalutaciones.lstClienteUsuarioSucursal
                                                 Group By cus.usuario_id Into Usuarios = Group
                                                 Select CType(Usuarios.First.Usuario, entidad).id).ToArray

        With Me.ReportParameters("sucursal").AvailableValues
            .DisplayMember = "nombre"
            .ValueMember = "id"
            ' Only branches of the session's company are offered, one per sucursal_id.
            .DataSource = (From cus In ClsSalutaciones.lstClienteUsuarioSucursal
                        Where cus.Sucursal.empresa_id = ClsVariablesSesion.Instancia.Empresa.id
                        Group By cus.sucursal_id Into Suc = Group
                        Select Suc.First.Sucursal).ToList
        End With

        ' By default, only the session's current branch is selected, and only if some link belongs
        ' to it; otherwise the array is empty.
        Me.ReportParameters("sucursal").Value = (From cus In ClsSalutaciones.lstClienteUsuarioSucursal
                                                 Where cus.sucursal_id = ClsVariablesSesion.Instancia.Sucursal.id _
                                                 And cus.Sucursal.empresa_id = ClsVariablesSesion.Instancia.Empresa.id
                                                 Group By cus.sucursal_id Into Suc = Group
                                                 Select Suc.First.sucursal_id).ToArray


        ' If the fill returned no lines, the user is warned and the report's data source is
        ' cleared.
        If ClsSalutaciones.Salutacion.lst_SalutacionLinea.Count <= 0 Then
            MessageBox.Show("No se han encontrado cumpleaños de clientes en este período de tiempo.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.DataSource = Nothing
        End If
    End Sub

    Private Function getVendedor(rptProc As Telerik.Reporting.Processing.Report) As String
        Dim res As String = ""

        ' Each selected seller id is looked up in the user list; ids with no match add nothing.
        For Each IntVend In rptProc.Parameters("vendedor").Value
            Dim UsuarioEncontrado As usuario = ClsEnumerados.Instancia.lst_Usuario.Find(Function(x) x.id = IntVend)
            If UsuarioEncontrado IsNot Nothing Then
                res &= CType(UsuarioEncontrado, entidad).AyN & " - "
            End If
        Next

        ' Strips the trailing " - ", e.g. "Ana - Luis - " (13 chars) becomes "Ana - Luis"; an
        ' empty result is left unchanged.
        If res.Trim.Length > 3 Then
            res = res.Remove(res.Length - 3)
        End If

        Return res
    End Function

    Private Sub rptSalutacion_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        Dim lstSuc As New List(Of Integer)
        Dim lstVen As New List(Of Integer)
        Dim rptProc As Telerik.Reporting.Processing.Report = CType(sender, Telerik.Reporting.Processing.Report)

        'CUANDO LAS SUCURSALES O LOS VENDEDORES NO TIENEN UN REGISTRO SELECCIONADO 
        'LANZA UNO POR DEFECTO, LO RESTRINGO EN ESTE EVENTO DE TODAS MANERAS
        For Each IntSuc In rptProc.Parameters("sucursal").Value
            lstSuc.Add(CInt(IntSuc))
        Next

        For Each IntVend In rptProc.Parameters("vendedor").Value
            lstVen.Add(CInt(IntVend))
        Next

        ' A client is kept if any of its links matches both a selected branch and a selected
        ' seller. Grouping by cliente_id yields one row per client, with ids taken from the first
        ' matching link. The vendedor column is recomputed for each row and holds the names of all
        ' selected sellers.
        rptProc.DataSource = (From sl In ClsSalutaciones.Salutacion.lst_SalutacionLinea
                         Join cus In ClsSalutaciones.lstClienteUsuarioSucursal On sl.cliente_id Equals cus.cliente_id
                        Where lstSuc.Contains(cus.sucursal_id) _
                                And lstVen.Contains(cus.usuario_id)
                        Group By cus.cliente_id Into Grupo = Group
                        Select vendedor = getVendedor(rptProc),
                        cliente_id = Grupo.First.sl.cliente_id,
                        fecha_salutacion = Grupo.First.sl.fecha_salutacion,
                        v_edad = Grupo.First.sl.v_edad,
                        ApeyNom = Grupo.First.sl.AyN,
                        v_domicilio = Grupo.First.sl.v_domicilio,
                        v_localidad = Grupo.First.sl.v_localidad,
                        v_Pareja = Grupo.First.sl.v_Pareja,
                        v_telefono = Grupo.First.sl.v_telefono,
                        usuario_id = Grupo.First.cus.usuario_id,
                        sucursal_id = Grupo.First.cus.sucursal_id).ToList
    End Sub

End Class
