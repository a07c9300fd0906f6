' Fills a Telerik report of personal withdrawals for a date range, optionally for one entity.
' CargarDatos sets header fields from the session, fetches ledger rows, keeps a running balance
' per entity and account, and joins each row to its entity's name and tax ID. It then binds the
' result as the report's data source, or shows a warning when nothing was found.
Imports System.Windows.Forms

Partial Public Class rptRetirosPersonales

    Public Sub New()
        MyBase.New()

        'This call is required by the Telerik Report Designer.
        InitializeComponent()


    End Sub

    Public Sub New(ByVal ClsVarSess As modEntities.ClsVariablesSesion)
        MyBase.New()

        'This call is required by the Telerik Report Designer.
        InitializeComponent()
        ' Stores the given session in the shared instance, which CargarDatos later reads for the
        ' branch logo and the connection.
        modEntities.ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, ByVal Titulo As String, Optional ByVal entidad As modEntities.entidad = Nothing)
        Me.txtTitulo.Value = Titulo
        CargarDatos(desde, hasta, entidad)
    End Sub
    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, Optional ByVal entidad As modEntities.entidad = Nothing)
        Me.picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(modEntities.ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        Me.txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString & vbNewLine
        Dim dt As Date = modEntities.ClsMain.FechaHora
        Me.txtImpresion.Value = "Impresión: " & dt.ToShortDateString & " " & dt.ToShortTimeString
        Dim lista As New List(Of oLibroDiario)
        Dim listPdatos As New List(Of modEntities.entidad)

        ' eid stays 0 when no entity is passed.
        Dim eid As Integer = 0
        If Not entidad Is Nothing Then
            eid = entidad.id
        End If
        lista = oLibroDiario.FillRetirosPersonales(desde, hasta, eid)

        listPdatos = modEntities.entidad.FillListByEntidadIds(lista.Select(Function(l) l.entidad_id).Distinct.ToList, modEntities.ClsVariablesSesion.Instancia.getConn)

        If lista.Count > 0 Then
            Dim listfact As New List(Of oLibroDiario)
            ' Sorting by entity, account and date makes the last match in listfact the previous
            ' row of the same entity and account.
            For Each [lib] As oLibroDiario In lista.OrderBy(Function(l) l.entidad_id).ThenBy(Function(l) l.cuenta_id).ThenBy(Function(l) l.Fecha).ToList
                Dim factOtraFecha As oLibroDiario = listfact.FindLast(Function(x) x.entidad_id = [lib].entidad_id And x.cuenta_id = [lib].cuenta_id)
                ' The first row of a pair keeps its fetched saldo as the opening balance: positive
                ' goes to debe, negative to haber (saldo -50 gives haber 50).
                If factOtraFecha Is Nothing Then
                    If [lib].saldo > 0 Then
                        [lib].debe = [lib].saldo
                    Else
                        [lib].haber = -[lib].saldo
                    End If
                Else
                    ' Later rows carry the balance forward: previous saldo 100 plus debe 20 minus
                    ' haber 5 gives 115.
                    [lib].saldo = factOtraFecha.saldo + [lib].debe - [lib].haber
                End If
                listfact.Add([lib])
            Next
            ' The inner join drops rows whose entity was not found in listPdatos.
            Dim objectDataSource1 = (From l In listfact Join e In listPdatos On l.entidad_id Equals e.id Select l.Fecha, l.v_observacion, l.entidad_id, e.AyN, e.cuitOdni, l.saldo, l.v_Importe, l.debe, l.haber, l.vencimiento, l.Cuenta_Descripcion).ToList

            Me.DataSource = objectDataSource1
        Else
            MessageBox.Show("No se encontraron resultados para la fecha indicada.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub
End Class
