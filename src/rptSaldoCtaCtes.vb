Imports modEntities

''' <summary>
''' Saldo de Credito en Cuenta Corriente, Señas and Crédito a Favor: per client, the balance of the
''' accounts of the payment methods the flags choose (CTA CTE, SENIA, CREDITO A FAVOR) in the branches
''' given, before the period and moved in it, for the clients of the categories checked (all when none).
''' </summary>
Public Class rptSaldoCtaCtes
    Inherits RptListado

    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        MyBase.New("Saldos de Clientes")
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    ''' <summary>The SELECT and GROUP BY around the common FROM/WHERE ({0}); @p0 is desde.</summary>
    Protected Overridable ReadOnly Property Consulta As String
        Get
            Return "SELECT CONCAT(e.apellido, ' ', e.nombre) AS Cliente," &
                   " SUM(CASE WHEN DATE(p.fechahora) < @p0 THEN l.debe - l.haber ELSE 0 END) AS SaldoAnterior," &
                   " SUM(CASE WHEN DATE(p.fechahora) >= @p0 THEN l.debe ELSE 0 END) AS Debe," &
                   " SUM(CASE WHEN DATE(p.fechahora) >= @p0 THEN l.haber ELSE 0 END) AS Haber, SUM(l.debe - l.haber) AS Saldo" &
                   " {0} GROUP BY l.entidad_id, e.apellido, e.nombre HAVING SUM(l.debe - l.haber) <> 0 ORDER BY Cliente"
        End Get
    End Property

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, ByVal Sucursales As List(Of sucursal), ByVal conciliados As Boolean?,
                           ByVal CtaCte As Boolean, ByVal senia As Boolean, ByVal credFavor As Boolean, ByVal Categorias As List(Of cliente_categoria))
        Dim Tipos As New List(Of String)
        If CtaCte Then Tipos.Add("CTA CTE")
        If senia Then Tipos.Add("SENIA")
        If credFavor Then Tipos.Add("CREDITO A FAVOR")
        If Categorias Is Nothing Then Categorias = New List(Of cliente_categoria)
        txtTitulo.Value = If(CtaCte, "Saldo de Credito en Cuenta Corriente", If(senia, "Señas a Favor del Cliente", "Crédito a Favor del Cliente"))
        Cargar(Periodo(desde, hasta), String.Format(Consulta,
               " FROM libro_diario l JOIN proceso p ON p.id = l.proceso_id JOIN entidad e ON e.id = l.entidad_id" &
               " WHERE l.cuenta_id IN (SELECT cuenta_id FROM forma_pago WHERE tipo IN (@p2)) AND DATE(p.fechahora) <= @p1" &
               " AND l.sucursal_id IN (@p3) AND (@p4 IS NULL OR l.conciliado = @p4)" &
               " AND (@p5 = 0 OR l.entidad_id IN (SELECT entidad_id FROM cliente_cliente_cat WHERE cliente_categoria_id IN (@p6)))"),
               desde.Date, hasta.Date, Tipos, Sucursales.Select(Function(s) s.id).ToList, conciliados, Categorias.Count, Categorias.Select(Function(c) c.id).ToList)
    End Sub

End Class
