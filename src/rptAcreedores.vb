' Fills a creditor report for a date range, setting the logo, period and print-time header fields
' before loading data. Ledger rows come from oLibroDiario and are then matched to their entities
' to supply name and tax ID. CargarDatos reads the logo and connection from
' ClsVariablesSesion.Instancia, so the session must be set first.
Imports System.Windows.Forms
Imports modEntities
Imports modFunciones

Partial Class rptAcreedores
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        InitializeComponent()
        ' The session goes into a shared instance, so every other reader of
        ' ClsVariablesSesion.Instancia sees this value too.
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub
    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, Optional ByVal conciliados As Boolean? = Nothing, Optional ByVal [Real] As Boolean? = Nothing)
        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        Me.txtFechas.Value = "Desde: " + desde.ToShortDateString + " Hasta: " + hasta.ToShortDateString + vbNewLine

        Dim _ImpTime = ClsMain.FechaHora
        Me.txtImpresion.Value = "Impresión: " + _ImpTime.ToShortDateString + " " + _ImpTime.ToShortTimeString

        Dim lLd As New List(Of oLibroDiario)
        Dim lEntidades As New List(Of entidad)

        lLd = oLibroDiario.FillAcreedores(desde, hasta, conciliados, [Real])

        If lLd.Count > 0 Then
            ' Distinct ensures each entity is fetched once, even when it owns several ledger rows.
            Dim Ids = (From l In lLd
                       Select l.entidad_id).Distinct.ToList
            lEntidades = entidad.FillListByEntidadIds(Ids, ClsVariablesSesion.Instancia.getConn)
            ' An inner join drops ledger rows with no matching entity, and an entity with three
            ' ledger rows gives three report rows.
            Me.DataSource = (From l In lLd
                             Join e In lEntidades
                                     On l.entidad_id Equals e.id
                             Select New With {.ID = l.entidad_id _
                                              , .SaldoAnte = l.SaldoAnte _
                                              , .AyN = e.AyN _
                                              , .cuitOdni = e.cuitOdni _
                                              , .Importe = l.v_Importe _
                                              , .Debe = l.debe _
                                              , .haber = l.haber _
                                              , .Vencimiento = l.vencimiento
                                }).ToList
        Else
            ' DataSource is left as it was, but the header fields set above have already been
            ' changed.
            MessageBox.Show("No se encontraron resultados para la fecha indicada.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub
End Class
