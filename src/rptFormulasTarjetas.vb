Imports System.Windows.Forms
Imports Telerik.Reporting
Imports modEntities
Imports modFunciones

Public Class rptFormulasTarjetas

    'This section is used in .NET framework for backward compatibility. It will not be generated for .NET 5 reports.
#Region "Component Designer generated code"

    ''' <summary>
    ''' Required method for telerik Reporting designer support - 
    ''' do not use code editor to modify anything within this method.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'The InitializeComponent() call is required for Telerik Reporting designer support.
        Me.InitializeComponent()

    End Sub
    Public Sub New(ByVal clsVarSes As ClsVariablesSesion)
        MyBase.New()

        'The InitializeComponent() call is required for Telerik Reporting designer support.
        Me.InitializeComponent()
        ' Replaces the shared session instance, so the logo and print time read in CargarDatos
        ' come from clsVarSes.
        ClsVariablesSesion.Instancia = clsVarSes
    End Sub

#End Region

    Public Sub CargarDatos(ByVal tarjeta As tarjeta)

        'Cargar Logo de Empresa
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        'Titulo y Fechas
        txtTitulo.Value = "Fórmulas de " & tarjeta.nombre

        Dim fechahora = ClsVariablesSesion.Instancia.FechaHora
        txtImpresion.Value = "Impresión: " & fechahora.ToShortDateString + " " + fechahora.ToShortTimeString

        'Obtener un listado con todas las cuentas
        Dim lstCuentas As List(Of tarjeta_cuenta) = New List(Of tarjeta_cuenta)
        ' Coupon formulas are gathered from every charge plan, while the settlement formulas come
        ' from the card itself.
        For Each tcobro As tarjeta_cobro In tarjeta.lst_TarjetaCobro
            lstCuentas.AddRange(tcobro.lst_TarjetaCuenta)
        Next


        ' Both lists are read here; either one having accounts builds both subreports, so one of
        ' them may be empty.
        If lstCuentas.Count > 0 Or tarjeta.lst_TarjetaCuenta.Count > 0 Then

            'Ordenar las cuentas para los cupones
            Dim formulas As List(Of tarjeta_cuenta) = lstCuentas.OrderBy(Function(f) f.v_TarjetaNombre).ThenBy(Function(f) f.v_plan_cuotas).ThenBy(Function(f) f.tarjeta_cobro_id).ToList

            'Obtener las cuentas de la liquidación
            Dim total As List(Of tarjeta_cuenta) = tarjeta.lst_TarjetaCuenta

            'Instanciar
            Dim rsCupones = New InstanceReportSource()
            Dim rsLiquidacion = New InstanceReportSource()

            'Instanciando los reports
            Dim cupones As New rptFormulasCupones()
            Dim liquidacion As New rptFormulasLiquidacion()

            'Cargar datos
            cupones.CargarDatos(formulas)
            liquidacion.CargarDatos(total)

            'Asociando el reporte con la fuente del sub reporte 
            rsCupones.ReportDocument = cupones
            ' This replaces the designer-set subreport instance, which never receives data.
            Me.srpCupones.ReportSource = rsCupones

            rsLiquidacion.ReportDocument = liquidacion
            Me.srpLiquidacion.ReportSource = rsLiquidacion

        Else

            MessageBox.Show("La tarjeta no posee fórmulas.")
            ' Clearing both sources keeps the designer-set subreports out of the output when there
            ' is nothing to list.
            Me.srpCupones.ReportSource = Nothing
            Me.srpLiquidacion.ReportSource = Nothing

        End If

    End Sub

End Class
