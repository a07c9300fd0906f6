' Supplies the data for a Telerik report of clients whose current-account balance is zero.
' ProveedorBloques splits the filtered report rows into numbered blocks and labels each block with
' its row range, and FilaReporte is the shape of one report row. Deuda loads one record per
' zero-balance client through FillList: the filters first choose their plan, then the SQL is built
' from their fragments, run into a DataTable, and each row is mapped to a Deuda. Null or zero
' dates become the 1900-01-01 sentinel both in SQL and in CargarFila, so callers can test for one
' value.
Imports MySql.Data.MySqlClient
Imports ORM_VB_ENTITY.DatabaseHelper
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing

Partial Public Class rptClientesSinDeuda
    Inherits Telerik.Reporting.Report

    Partial Public Class ProveedorBloques

        ''' <summary>
        ''' Counts the rows that pass the four filters and returns one Bloque per block, numbered
        ''' from 1. Each label gives the 1-based range of rows that block covers, and the last block
        ''' is clipped to the total.
        ''' </summary>
        Public Function Bloques(vendedores, convenios, localidades, ptosVta) As List(Of Bloque)
            Dim total As Integer = FiltrarFilas(filas, vendedores, convenios, localidades, ptosVta).Count
            Dim resultado As New List(Of Bloque)
            Dim cantBloques As Integer = CantidadBloques(total)

            For n As Integer = 1 To cantBloques
                Dim texto As String = "Sin clientes"
                ' When no row passes the filters, every block is labelled "Sin clientes" instead
                ' of showing a range.
                If total > 0 Then
                    ' For a block size of 500 and 1200 rows, block 3 starts at (3-1)*500+1 = 1001
                    ' and ends at Min(1500, 1200) = 1200, so its label reads "1,001 a 1,200 de
                    ' 1,200". N0 adds group separators and no decimals.
                    texto = String.Format("{0:N0} a {1:N0} de {2:N0}", (n - 1) * FILAS_POR_BLOQUE + 1, Math.Min(n * FILAS_POR_BLOQUE, total), total)
                End If
                resultado.Add(New Bloque With {.numero = n, .texto = texto})
            Next
            Return resultado
        End Function

    End Class

    Public Class Bloque

        Public Property numero As Integer
        Public Property texto As String

    End Class

    ''' <summary>
    ''' The constructor takes untyped arguments, and they are converted to String when assigned to
    ''' the properties.
    ''' </summary>
    Private Class Orden
        Public Property id As String
        Public Property valor As String
        Public Sub New(_id, _valor)
            id = _id
            valor = _valor
        End Sub
    End Class

    ''' <summary>
    ''' Flat row used by the report. It holds the client, sale and installment fields, two group
    ''' key/text pairs, two pivot title/value pairs, and the label of the block the row belongs to.
    ''' </summary>
    Public Class FilaReporte
        Public Property pto_vta_id As Integer
        Public Property idVendedor As Integer
        Public Property vendedor As String
        Public Property usuarioApeyNom As String
        Public Property convenio As String
        Public Property idConvenio As String
        Public Property idProceso As Integer
        Public Property fechaVenta As Date
        Public Property importeTotal As Decimal
        Public Property cuotas As Integer
        Public Property importeCuota As Decimal
        Public Property folio As String
        Public Property dni As UInteger
        Public Property cliente As String
        Public Property domicilio As String
        Public Property telefono As String
        Public Property localidad As String
        Public Property localidadNombre As String
        Public Property idLocalidad As Integer
        Public Property provincia As String
        Public Property observacion As String
        Public Property fechaVencimiento As Date
        Public Property comprobante As String
        Public Property fechaLiquidacion As Date
        Public Property orden As Integer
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

    ''' <summary>
    ''' One zero-balance client. The defaults match what CargarFila writes for null columns: 0, and
    ''' 1900-01-01 for the dates.
    ''' </summary>
    Private Class Deuda
        Public Property procesoId_deLaFactura As Integer = 0
        Public Property entidad_id As Integer = 0
        Public Property cuotas As Integer = 0
        Public Property convenio As String = 0
        Public Property ultimaCuota As Date = "1900-01-01"
        Public Property ultimaLiquidacion As Date = "1900-01-01 00:00:00"
        Public Property importeCuota As Decimal = 0

        ' Flag para cambiar rápidamente entre getConsulta (original) y getConsultaOptimizada.
        Private Const USAR_CONSULTA_OPTIMIZADA As Boolean = False

        ' Cuentas del tipo forma de pago 'CTA CTE' (deben coincidir con las CTAS_CTE de la
        ' libro_diario de las cuotas del cliente).
        Private Const SQL_CUENTAS_CTA_CTE As String =
            "SELECT cuenta_id, MIN(nombre) AS nombre FROM forma_pago WHERE tipo IN ('CTA CTE') GROUP BY cuenta_id"

        ''' <summary>
        ''' Copies one result row into O, column by column. A DBNull becomes 0, an empty string or
        ''' the 1900-01-01 sentinel, so no field is left unset. The columns must carry these exact
        ''' names, which getConsulta produces.
        ''' </summary>
        Private Sub CargarFila(ByRef Fila As DataRow, ByRef O As Deuda)
            If Fila("proceso_id_factura") IsNot DBNull.Value Then
                O.procesoId_deLaFactura = Fila("proceso_id_factura")
            Else
                O.procesoId_deLaFactura = 0
            End If
            If Fila("entidad_id") IsNot DBNull.Value Then
                O.entidad_id = Fila("entidad_id")
            Else
                O.entidad_id = 0
            End If
            If Fila("cuotas") IsNot DBNull.Value Then
                O.cuotas = Fila("cuotas")
            Else
                O.cuotas = 0
            End If
            If Fila("convenio") IsNot DBNull.Value Then
                O.convenio = Fila("convenio")
            Else
                O.convenio = ""
            End If
            If Fila("ultimaCuota") IsNot DBNull.Value Then
                ' The value goes through ToString and Date.Parse, so a date or datetime column is
                ' converted through its text form.
                O.ultimaCuota = Date.Parse(Fila("ultimaCuota").ToString)
            Else
                O.ultimaCuota = "1900-01-01 00:00:00"
            End If
            If Fila("ultimaLiquidacion") IsNot DBNull.Value Then
                O.ultimaLiquidacion = Date.Parse(Fila("ultimaLiquidacion").ToString)
            Else
                O.ultimaLiquidacion = "1900-01-01 00:00:00"
            End If
            If Fila("importeCuota") IsNot DBNull.Value Then
                O.importeCuota = Fila("importeCuota")
            Else
                O.importeCuota = 0
            End If
        End Sub

        ''' <summary>
        ''' Appends one Deuda per table row, in row order, to the list the caller passes in. An
        ''' empty table leaves the list unchanged.
        ''' </summary>
        Private Shared Sub CargarLista(ByRef Dt As DataTable, ByRef Lista As List(Of Deuda))
            If Dt.Rows.Count > 0 Then
                For Each Fila As DataRow In Dt.Rows
                    Dim O As New Deuda
                    ' CargarFila is an instance method that also receives the object it fills, so
                    ' it is called on the new object with that same object.
                    O.CargarFila(Fila, O)
                    Lista.Add(O)
                Next
            End If
        End Sub

        ''' <summary>
        ''' Builds and runs the zero-balance query for the given filters and returns the mapped
        ''' records. It returns an empty list when no client qualifies.
        ''' </summary>
        Public Shared Function FillList(ByRef _Conexion As MySqlConnection, filtros As ClsFiltrosClientesBelvitix) As List(Of Deuda)
            Using cmd As New MySqlCommand
                Dim lista As New List(Of Deuda)
                With cmd
                    ' Called before the SQL is built, so whatever plan the filters settle on is in
                    ' place when getConsulta asks them for fragments.
                    filtros.ElegirPlan(_Conexion)
                    .CommandText = getConsulta(cmd, filtros)
                    .Connection = _Conexion
                End With
                Dim da As New MySqlDataAdapter(cmd)
                Dim dt As New DataTable
                da.Fill(dt)
                CargarLista(dt, lista)
                Return lista
            End Using
        End Function

        ''' <summary>
        ''' Builds the SQL. The inner query t1 groups current-account movements by client and keeps
        ''' only clients whose summed debe minus haber is exactly zero. The outer query then finds
        ''' the last installment entry for that client's invoice number, posted by a different
        ''' process. That entry gives the due date as ultimaCuota and its process time as
        ''' ultimaLiquidacion, and installment 1 of the invoice process gives importeCuota.
        ''' </summary>
        Private Shared Function getConsulta(cmd As MySqlCommand, filtros As ClsFiltrosClientesBelvitix) As String
            ' The same convenio expression is used both as a selected column and in CondicionFila,
            ' so the row filter tests exactly the value the query returns.
            Dim cta As String = ClsFiltrosClientesBelvitix.SqlConvenioDeFactura("t1.proceso_id_factura", "t1.entidad_id", "t1.convenio")
            Return "
SELECT proceso_id_factura,t1.entidad_id,t1.cuotas," & cta & " AS convenio,
                if (l3.vencimiento='0000-00-00','1900-01-01',l3.vencimiento) AS ultimaCuota,
	            if (p3.fechahora='0000-00-00 00:00:00','1900-01-01 00:00:00',p3.fechahora) AS ultimaLiquidacion, 
						     							    	(SELECT debe 
						     							    	 FROM libro_diario 
						     							    	 WHERE proceso_id=proceso_id_factura AND cuota=1 LIMIT 1) AS importeCuota 
FROM(SELECT IFNULL(NULLIF(MAX(IF(f.tipo_factura<>'NOTA DE CREDITO' AND IFNULL(f.anulado,0)=0,f.proceso_id,0)),0), 
                   MAX(IF(ISNULL(f.id),0,f.proceso_id))) AS proceso_id_factura,l.entidad_id,e.apellido,e.nombre,l.comprobante,l.cuota, 
										l.cuotas,MIN(fp.nombre) AS convenio,sum(l.debe) AS debe,sum(l.haber) AS haber,sum(l.debe)-sum(l.haber) AS importe 
		 FROM " & filtros.FromMovimientos(cmd, "l") & " LEFT JOIN factura f ON f.proceso_id=l.proceso_id 
								 					INNER JOIN proceso p ON p.id=l.proceso_id 
								 					INNER JOIN cuenta c ON c.id=l.cuenta_id 
								 					INNER JOIN (" & SQL_CUENTAS_CTA_CTE & ") fp ON fp.cuenta_id=l.cuenta_id 
								 					INNER JOIN entidad e ON e.id=l.entidad_id 
		 WHERE 1=1 " & filtros.CondicionCliente(cmd, "l.entidad_id") & "
		 GROUP BY l.entidad_id 
		 HAVING importe=0) AS t1 LEFT JOIN factura f2 ON f2.proceso_id=t1.proceso_id_factura 
						 			 LEFT JOIN libro_diario l3 ON l3.id = (SELECT l2.id 
						 							   FROM libro_diario l2 
						 							   WHERE l2.comprobante=f2.nro_factura AND l2.entidad_id=t1.entidad_id AND l2.cuota=t1.cuotas 
	                                                     AND l2.proceso_id<>t1.proceso_id_factura 
						 							   LIMIT 1) 
						 			 LEFT JOIN proceso p3 ON p3.id=l3.proceso_id 
WHERE 1=1 " & filtros.CondicionFila(cmd, cta, "t1.proceso_id_factura") & "
"
        End Function

        ''' <summary>
        ''' Returns the same columns as getConsulta, built in another way. The balance is computed
        ''' in s without joining invoices. The invoice process comes from a correlated subquery
        ''' ordered so that valid invoices come first, then the highest id, defaulting to 0. The
        ''' last-installment entry id is resolved inside t1 before the outer join.
        ''' </summary>
        Private Shared Function getConsultaOptimizada(cmd As MySqlCommand, filtros As ClsFiltrosClientesBelvitix) As String
            Dim cta As String = ClsFiltrosClientesBelvitix.SqlConvenioDeFactura("t2.proceso_id_factura", "t2.entidad_id", "t2.convenio")
            Return "
SELECT t2.proceso_id_factura, t2.entidad_id, t2.cuotas, " & cta & " AS convenio, 
       IF(l3.vencimiento='0000-00-00','1900-01-01',l3.vencimiento) AS ultimaCuota, 
       IF(p3.fechahora='0000-00-00 00:00:00','1900-01-01 00:00:00',p3.fechahora) AS ultimaLiquidacion, 
       (SELECT lc.debe FROM libro_diario lc WHERE lc.proceso_id=t2.proceso_id_factura AND lc.cuota=1 LIMIT 1) AS importeCuota 
FROM (SELECT t1.proceso_id_factura, t1.entidad_id, t1.cuotas, t1.convenio, 
             (SELECT l2.id FROM libro_diario l2 
              WHERE l2.comprobante=f2.nro_factura AND l2.entidad_id=t1.entidad_id AND l2.cuota=t1.cuotas 
                AND l2.proceso_id<>t1.proceso_id_factura 
              LIMIT 1) AS l3_id 
      FROM (SELECT s.entidad_id, s.cuotas, s.convenio, 
                   IFNULL((SELECT f.proceso_id 
                           FROM libro_diario lf INNER JOIN factura f ON f.proceso_id=lf.proceso_id 
                                                INNER JOIN proceso pf ON pf.id=lf.proceso_id 
                                                INNER JOIN cuenta cf ON cf.id=lf.cuenta_id 
                                                INNER JOIN forma_pago fpf ON fpf.cuenta_id=lf.cuenta_id 
                           WHERE lf.entidad_id=s.entidad_id AND fpf.tipo IN ('CTA CTE') 
                           ORDER BY (f.tipo_factura<>'NOTA DE CREDITO' AND IFNULL(f.anulado,0)=0) DESC, f.proceso_id DESC 
                           LIMIT 1),0) AS proceso_id_factura 
            FROM (SELECT l.entidad_id, l.cuotas, MIN(fp.nombre) AS convenio 
                  FROM " & filtros.FromMovimientos(cmd, "l") & " INNER JOIN proceso p ON p.id=l.proceso_id 
                                      INNER JOIN cuenta c ON c.id=l.cuenta_id 
                                      INNER JOIN (" & SQL_CUENTAS_CTA_CTE & ") fp ON fp.cuenta_id=l.cuenta_id 
                                      INNER JOIN entidad e ON e.id=l.entidad_id 
                  WHERE 1=1 " & filtros.CondicionCliente(cmd, "l.entidad_id") & "
                  GROUP BY l.entidad_id 
                  HAVING SUM(l.debe)-SUM(l.haber)=0) AS s 
           ) AS t1 LEFT JOIN factura f2 ON f2.proceso_id=t1.proceso_id_factura 
     ) AS t2 LEFT JOIN libro_diario l3 ON l3.id=t2.l3_id 
             LEFT JOIN proceso p3 ON p3.id=l3.proceso_id 
WHERE 1=1 " & filtros.CondicionFila(cmd, cta, "t2.proceso_id_factura") & "
"
        End Function

    End Class

End Class
