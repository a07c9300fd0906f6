Imports MySql.Data.MySqlClient
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class rptClienteAFIP
    Inherits Telerik.Reporting.Report

    Partial Private Class Deuda

        ''' <summary>
        ''' Copies one row of the query result into O, field by field. A DBNull column gets 0, an
        ''' empty string or a 1900-01-01 date instead, so later arithmetic never sees a null.
        ''' Non-null values are converted implicitly to the field types, so a value that cannot be
        ''' converted throws.
        ''' </summary>
        Private Sub CargarFila(ByRef Fila As DataRow, ByRef O As Deuda)

            If Fila("procesoId_DeLaFactura") IsNot DBNull.Value Then
                O.procesoId_deLaFactura = Fila("procesoId_DeLaFactura")
            Else
                O.procesoId_deLaFactura = 0
            End If

            If Fila("entidad_id") IsNot DBNull.Value Then
                O.entidad_id = Fila("entidad_id")
            Else
                O.entidad_id = 0
            End If

            If Fila("cobrado") IsNot DBNull.Value Then
                O.cobrado = Fila("cobrado")
            Else
                O.cobrado = 0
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

            If Fila("debe") IsNot DBNull.Value Then
                O.debe = Fila("debe")
            Else
                O.debe = 0.0
            End If

            If Fila("haber") IsNot DBNull.Value Then
                O.haber = Fila("haber")
            Else
                O.haber = 0.0
            End If

            If Fila("importe") IsNot DBNull.Value Then
                O.importe = Fila("importe")
            Else
                O.importe = 0.0
            End If

            ' Date columns go through their text form and DateTime.Parse. The fallback string is
            ' converted to a Date on assignment.
            If Fila("vencimiento") IsNot DBNull.Value Then
                O.vencimiento = DateTime.Parse(Fila("vencimiento").ToString())
            Else
                O.vencimiento = "1900-01-01 00:00:00"
            End If

            If Fila("fechahora") IsNot DBNull.Value Then
                O.fechahora = DateTime.Parse(Fila("fechahora").ToString())
            Else
                O.fechahora = "1900-01-01 00:00:00"
            End If

            If Fila("venc_cuota") IsNot DBNull.Value Then
                O.venc_cuota = DateTime.Parse(Fila("venc_cuota").ToString())
            Else
                O.venc_cuota = "1900-01-01 00:00:00"
            End If

            If Fila("imp_cuota") IsNot DBNull.Value Then
                O.imp_cuota = Fila("imp_cuota")
            Else
                O.imp_cuota = 0.0
            End If

        End Sub

        ''' <summary>
        ''' Appends one Deuda per row to the caller's list without clearing it first, so an empty
        ''' table leaves the list unchanged.
        ''' </summary>
        Private Shared Sub CargarLista(ByRef Dt As DataTable, ByRef Lista As List(Of Deuda))

            If Dt.Rows.Count > 0 Then

                For Each Fila As DataRow In Dt.Rows
                    Dim O As New Deuda
                    ' The row is copied into O itself, and any null column becomes 0, "" or
                    ' 1900-01-01.
                    O.CargarFila(Fila, O)
                    Lista.Add(O)
                Next

            End If

        End Sub

        ''' <summary>
        ''' Builds the SQL for the given points of sale, binds the two dates, fills a DataTable
        ''' through the caller's connection and turns each row into a Deuda. The command is disposed
        ''' by Using, but the connection stays owned by the caller.
        ''' </summary>
        Public Shared Function FillList(ByVal fecha1 As Date, ByVal fecha2 As Date, ByVal pto_ventas As List(Of Integer), ByRef _Conexion As MySqlConnection) As List(Of Deuda)
            Using Cmd As New MySqlCommand
                Dim Lista As New List(Of Deuda)

                ' The points of sale are written into the SQL text, while the dates are bound as
                ' parameters.
                Cmd.CommandText = getConsulta(pto_ventas)
                Cmd.Connection = _Conexion
                With Cmd.Parameters
                    ' Passing .Date drops the time part, and BETWEEN includes both end days.
                    .AddWithValue("?fecha1", fecha1.Date)
                    .AddWithValue("?fecha2", fecha2.Date)
                End With

                Dim Da As New MySqlDataAdapter(Cmd)
                Dim Dt As New DataTable

                ' Fill opens the connection if it is closed and closes it again afterwards.
                Da.Fill(Dt)

                CargarLista(Dt, Lista)

                Return Lista
            End Using
        End Function

        ''' <summary>
        ''' The innermost query sums debe and haber per entity, voucher and instalment number, and
        ''' keeps only invoice data within the range. The middle query then collapses each voucher's
        ''' remaining instalments. With instalments 4 to 12 left, cuotas is 12 and cobrado is 4 - 1
        ''' = 3. When MIN(cuota) is 0, cobrado is 0. The outer query fetches one ledger row for
        ''' instalment number cobrado from a process other than the invoice's, and its process. Its
        ''' vencimiento and fechahora therefore stay NULL when no such row exists.
        ''' </summary>
        Private Shared Function getConsulta(pto_ventas As List(Of Integer)) As String
            ' Only instalment groups still owing (importe > 0) on invoices dated within the range
            ' at the listed points of sale are kept. The point-of-sale list is joined into the IN
            ' clause, so an empty list gives "in ()", which MySQL rejects as a syntax error.
            Return "
SELECT procesoId_DeLaFactura, t2.entidad_id, cobrado, t2.cuotas, convenio, t2.debe, t2.haber, importe, l3.vencimiento, p3.fechahora,venc_cuota,imp_cuota 
FROM( 
   SELECT procesoId_DeLaFactura, entidad_id, comprobante, IF(MIN(cuota)>0,MIN(cuota),1)-1 AS cobrado, MAX(cuota) AS cuotas, convenio, debe, haber, importe,venc_cuota,imp_cuota 
   FROM( 
       SELECT MAX(IF(ISNULL(f.id),0,f.proceso_id)) AS procesoId_DeLaFactura,  MAX(IFNULL(f.fecha, '1900-01-01')) as fecha_DeLaFactura, MAX(IFNULL(f.pto_vta_id, 0)) as ptoVta_DeLaFactura,l.entidad_id, l.comprobante, l.cuota, fp.nombre AS convenio, 
                                                   sum(l.debe) AS debe, sum(l.haber) AS haber, sum(l.debe)-sum(l.haber) AS importe,l.vencimiento as venc_cuota,IF(l.proceso_id=f.proceso_id AND l.cuota=MAX(l.cuota),l.debe,0) as imp_cuota 
       FROM libro_diario l 
       LEFT JOIN factura f ON f.proceso_id=l.proceso_id 
       JOIN proceso p ON p.id=l.proceso_id 
       JOIN cuenta c ON c.id=l.cuenta_id 
       JOIN forma_pago fp ON fp.cuenta_id=l.cuenta_id 
       JOIN entidad e ON e.id=l.entidad_id 
       WHERE fp.tipo IN ('CTA CTE') 
       GROUP BY l.entidad_id, l.comprobante, l.cuota 
       HAVING DATE(fecha_DeLaFactura) BETWEEN ?fecha1 AND ?fecha2
                               and ptoVta_DeLaFactura  in (" & String.Join(",", pto_ventas) & ") AND importe > 0 ) AS t1  
GROUP BY t1.entidad_id,t1.comprobante) AS t2 
LEFT JOIN libro_diario l3 ON l3.id = (SELECT l2.id 
                                       FROM libro_diario l2  
                                       WHERE l2.comprobante = t2.comprobante AND l2.entidad_id = t2.entidad_id AND l2.cuota=t2.cobrado 
                                                                               AND l2.proceso_id <> t2.procesoId_DeLaFactura 
                                       LIMIT 1) 
LEFT JOIN proceso p3 ON p3.id=l3.proceso_id 
"
        End Function

        ''' <summary>
        ''' The number of unpaid instalments is cuotas minus cobrado, each valued at imp_cuota.
        ''' </summary>
        Public Function vTotal() As Decimal
            ' With imp_cuota 1000, cuotas 12 and cobrado 3, the total is 1000 * 9 = 9000.
            Return imp_cuota * (cuotas - cobrado)
        End Function

        ''' <summary>
        ''' Depends on v_getTotalInteresConIva, so both read the same porcentaje.
        ''' </summary>
        Public Function v_getTotalCapitalconIva() As Decimal
            ' Capital is taken as the remainder after the rounded interest, so capital plus
            ' interest always equals vTotal exactly.
            Return vTotal() - v_getTotalInteresConIva()
        End Function

        ''' <summary>
        ''' Both the capital and VAT methods build on this figure, so a change to its rounding
        ''' shifts every split below it.
        ''' </summary>
        Public Function v_getTotalInteresConIva() As Decimal
            ' With a total of 9000 and porcentaje 15, the interest is 1350.00, rounded to 2
            ' decimals with midpoints away from zero.
            Return Math.Round((vTotal() * porcentaje) / 100, 2, MidpointRounding.AwayFromZero)
        End Function

        Public Function v_ivaCapital() As Decimal
            ' This gives the same 0 the formula would produce, without doing the arithmetic.
            If iva = 0 Then Return 0
            ' VAT is iva percent of the amount. With 7650 and iva 21, it is 1606.50, which leaves
            ' a net of 6043.50.
            Return Math.Round((v_getTotalCapitalconIva() * iva) / 100, 2, MidpointRounding.AwayFromZero)
        End Function

        ''' <summary>
        ''' The same VAT split as v_ivaCapital, applied to the interest. With interest 1350.00 and
        ''' iva 21, the VAT is 283.50.
        ''' </summary>
        Public Function v_ivaInteres() As Decimal
            If iva = 0 Then Return 0
            Return Math.Round((v_getTotalInteresConIva() * iva) / 100, 2, MidpointRounding.AwayFromZero)
        End Function

        ''' <summary>
        ''' Continuing the example, 1350.00 - 283.50 gives 1066.50. Both operands already have two
        ''' decimals, so the final Math.Round leaves the difference as it is.
        ''' </summary>
        Public Function v_getTotalInteresNeto() As Decimal
            Return Math.Round(v_getTotalInteresConIva() - v_ivaInteres, 2, MidpointRounding.AwayFromZero)
        End Function

        ''' <summary>
        ''' Capital with VAT minus its VAT. Net capital plus its VAT therefore adds back exactly to
        ''' v_getTotalCapitalconIva.
        ''' </summary>
        Public Function v_getTotalCapitalNeto() As Decimal
            Return Math.Round(v_getTotalCapitalconIva() - v_ivaCapital, 2, MidpointRounding.AwayFromZero)
        End Function
    End Class
End Class
