' Fills a debit request letter to the bank: callers construct it, then call CargarDatos, which
' totals the ledger amounts, fills the date and count boxes, and passes the total, month and count
' to ArmarTexto for the letter body.
Imports modEntities
Imports modEntities.ClsMain
Partial Public Class rptArchivoConvenioConBancoMACRO
    Inherits Telerik.Reporting.Report

    Public Sub New(ByVal variableSesion As ClsVariablesSesion)
        InitializeComponent()
        ' This replaces the shared session instance that other code reads from
        ' ClsVariablesSesion.Instancia.
        ClsVariablesSesion.Instancia = variableSesion
    End Sub
    Sub CargarDatos(ByVal lstLibroDiarioProcesados As List(Of libro_diario), convenio As String, ByVal fecha As Date, ByVal CantLineas As Integer, ByVal fechaVencimiento As Date)
        Dim montoTotal As Decimal = lstLibroDiarioProcesados.Sum(Function(l) l.v_Importe)

        ' Both header dates use FechaHoy, not fecha, which only sets the month in the letter body.
        txtFechas.Value = "Corrientes " & FechaHoy.ToString("dd ' de ' MMMM ' de ' yyyy")
        tbxFechaPresentacion.Value = "Fecha de presentación: " & FechaHoy.ToString("dd ' de ' MMMM ' de ' yyyy")
        tbxFechaVencimiento.Value = "Fecha de vencimiento: " & fechaVencimiento.ToString("dd ' de ' MMMM ' de ' yyyy")
        ' The count comes from the caller, not from the list size.
        tbxCantidadClientesProcesados.Value = String.Format("{0}", CantLineas)
        tbxMontoTotal.Value = String.Format("{0:c}", montoTotal)
        ArmarTexto(fecha, CantLineas, montoTotal)

    End Sub
    Private Sub ArmarTexto(ByVal fecha As Date, ByVal cantidad As Integer, ByVal montoTotal As Decimal)
        Dim CantidadEnLetras As String = modFunciones.FuncUtiles.Numero2Letras(cantidad.ToString)
        ' The "Y" format gives month and year only, so the day of fecha is dropped.
        TextBox1.Value =
            "Me  dirijo a  usted, a efectos de solicitarle, la realización de los debitos correspondientes al mes de " &
            String.Format("{0:Y}", fecha) & ", la cantidad de operaciones son " & CantidadEnLetras & " (" & cantidad & "), y la suma total es de " &
            modFunciones.FuncUtiles.Numero2LetrasPesosYCentavos(montoTotal) & " (" & String.Format("{0:c}", Math.Round(montoTotal, 2)) & ")"
    End Sub


End Class
