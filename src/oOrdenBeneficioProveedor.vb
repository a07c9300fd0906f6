Option Explicit On
Option Strict On

Imports MySql.Data.MySqlClient
Imports modEntities
Imports modEntities.ClsVariablesSesion

Public Class oOrdenBeneficioProveedor
    ''' <summary>
    ''' Ledger account whose haber rows are summed. The same value also filters the deuda subquery,
    ''' so both sides of the pct ratio come from this account.
    ''' </summary>
    Public Const CUENTA_DEUDA_PROVEEDOR As Integer = 21110001

    Public Property proveedor_id As Integer
    Public Property entidad_id As Integer
    Public Property proveedor As String = ""
    Public Property ordenes As Integer
    ' Suma retroactiva a la fecha del vencimiento de los haberes al proveedor (capital + IVA de los ítems)
    Public Property alSocio As Decimal
    ' Suma real de los haberes al proveedor en el vencimiento (lo que efectivamente se le paga)
    Public Property alProveedor As Decimal
    Public Property retenciones As Decimal

    ''' <summary>
    ''' The amount added on top of what the supplier is paid. Example: capital 1000 and deuda 800
    ''' give pct 0.2, so a haber of 400 yields alSocio 500 (400/0.8) and comision 100. Both operands
    ''' are already rounded to 2 decimals.
    ''' </summary>
    Public ReadOnly Property comision As Decimal
        Get
            Return alSocio - alProveedor
        End Get
    End Property

    '// El proveedor cobra su costo del producto a la fecha del vencimiento, así que solo el beneficio
    '// corresponde descontar a la sociedad. Las retenciones que padecio al cobrar este costo, las contraponemos
    '// a los reintegros al proveedor que realizamos.
    '// En total obtenemos lo que pagamos o cobramos al proveedor.
    Public ReadOnly Property total As Decimal
        Get
            Return alProveedor - retenciones
        End Get
    End Property

    ''' <summary>
    ''' A Nothing conciliado or reg_real adds no filter, while a value restricts the ledger rows l.
    ''' desde and hasta are cut to the date, and BETWEEN includes both ends.
    ''' </summary>
    Public Shared Function FillPorVencimiento(desde As Date, hasta As Date, Optional conciliado As Boolean? = Nothing, Optional reg_real As Boolean? = Nothing) As List(Of oOrdenBeneficioProveedor)
        Dim Lista As New List(Of oOrdenBeneficioProveedor)
        Using Cmd As New MySqlCommand
            With Cmd
                .Connection = ClsVariablesSesion.Instancia.getConn

                ' These conditions go inside the inner subquery, so they filter single ledger rows
                ' before grouping by supplier.
                Dim vWhere As String = ""
                If conciliado.HasValue Then
                    vWhere &= " AND l.conciliado=?conciliado"
                    .Parameters.AddWithValue("?conciliado", conciliado)
                End If
                If reg_real.HasValue Then
                    vWhere &= " AND l.reg_real=?reg_real"
                    .Parameters.AddWithValue("?reg_real", reg_real)
                End If

                '-- Haberes a proveedores (cuenta 21110001) liquidados por orden beneficio cuyo vencimiento cae en el rango.
                '-- Al socio: monto + el IVA (base/pct) que corresponde retroactivo a la fecha de la orden (pct = capital/(capital+IVA)).
                '-- Al proveedor: el haber real registrado en el libro diario (lo que se paga al proveedor en el vencimiento).
                .CommandText = "SELECT c.proveedor_id, c.entidad_id, c.razon_social,
       SUM(c.haber/(1-c.pct)) AS al_socio,
       SUM(c.haber)           AS al_proveedor,
       COUNT(DISTINCT c.factura_id) AS ordenes
  FROM (SELECT l.haber, f.id AS factura_id, f.proveedor_id, p.entidad_id, p.razon_social,
               (fx.capital - fx.deuda)/fx.capital AS pct
          FROM libro_diario l
          JOIN factura f   ON f.proceso_id = l.proceso_id AND f.tipo_factura = ?tipo
          JOIN proveedor p ON p.id = f.proveedor_id
          JOIN sucursal s  ON s.id = l.sucursal_id
          JOIN (SELECT f2.id,
                       (SELECT SUM(fl.cantidad*fl.precio - fl.bonificacion)
                          FROM factura_linea fl WHERE fl.factura_id = f2.id) AS capital,
                       (SELECT SUM(l2.haber) FROM libro_diario l2
                         WHERE l2.proceso_id = f2.proceso_id AND l2.cuenta_id = ?cuenta) AS deuda
                  FROM factura f2 WHERE f2.tipo_factura = ?tipo) fx ON fx.id = f.id
         WHERE l.cuenta_id = ?cuenta
           AND l.vencimiento BETWEEN ?desde AND ?hasta
           AND s.empresa_id = ?empresa_id
           AND fx.capital > 0" & vWhere & ") c
 GROUP BY c.proveedor_id
 ORDER BY c.razon_social"
                ' fx.capital > 0 in the query keeps the divisor of pct nonzero. al_socio divides
                ' each haber by 1-pct, which works out to deuda/capital.
                .Parameters.AddWithValue("?tipo", "ORDEN BENEFICIO")
                .Parameters.AddWithValue("?cuenta", CUENTA_DEUDA_PROVEEDOR)
                .Parameters.AddWithValue("?desde", desde.Date)
                .Parameters.AddWithValue("?hasta", hasta.Date)
                .Parameters.AddWithValue("?empresa_id", ClsVariablesSesion.Instancia.Empresa.id)

                Dim Dt As New DataTable
                Dim DtAdap = New MySqlDataAdapter(Cmd)
                DtAdap.Fill(Dt)

                For Each Fila As DataRow In Dt.Rows
                    Dim O As New oOrdenBeneficioProveedor
                    O.proveedor_id = CInt(Fila("proveedor_id"))
                    O.entidad_id = CInt(Fila("entidad_id"))
                    ' A NULL razon_social leaves proveedor as "".
                    If Not Fila("razon_social") Is DBNull.Value Then
                        O.proveedor = Fila("razon_social").ToString.Trim
                    End If
                    ' Rounding is applied to the per-supplier sums, not to each ledger row.
                    O.alSocio = Math.Round(CDec(Fila("al_socio")), 2)
                    O.alProveedor = Math.Round(CDec(Fila("al_proveedor")), 2)
                    ' COUNT(DISTINCT factura_id) counts an order once even when several of its
                    ' ledger rows fall in the range.
                    O.ordenes = CInt(Fila("ordenes"))

                    Lista.Add(O)
                Next
            End With
        End Using
        Return Lista
    End Function

End Class
