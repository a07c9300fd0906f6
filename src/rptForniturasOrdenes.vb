' Builds a Telerik report from page header, detail and footer sections that hold a crosstab, a
' picture box and many text boxes. Its constructors lay out the report and can also record a
' session-variables object. Three public loaders feed one shared CargarDatos call, so a caller
' constructs the report and then picks which data set to load by calling one of them. The loaders
' differ only in the two Boolean flags they pass and in whether a date range and optional filter
' are supplied.
Imports modEntities.ClsVariablesSesion
Imports Telerik.Reporting
Partial Public Class rptForniturasOrdenes
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Every section and control is declared Friend WithEvents, so code in this class can attach
    ''' handlers to them with Handles clauses.
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The crosstab is the only pivoting data item declared here, next to the single picture box
    ''' and the many text boxes.
    ''' </summary>
    Friend WithEvents ctbFornituras As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' This constructor only builds the layout and does not assign Instancia.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Builds the layout first, then stores the given session object in Instancia so later loading
    ''' code in this class can read it.
    ''' </summary>
    Public Sub New(ClsVarSess As modEntities.ClsVariablesSesion)
        InitializeComponent()
        Instancia = ClsVarSess
    End Sub

    ''' <summary>
    ''' Passes False for both flags, with Date.MinValue for both dates and Nothing for the optional
    ''' filter, so neither flag is set and no date range is supplied.
    ''' </summary>
    Public Sub CargarDatosAsignadas()
        CargarDatos(False, False, Date.MinValue, Date.MinValue, Nothing)
    End Sub

    ''' <summary>
    ''' Differs from CargarDatosAsignadas only in the first flag, which is True here.
    ''' </summary>
    Public Sub CargarDatosEnProveedor()
        CargarDatos(True, False, Date.MinValue, Date.MinValue, Nothing)
    End Sub

    ''' <summary>
    ''' The only loader that forwards a caller's date range and turns on the second flag. For
    ''' example, CargarDatosEntregadas(d1, d2) with no third argument calls CargarDatos(False, True,
    ''' d1, d2, Nothing). Passing True or False instead sends that value as the fifth argument.
    ''' </summary>
    Public Sub CargarDatosEntregadas(desde As Date, hasta As Date, Optional conciliados As Boolean? = Nothing)
        CargarDatos(False, True, desde, hasta, conciliados)
    End Sub

End Class
