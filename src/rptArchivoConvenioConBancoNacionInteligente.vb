' Fills a bank debit-request letter report: CargarDatos totals the processed journal entries,
' writes the dates, count and amount into the text boxes, then hands off to ArmarTexto to compose
' the letter body in words and figures. Construct it first so the session is set.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modFunciones.FuncUtiles
Imports modEntities

Partial Public Class rptArchivoConvenioConBancoNacionInteligente
    Inherits Telerik.Reporting.Report

    Public Sub New(variableSesion As ClsVariablesSesion)
        Me.InitializeComponent()
        ' Replaces the shared session instance, so every later report built replaces it again.
        ClsVariablesSesion.Instancia = variableSesion
    End Sub

    Public Sub CargarDatos(lstLibroDiarioProcesados As List(Of libro_diario), convenio As String,
                           fecha As Date, CantLineas As Integer, fechaVencimiento As Date)
        ' An empty list sums to zero; the count shown comes from CantLineas, not from the list
        ' length.
        Dim montoTotal = lstLibroDiarioProcesados.Sum(Function(l) l.v_Importe)
        txtFechas.Value = "Corrientes " & ClsMain.FechaHoy.ToString("dd ' de ' MMMM ' de ' yyyy")

        tbxFechaPresentacion.Value = "Fecha de presentación: " & ClsMain.FechaHoy.ToString("dd ' de ' MMMM ' de ' yyyy")
        tbxFechaVencimiento.Value = "Fecha de vencimiento: " & fechaVencimiento.ToString("dd ' de ' MMMM ' de 'yyyy")
        tbxCantidadClientesProcesados.Value = $"{CantLineas}"
        tbxMontoTotal.Value = $"{montoTotal:c}"
        ArmarTexto(fecha, CantLineas, montoTotal)
    End Sub

    Private Sub ArmarTexto(fecha As Date, cantidad As Integer, montoTotal As Decimal)
        Dim cantidadString As String
        cantidadString = Numero2Letras(cantidad.ToString)

        ' The "Y" format yields month and year in the current culture, for example a January date
        ' gives the month name with its year.
        TextBox1.Value = "Me  dirijo a  usted, a efectos de solicitarle, la realización de los" _
        & " debitos correspondientes al mes de " & $"{fecha:Y}" & ", la cantidad de operaciones son " & cantidadString & " (" & cantidad & ")" _
        & ", y la suma total es de " & Numero2LetrasPesosYCentavos(montoTotal) & " (" & $"{Math.Round(montoTotal, 2):c}" & ")"

    End Sub

End Class
