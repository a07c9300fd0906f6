' Builds the VAT sales ledger report for a date range, optionally restricted to one branch and a
' set of points of sale. CargarDatos first fills the header and footer and sets up the report
' parameters. It then runs cargarFiltros on a background task while a progress form is shown. It
' binds data through CargarDataSource only when lst or lstT holds rows afterwards. The list fields
' are state shared across this partial class, and lst and lstT are the only ones read here.
Option Compare Text
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.Collections.Generic
Imports TEntities = modEntities
Imports TFunc = modFunciones.FuncUtiles
Imports modEntities.cfg_Configuracion
Partial Public Class RptLibroIVAVentaCross
    Inherits Telerik.Reporting.Report

    Dim lstProcIds As New List(Of Integer)
    Dim lstLoteLinea As New List(Of TEntities.fiscal_lote_linea)
    Dim lst As New List(Of oLibroDiario)
    Dim lstEnti As New List(Of TEntities.entidad)
    Dim lstFc As New List(Of TEntities.factura)
    Dim lstT As New List(Of oLibroDiario)
    Dim lstAnuladas As New List(Of oLibroDiario)
    Dim lstFl As New List(Of TEntities.fiscal_lote)
    Dim lstImp As New List(Of Integer)
    Dim lstIdsProvSelecionadas As New List(Of Integer)
    Dim lstIdsPtoVtaSelecionados As New List(Of Integer)

    ''' <summary>
    ''' Stores the session in the shared singleton, so the later reads of
    ''' ClsVariablesSesion.Instancia in CargarDatos depend on this constructor having run first.
    ''' </summary>
    Public Sub New(ClsVarSess As TEntities.ClsVariablesSesion)
        ' Esta llamada es exigida por el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        TEntities.ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    'Carga los datos del reporte
    Public Sub CargarDatos(desde As Date, hasta As Date, Optional ByVal Suc As TEntities.sucursal = Nothing, Optional ByVal lstPtvta As List(Of TEntities.pto_vta) = Nothing)
        ' Requires the session Sucursal to be set, because the logo bytes are read from it without
        ' a null check.
        Me.picLogoEmpresa.Value = TFunc.Bytes2Image(TEntities.ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        'Encabezado
        txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString & Chr(13) & Chr(10)
        ' The branch name is appended to the title and the company name is set only when a branch
        ' is passed; otherwise the designer values stay.
        If Not Suc Is Nothing Then
            txtTitulo.Value &= Chr(13) & Chr(10) & Suc.v_EmpresaSucursal
            txtRazonSocial.Value = Suc.Entidad.AyN & " " & Suc.Entidad.cuitOdni
        End If
        Name = "LIBRO IVA VENTA"

        'Piedepagina
        Dim Imp = TEntities.ClsMain.FechaHora
        txtImpresion.Value = "Impresión: " & Imp.ToShortDateString & " " & Imp.ToShortTimeString
        Dim usanumero As String = TEntities.parametro.GetValor("USA NUMERACION LIBRO IVA VENTA", "0", "Indica si el sistema utiliza la numeracion de hojas para el libro iva venta", 1, "SISTEMA")
        ' Sheet numbering is on only for the exact text "1". For example, "1" shows txtHoja and
        ' txtNroHoja and hides txtPaginadoPie, while the default "0" does the opposite.
        Dim usaHoja As Boolean = (IsNumeric(usanumero) AndAlso usanumero = "1")
        '*** MOSTRAR LA CANTIDAD DE HOJA Y EL NRO DE HOJA *** 
        txtHoja.Visible = usaHoja
        txtNroHoja.Visible = usaHoja
        txtPaginadoPie.Visible = (Not usaHoja)
        Me.ReportParameters("parNroHoja").Visible = usaHoja

        Me.ReportParameters("parProvincia").Visible = TEntities.cfg_Configuracion.Param_FILTRAR_POR_PROVINCIA_LIBRO_IVA_VENTA 'MOSTRAR FILTROS DE PROVINCIA.

        With ReportParameters("parAgrupar")
            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "valor"


            ' The grouping choices are built in memory rather than loaded from the database, and
            ' "LF" is preselected.
            Dim lstAgrupar As New List(Of TFunc.datoCadena) 'Asi se cargan los dataSource de los parámetros no desde bd
            lstAgrupar.Add(New TFunc.datoCadena("CF", "Consumidor Final"))
            lstAgrupar.Add(New TFunc.datoCadena("LF", "Lote fiscal"))
            lstAgrupar.Add(New TFunc.datoCadena("NO", "No agrupar"))
            .AvailableValues.DataSource = lstAgrupar
            .Value = "LF"
        End With

        Dim pb = New ProgressBar
        Dim lb = New Label
        lb.Text = "Aguarde un instante por favor...."
        Dim FormProg = TFunc.FormularioProgreso(pb, lb)
        pb.MarqueeAnimationSpeed = 30
        pb.Style = ProgressBarStyle.Marquee
        FormProg.TopMost = True
        FormProg.Show()
        Application.DoEvents()

        ' The loop polls the task and pumps messages so the marquee form keeps animating. On a
        ' fault it closes the form, warns the user and returns before any data is bound.
        Dim tskRepo As New Threading.Tasks.Task(Sub() cargarFiltros(desde, hasta, Suc, lstPtvta))
        tskRepo.Start()
        While tskRepo.Status <> Threading.Tasks.TaskStatus.RanToCompletion
            Application.DoEvents()
            If tskRepo.IsFaulted Then
                If Not FormProg Is Nothing Then
                    FormProg.Close()
                End If
                MessageBox.Show("Ha ocurrido un inconveniente con el servidor." & vbNewLine &
                                "Inténtelo más tarde o comuníquese con el proveedor del servicio.",
                                "Atención", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
        End While

        ' Binding happens if either list has rows, so having only lstT rows is enough.
        If lst.Count > 0 Or lstT.Count > 0 Then
            Me.CargarDataSource()

        Else
            MessageBox.Show("No se han encontrado ventas en este período de tiempo", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        ' Closes the progress form on both the data and no-data paths.
        If Not FormProg Is Nothing Then
            FormProg.Close()
        End If
    End Sub

End Class
