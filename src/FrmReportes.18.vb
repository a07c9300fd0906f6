Option Compare Text

Imports modPermisos
Imports modFunciones
Imports modEntities

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmReportes
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' MyBase.Dispose sits in the Finally block so the base form is still disposed even if
        ' disposing the components container throws.
        Try
            ' The components are disposed only on an explicit Dispose call. From the finaliser
            ' (disposing False) other managed objects may already be collected, so they are left
            ' alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms

    'VARIABLES GENERALES
    Protected X = 10, Y = 20
    Protected id_reg As Integer

    ''' <summary>
    ''' Determina cual es columna que se toma para filtrar los reportes por hora
    ''' </summary>
    ''' <remarks>Solo se utiliza si el parametro CAJA ESTA INABILITADO o si la key de Param_REPORTES_DE_CAJA_POR_HORA es 0 </remarks>
    Private filtrarPorHoraCaja As Boolean = modEntities.cfg_Configuracion.Param_REPORTES_DE_CAJA_POR_HORA
    ''' <summary>
    ''' This is read once per form instance while the fields initialise, before the constructor body
    ''' runs. Only a stored "1" turns cash control on; any other value, including the default "0",
    ''' leaves it off.
    ''' </summary>
    Private usaControlDeCaja As Boolean = "1" = parametro.GetValor("USA CONTROL DE CAJA", "0", "Si el sistema utiliza múltiples cajas, lo cual le permite hacer apertura y cierre.", ClsEnumerados.Acceso.Administrador, "VENTA")

    'PAIS
    '

    Private Pro As New ProgressBar

    ' Siempre mostrar



    'LISTAS

    ''' <summary>
    ''' The field initialisers, including the cash parameter read and ClsReportes, have already run
    ''' when this body starts. InitializeComponent must come before any designer control is touched.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
