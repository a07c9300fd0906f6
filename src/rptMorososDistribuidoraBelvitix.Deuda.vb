' Loads the outstanding current-account debts for the overdue-customers report. FillList lets the
' filter object choose its plan, asks getConsulta for a MySQL query built from that filter's
' fragments, runs it through a data adapter, and turns each result row into a Deuda through
' CargarLista and CargarFila. Each Deuda is one voucher of one customer that still has a balance,
' with how many installments were settled, the highest installment still owing, and dates from a
' ledger line of the last settled installment. Its related proceso and entidad are fetched lazily
' on first access, through the session connection rather than the one passed to FillList.
' FilaReporte is a flat row shape with two grouping levels and two pivot pairs.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Data
Imports MySql.Data.MySqlClient

Imports Telerik.Reporting.Processing
Imports System.Windows.Forms.DataVisualization.Charting
Imports Telerik.ReportViewer.WinForms
Imports modEntities
Imports modFunciones

Partial Public Class rptMorososDistribuidoraBelvitix
    Inherits Telerik.Reporting.Report

    Partial Public Class FilaReporte

        Public Property comprobante As String
        Public Property fechaLiquidacion As Date
        Public Property venc_cuota As Date
        Public Property orden As Integer
        ''' <summary>
        ''' Each grouping level is a key/text pair, so a report can group on the key while showing
        ''' the text; tituloPivot1 and tituloPivot2 hold column captions whose values are in pivot1
        ''' and pivot2.
        ''' </summary>
        Public Property grupo1Clave As String
        Public Property grupo1Texto As String
        Public Property grupo2Clave As String
        Public Property grupo2Texto As String
        Public Property tituloPivot1 As String
        Public Property pivot1 As String
        Public Property tituloPivot2 As String
        Public Property pivot2 As String
        Public Property bloqueTexto As String
    End Class

    ' 
    ' #################################################################################################################
    '
    Private Class Deuda
        'Aca no va ForzadoPorReglaDeCobro porque toda dte debe poder cobrar sin restriccion

        Public Property procesoId_deLaFactura As Integer
        Public Property entidad_id As Integer
        ''' <summary>
        ''' Installments already settled: the lowest installment still owing minus one, so owing
        ''' installments 3 to 6 gives 2, and a single installment numbered 0 gives 0.
        ''' </summary>
        Public Property cobrado As Integer
        ''' <summary>
        ''' Highest installment number that still has a balance.
        ''' </summary>
        Public Property cuotas As Integer
        Public Property convenio As String
        Public Property debe As Decimal
        Public Property haber As Decimal
        Public Property importe As Decimal
        ''' <summary>
        ''' vencimiento and fechahora come from a ledger line of installment number cobrado that is
        ''' not the invoice's own posting, and from that line's process; they stay at the 1900
        ''' sentinel when no such line exists.
        ''' </summary>
        Public Property vencimiento As Date
        Public Property fechahora As Date
        Public Property venc_cuota As Date
        Public Property imp_cuota As Decimal


        ''' <summary>
        ''' Accounts used by any payment method of type 'CTA CTE', one row per account with the
        ''' lowest name; joining on it keeps only current-account movements and supplies the
        ''' convenio name.
        ''' </summary>
        Const SQL_CUENTAS_CTA_CTE As String = "SELECT cuenta_id, MIN(nombre) AS nombre FROM forma_pago WHERE tipo IN ('CTA CTE') GROUP BY cuenta_id"

        ''' <summary>
        ''' Zeros and 1900-01-01 serve as "no value", the same sentinel CargarFila uses for NULL
        ''' dates; convenio receives 0, which VB converts to the string "0".
        ''' </summary>
        Public Sub New()
            procesoId_deLaFactura = 0
            entidad_id = 0
            cobrado = 0
            cuotas = 0
            convenio = 0
            debe = 0
            haber = 0
            importe = 0
            vencimiento = "1900-01-01"
            fechahora = "1900-01-01"
            venc_cuota = "1900-01-01"
            imp_cuota = 0
        End Sub

        ''' <summary>
        ''' Copies one query row into O, not into Me; CargarLista passes the new object as both, so
        ''' they coincide. Each NULL column becomes 0, an empty string or the 1900 sentinel, so
        ''' callers never see DBNull. Column names must match the SELECT list built by getConsulta.
        ''' </summary>
        Private Sub CargarFila(ByRef Fila As DataRow, ByRef O As Deuda)

            If Fila("procesoId_DeLaFactura") IsNot System.DBNull.Value Then
                O.procesoId_deLaFactura = Fila("procesoId_DeLaFactura")
            Else
                O.procesoId_deLaFactura = 0
            End If
            If Fila("entidad_id") IsNot System.DBNull.Value Then
                O.entidad_id = Fila("entidad_id")
            Else
                O.entidad_id = 0
            End If
            If Fila("cobrado") IsNot System.DBNull.Value Then
                O.cobrado = Fila("cobrado")
            Else
                O.cobrado = 0
            End If
            If Fila("cuotas") IsNot System.DBNull.Value Then
                O.cuotas = Fila("cuotas")
            Else
                O.cuotas = 0
            End If
            If Fila("convenio") IsNot System.DBNull.Value Then
                O.convenio = Fila("convenio")
            Else
                O.convenio = ""
            End If
            If Fila("debe") IsNot System.DBNull.Value Then
                O.debe = Fila("debe")
            Else
                O.debe = 0
            End If
            If Fila("haber") IsNot System.DBNull.Value Then
                O.haber = Fila("haber")
            Else
                O.haber = 0
            End If
            If Fila("importe") IsNot System.DBNull.Value Then
                O.importe = Fila("importe")
            Else
                O.importe = 0
            End If
            If Fila("vencimiento") IsNot System.DBNull.Value Then
                ' The value is rendered to text and parsed back, so both steps run under the same
                ' current culture.
                O.vencimiento = Date.Parse(Fila("vencimiento").ToString)
            Else
                O.vencimiento = "1900-01-01 00:00:00"
            End If
            If Fila("fechahora") IsNot System.DBNull.Value Then
                O.fechahora = Date.Parse(Fila("fechahora").ToString)
            Else
                O.fechahora = "1900-01-01 00:00:00"
            End If
            If Fila("venc_cuota") IsNot System.DBNull.Value Then
                O.venc_cuota = Date.Parse(Fila("venc_cuota").ToString)
            Else
                O.venc_cuota = "1900-01-01 00:00:00"
            End If
            If Fila("imp_cuota") IsNot System.DBNull.Value Then
                O.imp_cuota = Fila("imp_cuota")
            Else
                O.imp_cuota = 0
            End If

        End Sub

        ''' <summary>
        ''' Appends one Deuda per row to the given list; an empty table leaves the list as it was.
        ''' </summary>
        Private Shared Sub CargarLista(ByRef Dt As DataTable, ByRef Lista As List(Of Deuda))
            Dim Fila As DataRow
            Dim O As Deuda
            If Dt.Rows.Count > 0 Then
                For Each Fila In Dt.Rows
                    O = New Deuda
                    O.CargarFila(Fila, O)
                    Lista.Add(O)
                Next
            End If
        End Sub

        Public Shared Function FillList(ByRef _Conexion As MySqlConnection, mayorista As Boolean, filtros As ClsFiltrosClientesBelvitix) As List(Of Deuda)
            Using Cmd As New MySqlCommand
                Dim Lista As New List(Of Deuda)
                With Cmd
                    'Este bloque de filtros puede ir afuera del if si en el futuro se detecta que le pasaban el id mayorista pero no corresponde :S
                    If mayorista Then
                        ' Set before ElegirPlan and query building so both see the wholesale
                        ' category id.
                        filtros.categoriaMayoristaId = modEntities.parametro.GetValor("ID CATEGORIA MAYORISTA", "8", "Id de la categoria que corresponde a los mayoristas")
                    End If

                    filtros.ElegirPlan(_Conexion)
                    ' The filter fragments receive this same command, so anything they attach to
                    ' it goes with the command that runs the text.
                    .CommandText = getConsulta(mayorista, Cmd, filtros)
                    .Connection = _Conexion
                End With
                Dim DaUltimosMovimientos As New MySqlDataAdapter(Cmd)
                Dim DtUlitmosMovimientos As New DataTable
                ' Fill opens and closes the connection itself when it is closed.
                DaUltimosMovimientos.Fill(DtUlitmosMovimientos)
                CargarLista(DtUlitmosMovimientos, Lista)
                Return Lista
            End Using
        End Function

        ''' <summary>
        ''' The query has three levels. t1 sums ledger movements per customer, voucher and
        ''' installment and keeps only installments with a positive balance. t2 collapses them to
        ''' one row per customer and voucher, deriving cobrado and cuotas. The outer level attaches
        ''' the ledger line of the last settled installment and its process.
        ''' </summary>
        Private Shared Function getConsulta(FiltrarMayorista As Boolean, cmd As MySqlCommand, filtros As modReportes.ClsFiltrosClientesBelvitix) As String
            Dim texto As String = ""

            ' The convenio expression is spliced in twice, as a column and into CondicionFila,
            ' because MySQL does not allow a SELECT alias in WHERE.
            Dim sqlConvenio = modReportes.ClsFiltrosClientesBelvitix.SqlConvenioDeFactura("t2.procesoId_DeLaFactura",
                                                                                "t2.entidad_id",
                                                                                "t2.convenio")


            texto = "
SELECT procesoId_DeLaFactura, t2.entidad_id, cobrado, t2.cuotas, " & sqlConvenio & " AS convenio, t2.debe, t2.haber, importe, l3.vencimiento, p3.fechahora,venc_cuota,imp_cuota 
FROM( 
   SELECT procesoId_DeLaFactura, entidad_id, comprobante, IF(MIN(cuota)>0,MIN(cuota),1)-1 AS cobrado, MAX(cuota) AS cuotas, MIN(convenio) AS convenio, debe, haber, importe,venc_cuota,imp_cuota 
   FROM( 
       SELECT MAX(IF(ISNULL(f.id),0,f.proceso_id)) AS procesoId_DeLaFactura, l.entidad_id, l.comprobante, l.cuota, MIN(fp.nombre) AS convenio, 
                                                   sum(l.debe) AS debe, sum(l.haber) AS haber, sum(l.debe)-sum(l.haber) AS importe,l.vencimiento as venc_cuota,IF(l.proceso_id=f.proceso_id AND l.cuota=MAX(l.cuota),l.debe,0) as imp_cuota 
       FROM " & filtros.FromMovimientos(cmd, "l") & " 
       LEFT JOIN factura f ON f.proceso_id=l.proceso_id 
       JOIN proceso p ON p.id=l.proceso_id 
       JOIN cuenta c ON c.id=l.cuenta_id 
       JOIN (" & SQL_CUENTAS_CTA_CTE & ") fp ON fp.cuenta_id=l.cuenta_id 
       JOIN entidad e ON e.id=l.entidad_id 
       WHERE 1=1 " & filtros.CondicionCliente(cmd, "l.entidad_id") & "
       GROUP BY l.entidad_id, l.comprobante, l.cuota 
       HAVING importe > 0) AS t1 
GROUP BY t1.entidad_id,t1.comprobante) AS t2 
LEFT JOIN libro_diario l3 ON l3.id = (SELECT l2.id 
                                       FROM libro_diario l2  
                                       WHERE l2.comprobante = t2.comprobante AND l2.entidad_id = t2.entidad_id AND l2.cuota=t2.cobrado 
                                                                               AND l2.proceso_id <> t2.procesoId_DeLaFactura 
                                       LIMIT 1) 
LEFT JOIN proceso p3 ON p3.id=l3.proceso_id 
WHERE 1=1 " & filtros.CondicionFila(cmd, sqlConvenio, "t2.procesoId_DeLaFactura") & "
"

            ' Appended after CondicionFila's output, relying on the outer WHERE 1=1 so the clause
            ' can start with AND; it matches customers in the wholesale category itself or in a
            ' category whose padre_id is that category.
            If FiltrarMayorista Then
                Dim idMayorista As String = modEntities.parametro.GetValor("ID CATEGORIA MAYORISTA", "8", "Id de la categoria que corresponde a los mayoristas")
                ' The category id is bound as a parameter, not concatenated into the SQL text.
                cmd.Parameters.AddWithValue("@idCategoriaMayorista", idMayorista)
                texto &= "
                AND
	            t2.entidad_id IN (
		            SELECT
			            entidad_id
		            FROM
			            cliente_cliente_cat
		            WHERE
			            cliente_categoria_id IN (
				            SELECT
					            id
				            FROM
					            cliente_categoria
				            WHERE
					            padre_id = @idCategoriaMayorista OR id = @idCategoriaMayorista))"
            End If

            Return texto

        End Function


        Private _ProcesoDeLaFactura As proceso
        Property ProcesoDeLaFactura As proceso
            Get
                ' The first read creates an empty proceso and loads it only when
                ' procesoId_deLaFactura > 0, so a voucher with no invoice (id 0) yields an empty
                ' object instead of Nothing; the result is cached until the setter replaces it.
                If _ProcesoDeLaFactura Is Nothing Then
                    _ProcesoDeLaFactura = New proceso
                    If Me.procesoId_deLaFactura > 0 Then _ProcesoDeLaFactura.FillByproceso(Me.procesoId_deLaFactura, ClsVariablesSesion.Instancia.getConn)
                End If
                Return _ProcesoDeLaFactura
            End Get
            Set(value As proceso)
                _ProcesoDeLaFactura = value
            End Set
        End Property

        Private _Entidad As entidad
        Property Entidad As entidad
            Get
                ' Same pattern for the customer: an empty entidad, loaded only when entidad_id >
                ' 0, then cached.
                If _Entidad Is Nothing Then
                    _Entidad = New entidad
                    If Me.entidad_id > 0 Then _Entidad.FillByEntidad(Me.entidad_id, ClsVariablesSesion.Instancia.getConn)
                End If
                Return _Entidad
            End Get
            Set(value As entidad)
                _Entidad = value
            End Set
        End Property
    End Class

End Class
