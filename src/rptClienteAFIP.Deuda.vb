' Builds a report's list of current-account debts, one per client and voucher, from MySQL ledger
' rows whose invoice date falls in a range and whose point of sale is in a given list. FillList
' builds and runs the query from getConsulta, then CargarLista turns each result row into a Deuda
' through CargarFila. The amount functions all derive from vTotal: interest is porcentaje percent
' of it, capital is the remainder, and when iva is nonzero each part is split into VAT and net.
' The display properties read these fields and the Entidad and ProcesoDeLaFactura members.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class rptClienteAFIP
    Inherits Telerik.Reporting.Report

    Partial Private Class Deuda


        ''' <summary>
        ''' The zero and 1900-01-01 values here are the same defaults CargarFila writes for null
        ''' columns, so an unloaded object reads the same as a row of nulls.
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
            ' The string is converted implicitly to a date, so 1900-01-01 serves as the "no date"
            ' marker throughout.
            vencimiento = "1900-01-01"
            fechahora = "1900-01-01"
            venc_cuota = "1900-01-01"
            imp_cuota = 0
        End Sub

        ''' <summary>
        ''' This is an instance method, but it writes only into O; CargarLista calls it on the new
        ''' object and passes that same object as O.
        ''' </summary>
        Private Sub CargarFila(ByRef Fila As DataRow, ByRef O As Deuda)
            With Fila
                If .Item("procesoId_DeLaFactura") IsNot DBNull.Value Then
                    O.procesoId_deLaFactura = .Item("procesoId_DeLaFactura")
                Else
                    O.procesoId_deLaFactura = 0
                End If

                If .Item("entidad_id") IsNot DBNull.Value Then
                    O.entidad_id = .Item("entidad_id")
                Else
                    O.entidad_id = 0
                End If

                If .Item("cobrado") IsNot DBNull.Value Then
                    O.cobrado = .Item("cobrado")
                Else
                    O.cobrado = 0
                End If

                If .Item("cuotas") IsNot DBNull.Value Then
                    O.cuotas = .Item("cuotas")
                Else
                    O.cuotas = 0
                End If

                If .Item("convenio") IsNot DBNull.Value Then
                    O.convenio = .Item("convenio")
                Else
                    O.convenio = ""
                End If

                If .Item("debe") IsNot DBNull.Value Then
                    O.debe = .Item("debe")
                Else
                    O.debe = 0
                End If

                If .Item("haber") IsNot DBNull.Value Then
                    O.haber = .Item("haber")
                Else
                    O.haber = 0
                End If

                If .Item("importe") IsNot DBNull.Value Then
                    O.importe = .Item("importe")
                Else
                    O.importe = 0
                End If

                ' Date columns go through ToString and Date.Parse, so the value's text form must
                ' be parseable in the current culture.
                If .Item("vencimiento") IsNot DBNull.Value Then
                    O.vencimiento = Date.Parse(.Item("vencimiento").ToString)
                Else
                    O.vencimiento = "1900-01-01 00:00:00"
                End If

                If .Item("fechahora") IsNot DBNull.Value Then
                    O.fechahora = Date.Parse(.Item("fechahora").ToString)
                Else
                    O.fechahora = "1900-01-01 00:00:00"
                End If
                If .Item("venc_cuota") IsNot DBNull.Value Then
                    O.venc_cuota = Date.Parse(.Item("venc_cuota").ToString)
                Else
                    O.venc_cuota = "1900-01-01 00:00:00"
                End If
                If .Item("imp_cuota") IsNot DBNull.Value Then
                    O.imp_cuota = .Item("imp_cuota")
                Else
                    O.imp_cuota = 0
                End If

            End With
        End Sub

        ''' <summary>
        ''' Rows are appended to the caller's list, which is not cleared first, and an empty table
        ''' leaves it unchanged.
        ''' </summary>
        Private Shared Sub CargarLista(ByRef Dt As DataTable, ByRef Lista As List(Of Deuda))
            If Dt.Rows.Count > 0 Then
                For Each Fila As DataRow In Dt.Rows
                    Dim O As New Deuda
                    O.CargarFila(Fila, O)
                    Lista.Add(O)
                Next
            End If
        End Sub

        ''' <summary>
        ''' The connection is supplied by the caller. The data adapter opens it for Fill if it is
        ''' closed and restores that state afterwards, so an already open connection is also
        ''' accepted.
        ''' </summary>
        Public Shared Function FillList(fecha1 As Date, fecha2 As Date, pto_ventas As List(Of Integer), ByRef _Conexion As MySql.Data.MySqlClient.MySqlConnection) As List(Of Deuda)
            Using _Comando As New MySql.Data.MySqlClient.MySqlCommand
                Dim _Lista As New List(Of Deuda)
                With _Comando
                    .CommandText = getConsulta(pto_ventas)
                    .Connection = _Conexion
                    With .Parameters
                        ' Only the date part is bound, and the query compares
                        ' DATE(fecha_DeLaFactura) BETWEEN the two, so both ends are inclusive
                        ' whole days.
                        .AddWithValue("?fecha1", fecha1.Date)
                        .AddWithValue("?fecha2", fecha2.Date)
                    End With
                End With
                Dim _Adaptador As New MySql.Data.MySqlClient.MySqlDataAdapter(_Comando)
                Dim _Tabla As New DataTable
                _Adaptador.Fill(_Tabla)
                CargarLista(_Tabla, _Lista)
                Return _Lista
            End Using
        End Function

        ''' <summary>
        ''' The innermost query sums ledger rows per client, voucher and instalment for CTA CTE
        ''' payment forms. It keeps groups whose invoice date is in range, whose point of sale is
        ''' listed and whose balance is positive. t2 then collapses these per voucher. cobrado is
        ''' the lowest open instalment minus one, and cuotas is the highest: open instalments 4 to
        ''' 12 give cobrado 3 and cuotas 12. l3 takes one ledger row for instalment number cobrado
        ''' from a process other than the invoice, and p3 supplies its fechahora. The point-of-sale
        ''' list is joined into the SQL text, so an empty list leaves "in ()".
        ''' </summary>
        Private Shared Function getConsulta(pto_ventas As List(Of Integer)) As String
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
        ''' This is the value of the instalments still open, taken as the instalment amount times
        ''' their count. With imp_cuota 1000, cuotas 12 and cobrado 3 it gives 9000.
        ''' </summary>
        Public Function vTotal() As Decimal
            Return imp_cuota * (cuotas - cobrado)
        End Function


        ''' <summary>
        ''' Capital is whatever remains after interest, so capital and interest always add back to
        ''' vTotal exactly, whatever the rounding.
        ''' </summary>
        Function v_getTotalCapitalconIva() As Decimal
            Return vTotal() - v_getTotalInteresConIva()
        End Function


        ''' <summary>
        ''' The interest share of the total is rounded to cents. With a total of 9000 and porcentaje
        ''' 10 it gives 900, which leaves 8100 as capital.
        ''' </summary>
        Function v_getTotalInteresConIva() As Decimal
            Return Math.Round(vTotal() * porcentaje / 100, 2, MidpointRounding.AwayFromZero)
        End Function


        ''' <summary>
        ''' The VAT is taken as iva percent of the VAT-inclusive capital. With 8100 and iva 21 this
        ''' gives 1701.
        ''' </summary>
        Function v_ivaCapital() As Decimal
            If iva = 0 Then
                Return 0
            End If
            Return Math.Round(v_getTotalCapitalconIva() * iva / 100, 2, MidpointRounding.AwayFromZero)
        End Function

        ''' <summary>
        ''' The same rule applies to interest: 900 at 21 gives 189.
        ''' </summary>
        Function v_ivaInteres() As Decimal
            If iva = 0 Then
                Return 0
            End If
            Return Math.Round(v_getTotalInteresConIva() * iva / 100, 2, MidpointRounding.AwayFromZero)
        End Function

        ''' <summary>
        ''' Net interest is the VAT-inclusive interest minus its VAT: 900 - 189 = 711.
        ''' </summary>
        Function v_getTotalInteresNeto() As Decimal
            Return Math.Round(v_getTotalInteresConIva() - v_ivaInteres(), 2, MidpointRounding.AwayFromZero)
        End Function

        ''' <summary>
        ''' Net capital works the same way: 8100 - 1701 = 6399.
        ''' </summary>
        Function v_getTotalCapitalNeto() As Decimal
            Return Math.Round(v_getTotalCapitalconIva() - v_ivaCapital(), 2, MidpointRounding.AwayFromZero)
        End Function

        Public ReadOnly Property proceso_id As Integer
            Get
                Return procesoId_deLaFactura
            End Get
        End Property

        ''' <summary>
        ''' This and the invoice-based properties below need ProcesoDeLaFactura, and through it
        ''' Factura, to be available when the report reads them.
        ''' </summary>
        Public ReadOnly Property proceso As String
            Get
                Return ProcesoDeLaFactura.v_CategoriaNombre
            End Get
        End Property

        Public ReadOnly Property Cliente_id As Integer
            Get
                Return entidad_id
            End Get
        End Property

        Public ReadOnly Property cliente As String
            Get
                Return Entidad.ApeyNom
            End Get
        End Property

        ''' <summary>The client's VAT condition.</summary>
        Public ReadOnly Property Cliente_State As String
            Get
                Return Entidad.iva
            End Get
        End Property

        ''' <summary>The debtor's CUIT or document number.</summary>
        Public ReadOnly Property deudor As String
            Get
                Return Entidad.cuitOdni
            End Get
        End Property

        Public ReadOnly Property expediente As String
            Get
                Return ProcesoDeLaFactura.comprobante
            End Get
        End Property

        Public ReadOnly Property Nro_Factura As String
            Get
                Return ProcesoDeLaFactura.Factura.nro_factura
            End Get
        End Property

        Public ReadOnly Property tFc As String
            Get
                Return ProcesoDeLaFactura.Factura.tipo
            End Get
        End Property

        ''' <summary>
        ''' fecha_inicial returns this same invoice date.
        ''' </summary>
        Public ReadOnly Property fFc As Date
            Get
                Return ProcesoDeLaFactura.Factura.fecha
            End Get
        End Property

        Public ReadOnly Property fecha_inicial As Date
            Get
                Return fFc
            End Get
        End Property

        Public ReadOnly Property importeOriginalFacturado As Decimal
            Get
                Return ProcesoDeLaFactura.Factura.v_TotalFactura
            End Get
        End Property

        ''' <summary>Due date of the first open instalment.</summary>
        Public ReadOnly Property fv As Date
            Get
                ' fv and Vencimiento_original both return venc_cuota, so they always show the same
                ' date.
                Return venc_cuota
            End Get
        End Property

        Public ReadOnly Property Vencimiento_original As Date
            Get
                Return venc_cuota
            End Get
        End Property

        Public ReadOnly Property Cuotas_original As Integer
            Get
                Return cuotas
            End Get
        End Property

        ''' <summary>Date of the last payment.</summary>
        Public ReadOnly Property ultimo_dia As Date
            Get
                ' This comes from the process of the l3 ledger row. When no such row exists, the
                ' LEFT JOINs leave it null and it falls back to 1900-01-01.
                Return fechahora
            End Get
        End Property

        Public ReadOnly Property importe_original As Decimal
            Get
                Return debe
            End Get
        End Property

        Public ReadOnly Property importe_cobrado As Decimal
            Get
                Return haber
            End Get
        End Property

        Public ReadOnly Property importe_regularizado As Decimal
            Get
                Return importe
            End Get
        End Property

        ''' <summary>Instalments paid of the total, as "3/12".</summary>
        Public ReadOnly Property estado_detalle As String
            Get
                ' The counts are concatenated as they are, with no padding, so 3 of 12 reads
                ' "3/12".
                Return cobrado & "/" & cuotas
            End Get
        End Property

        Public ReadOnly Property Estado As String
            Get
                ' CANCELADO covers every case where cobrado is not below cuotas, including both
                ' being 0 after null columns.
                Return If(cobrado < cuotas, "DEUDOR", "CANCELADO")
            End Get
        End Property

        ''' <summary>
        ''' DeudaOriginal and total_deuda both return vTotal, the value still open, not the invoiced
        ''' amount.
        ''' </summary>
        Public ReadOnly Property DeudaOriginal As Decimal
            Get
                Return vTotal()
            End Get
        End Property

        Public ReadOnly Property interes As Decimal
            Get
                Return v_getTotalInteresConIva()
            End Get
        End Property

        ''' <summary>
        ''' "regularizado" shows the VAT-inclusive capital part of the open total. The ledger
        ''' balance is in importe_regularizado instead.
        ''' </summary>
        Public ReadOnly Property regularizado As Decimal
            Get
                Return v_getTotalCapitalconIva()
            End Get
        End Property

        Public ReadOnly Property total_deuda As Decimal
            Get
                Return vTotal()
            End Get
        End Property

    End Class

End Class
