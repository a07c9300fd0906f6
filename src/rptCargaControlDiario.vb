' Fills a Telerik report's header and binds its crosstab to generated rows, one per calendar day
' for each active deposit in a group. CargarDatos reads the shared session instance for the logo
' and print time, so that instance must be set before CargarDatos runs, for example by the
' constructor that takes a session.
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modFunciones.FuncUtiles
Imports modEntities
Public Class rptCargaControlDiario
    Public Sub New()
        InitializeComponent()
    End Sub


    Sub New(clsVarSes As ClsVariablesSesion)
        InitializeComponent()
        ' Replaces the shared session instance, not only this report's.
        ClsVariablesSesion.Instancia = clsVarSes
    End Sub

    Public Sub CargarDatos(desde As Date, hasta As Date, grupoDep As grupo_dep)
        picLogoEmpresa.Value = Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString & vbNewLine
        ' With no group, the header shows only the date range and the crosstab gets an empty list.
        If Not grupoDep Is Nothing Then
            txtFechas.Value &= grupoDep.descripcion & vbNewLine
        End If

        Dim fechaHoraImpresion As Date = ClsVariablesSesion.Instancia.FechaHora
        txtImpresion.Value = "Impresión: " & fechaHoraImpresion.ToShortDateString & " " & fechaHoraImpresion.ToShortTimeString

        If grupoDep IsNot Nothing Then txtGrupo.Value = grupoDep.descripcion
        Dim controlesDiarios As List(Of control_deposito) = CrearControlesDiarios(grupoDep, desde, hasta)
        Crosstab1.DataSource = controlesDiarios
    End Sub

    Private Function CrearControlesDiarios(grupo_dep As grupo_dep, desde As Date, hasta As Date) As List(Of control_deposito)
        Dim resultado As New List(Of control_deposito)
        If grupo_dep Is Nothing Then Return resultado
        Dim fecha As Date = desde.Date
        ' Time parts are dropped, so both ends count: the 1st to the 3rd with two active deposits
        ' gives six rows, and hasta before desde gives none.
        While fecha.Date <= hasta.Date
            ' Inactive deposits are skipped, and each day's rows follow orden.
            For Each depositoGrupo As grupo_dep_deposito In grupo_dep.lst_GrupoDepDeposito.Where(Function(gdd) gdd.activo).OrderBy(Function(gdd) gdd.orden).ToList
                Dim controlDep As New control_deposito()
                controlDep.fecha = fecha
                controlDep.grupo_dep_id = depositoGrupo.grupo_dep_id
                controlDep.deposito_id = depositoGrupo.deposito_id
                controlDep.Grupo_dep_deposito = depositoGrupo

                resultado.Add(controlDep)
            Next
            fecha = fecha.AddDays(1)
        End While
        Return resultado
    End Function

End Class
