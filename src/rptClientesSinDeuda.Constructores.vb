' Builds the Telerik report and publishes the caller's session as the shared instance, starting
' with an empty row list and two empty grouping lists.
Imports modEntities
Imports modFunciones
Imports System.Windows.Forms

Partial Public Class rptClientesSinDeuda : Inherits Telerik.Reporting.Report

#Region "DECLARACION DE VARIABLES"

    Private lstFilas As List(Of FilaReporte) = New List(Of FilaReporte)
    Private lstAgrupacion1 As List(Of Orden) = New List(Of Orden)
    Private lstAgrupacion2 As List(Of Orden) = New List(Of Orden)

    Dim Frm As New Form
    Dim Pro As New ProgressBar
    Dim lbl As New Label

#End Region

#Region "METODOS"
    Public Sub New(varSesion As ClsVariablesSesion)
        InitializeComponent()
        ' This runs after InitializeComponent, so component setup still sees the previous shared
        ' session.
        ClsVariablesSesion.Instancia = varSesion
    End Sub

#End Region
End Class
